Imports TheBigGame

''' <summary>
''' Every test works on LightCycleX forms and reads or writes the same MySettings.Default instance
''' the game saves to, so values set here are the stored scores and date the game starts from.
''' </summary>
Public Class LightCycleXTests
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

    ''' <summary>
    ''' Each crash case expects the other player's win dialog, or the draw dialog when the heads
    ''' meet. It also checks that the round ends once, both movement timers stop and today's date is
    ''' stored.
    ''' </summary>
    <Theory>
    <InlineData("P1 into the wall", "LightCycleX_P2win_Dialog")>
    <InlineData("P2 into the wall", "LightCycleX_P1win_Dialog")>
    <InlineData("head-on", "LightCycleX_DrawGameover_Dialog")>
    <InlineData("P1 into P2's trail", "LightCycleX_P2win_Dialog")>
    <InlineData("P2 into P1's trail", "LightCycleX_P1win_Dialog")>
    Sub CrashEndsTheRoundWithTheRightDialogAndSavesTheDate(crash As String, dialog As String)
        Ui.Run(Sub()
                   ' The date is cleared first, so a long date found afterwards can only have been
                   ' written by this round.
                   Settings.DateLastPlayed_LC = ""
                   Dim game = Ui.Forms.LightCycleX
                   game.Show()
                   ' RefreshLocalClock is ticked before the crash, as the stored date is compared
                   ' with today's long date string.
                   Ui.Tick(game.RefreshLocalClock)
                   Select Case crash
                       Case "P1 into the wall"
                           ' x = 15 is expected to be within one leftward step of the left wall.
                           game.imgsnake.Location = New Point(15, 300)
                       Case "P2 into the wall"
                           game.P2imgsnake.Location = New Point(15, 300)
                       Case "head-on"
                           ' P2's head sits one 10-pixel step left of P1's, so P1's one leftward
                           ' move lands on it; the trail cases put trail part 2 at that same spot
                           ' and make it visible.
                           game.imgsnake.Location = New Point(300, 300)
                           game.P2imgsnake.Location = New Point(290, 300)
                       Case "P1 into P2's trail"
                           game.imgsnake.Location = New Point(300, 300)
                           game.P2BodyArray(2).Location = New Point(290, 300)
                           game.P2BodyArray(2).Visible = True
                       Case "P2 into P1's trail"
                           game.P2imgsnake.Location = New Point(300, 300)
                           game.P1BodyArray(2).Location = New Point(290, 300)
                           game.P1BodyArray(2).Visible = True
                   End Select
                   Ui.Press(game, Keys.Left)
                   Ui.Press(game, Keys.A)
                   ' Only the crashing player's timer is ticked, so the expected dialog must come
                   ' from that single move.
                   If crash.StartsWith("P2 into") Then
                       Ui.Tick(game.P2movement)
                   Else
                       Ui.Tick(game.P1movement)
                   End If
                   Dim open = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name).ToList()
                   Assert.Contains(dialog, open)
                   ' Exactly one LightCycleX end-of-round dialog may be open; the new-highscores
                   ' dialog is left out of the count.
                   Assert.Single(open, Function(n) n.StartsWith("LightCycleX_") AndAlso n.EndsWith("_Dialog") AndAlso n <> "LightCycleX_NEWHighscores_Dialog")
                   Assert.False(game.P1movement.Enabled Or game.P2movement.Enabled)
                   Ui.Restart()
                   Assert.Equal(Date.Today.ToLongDateString(), Settings.DateLastPlayed_LC)
               End Sub)
    End Sub

    ''' <summary>
    ''' Stored records of 5 are beaten by both players. The expected 33 and 43 are the set 30 and 40
    ''' plus 3 points from one movement tick and one basic-score tick each, and DrawGameover must
    ''' save both and fill the new-highscores labels.
    ''' </summary>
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
                   Ui.Tick(game.P1_basic_score)
                   Ui.Tick(game.P2_basic_score)
                   game.DrawGameover()
                   Ui.Restart()
                   Assert.Equal(33, Settings.P1Highscore_LC)
                   Assert.Equal(43, Settings.P2Highscore_LC)
                   Assert.Equal("33", Ui.Forms.LightCycleX_NEWHighscores_Dialog.numP1Highscorelbl.Text)
                   Assert.Equal("43", Ui.Forms.LightCycleX_NEWHighscores_Dialog.numP2Highscorelbl.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each current score of 20 is above the previous 10 but below the record 50, so both record
    ''' labels must still read 50 after a move.
    ''' </summary>
    <Fact>
    Sub AScoreAboveTheLastGameButBelowTheBestLeavesTheBestShown()
        Ui.Run(Sub()
                   Settings.P1Highscore_LC = 50
                   Settings.P1PreviousScore_LC = 10
                   Settings.P2Highscore_LC = 50
                   Settings.P2PreviousScore_LC = 10
                   Dim game = Ui.Forms.LightCycleX
                   game.Show()
                   game.currentP1score = 20
                   game.currentP2score = 20
                   Ui.Tick(game.P1movement)
                   Ui.Tick(game.P2movement)
                   Assert.Equal("50", game.numP1HS.Text)
                   Assert.Equal("50", game.numP2HS.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Starting at x = 100 and moving right 60 times at 10 pixels a step puts the head at 700. Part
    ''' k must then sit at 700 - 10k, for example part 1 at 690 and part 51 at 190, one step behind
    ''' the part ahead of it.
    ''' </summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Sub EachTrailPartTakesThePlaceTheOneAheadOfItLeft(player As Integer)
        Ui.Run(Sub()
                   Dim game = Ui.Forms.LightCycleX
                   game.Show()
                   Dim body = If(player = 1, game.P1BodyArray, game.P2BodyArray)
                   Dim movement = If(player = 1, game.P1movement, game.P2movement)
                   body(0).Location = New Point(100, 300)
                   Ui.Press(game, If(player = 1, Keys.Right, Keys.D))
                   For i = 1 To 60
                       Ui.Tick(movement)
                   Next
                   For part = 1 To 51
                       Assert.Equal(New Point(700 - 10 * part, 300), body(part).Location)
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' The saved records 12 and 34 must reach the highscores dialog opened from the menu, and
    ''' leaving help by its Back button must dispose help and leave the menu showing.
    ''' </summary>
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
