Imports TheBigGame

Public Class LightCycleXTests
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

    <Theory>
    <InlineData("P1 into the wall", "LightCycleX_P2win_Dialog")>
    <InlineData("P2 into the wall", "LightCycleX_P1win_Dialog")>
    <InlineData("head-on", "LightCycleX_DrawGameover_Dialog")>
    Sub CrashEndsTheRoundWithTheRightDialogAndSavesTheDate(crash As String, dialog As String)
        Ui.Run(Sub()
                   Settings.DateLastPlayed_LC = ""
                   Dim game = Ui.Forms.LightCycleX
                   game.Show()
                   Ui.Tick(game.RefreshLocalClock)
                   Select Case crash
                       Case "P1 into the wall"
                           game.imgsnake.Location = New Point(15, 300)
                       Case "P2 into the wall"
                           game.P2imgsnake.Location = New Point(15, 300)
                       Case "head-on"
                           game.imgsnake.Location = New Point(300, 300)
                           game.P2imgsnake.Location = New Point(290, 300)
                   End Select
                   Ui.Press(game, Keys.Left)
                   Ui.Press(game, Keys.A)
                   If crash = "P2 into the wall" Then
                       Ui.Tick(game.P2movement)
                   Else
                       Ui.Tick(game.P1movement)
                   End If
                   Dim open = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name).ToList()
                   Assert.Contains(dialog, open)
                   Assert.Single(open, Function(n) n.StartsWith("LightCycleX_") AndAlso n.EndsWith("_Dialog") AndAlso n <> "LightCycleX_NEWHighscores_Dialog")
                   Assert.False(game.P1movement.Enabled Or game.P2movement.Enabled)
                   Ui.Restart()
                   Assert.Equal(Date.Today.ToLongDateString(), Settings.DateLastPlayed_LC)
               End Sub)
    End Sub

    <Fact>
    Sub BothBeatenRecordsAreSavedAndShown()
        Ui.Run(Sub()
                   Settings.P1Highscore_LC = 5
                   Settings.P2Highscore_LC = 5
                   Settings.Save()
                   Dim game = Ui.Forms.LightCycleX
                   game.Show()
                   game.currentP1score = 30
                   game.currentP2score = 40
                   Ui.Tick(game.P1movement)
                   Ui.Tick(game.P2movement)
                   game.DrawGameover()
                   Ui.Restart()
                   Assert.Equal(30, Settings.P1Highscore_LC)
                   Assert.Equal(40, Settings.P2Highscore_LC)
                   Assert.Equal("30", Ui.Forms.LightCycleX_NEWHighscores_Dialog.numP1Highscorelbl.Text)
                   Assert.Equal("40", Ui.Forms.LightCycleX_NEWHighscores_Dialog.numP2Highscorelbl.Text)
               End Sub)
    End Sub

    <Fact>
    Sub MenuOpensHelpAndTheSavedHighscores()
        Ui.Run(Sub()
                   Settings.P1Highscore_LC = 12
                   Settings.P2Highscore_LC = 34
                   Settings.Save()
                   Dim menu = Ui.Forms.LightCyclesX_MainMenu
                   menu.Show()
                   menu.HighscoresBtn.PerformClick()
                   Assert.True(Ui.Forms.LightCycleX_NEWHighscores_Dialog.Visible)
                   Assert.Equal("12", Ui.Forms.LightCycleX_NEWHighscores_Dialog.numP1Highscorelbl.Text)
                   Assert.Equal("34", Ui.Forms.LightCycleX_NEWHighscores_Dialog.numP2Highscorelbl.Text)
                   menu.HelpBtn.PerformClick()
                   Dim help = Ui.Forms.LightCycleX_Help
                   Assert.True(help.Visible)
                   help.BacktoMainMenuBtn.PerformClick()
                   Assert.True(help.IsDisposed)
                   Assert.True(menu.Visible)
               End Sub)
    End Sub
End Class
