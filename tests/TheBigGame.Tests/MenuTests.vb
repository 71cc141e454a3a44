Imports System.Reflection
Imports TheBigGame

''' <summary>
''' Menu tests press buttons by control name, so a renamed button or form breaks them.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub StartFormIsTheCoverMenu()
        Ui.Run(Sub()
                   ' OnCreateMainForm is the non-public application-framework hook that sets
                   ' MainForm; it is invoked by reflection and the result must be the cover menu's
                   ' default instance.
                   Dim app As New Global.TheBigGame.My.MyApplication()
                   Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                   app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim main = app.GetType().GetProperty("MainForm", flags Or BindingFlags.Public).GetValue(app)
                   Assert.Same(Ui.Forms.TheBigGame_Cover_Menu, main)
               End Sub)
    End Sub

    ''' <summary>
    ''' The three game buttons must hide the cover menu, while Help and About open their window over
    ''' it.
    ''' </summary>
    <Theory>
    <InlineData("SnakeXBtn", "SnakeX_MainMenu", True)>
    <InlineData("SpaceInvadeXBtn", "SpaceInvadeX_MainMenu", True)>
    <InlineData("LightCycleXBtn", "LightCyclesX_MainMenu", True)>
    <InlineData("HelpBtn", "Cover_Menu_Help", False)>
    <InlineData("AboutBtn", "TheBigGame_AboutBox", False)>
    Sub CoverMenuButtonShowsItsWindow(button As String, window As String, hidesCover As Boolean)
        Ui.Run(Sub()
                   Dim cover = Ui.Forms.TheBigGame_Cover_Menu
                   cover.Show()
                   ' Controls(button) looks only at the form's direct children and gives Nothing
                   ' for an unknown name, so each button must sit directly on the form.
                   DirectCast(cover.Controls(button), Button).PerformClick()
                   ' Single fails if no form, or more than one, of that type is open.
                   Dim shown = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = window)
                   Assert.True(shown.Visible)
                   Assert.Equal(Not hidesCover, cover.Visible)
               End Sub)
    End Sub

    <Theory>
    <InlineData("SinglePlayerBtn", "SnakeX_Single_Player")>
    <InlineData("SinglePlayerClassicBtn", "SnakeX_Single_Player_Classic")>
    <InlineData("TwoPlayerBattleBtn", "SnakeX_Two_Player_Battle")>
    <InlineData("TwoPlayerCoopBtn", "SnakeX_Two_Player_Coop")>
    Sub SnakeXMenuButtonOpensItsMode(button As String, mode As String)
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SnakeX_MainMenu
                   menu.Show()
                   DirectCast(menu.Controls(button), Button).PerformClick()
                   Assert.True(Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = mode).Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Whether the menu is closed by its Back button or directly, it must be disposed and the cover
    ''' menu shown.
    ''' </summary>
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Sub SnakeXMenuClosedAnyWayShowsTheCoverMenu(byBackButton As Boolean)
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SnakeX_MainMenu
                   menu.Show()
                   If byBackButton Then menu.BackToMainMenuBtn.PerformClick() Else menu.Close()
                   Assert.True(menu.IsDisposed)
                   Assert.True(Ui.Forms.TheBigGame_Cover_Menu.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub SavedScoreIsReadBackByAFreshLoad()
        ' A score of 777, saved and then read back after Ui.Restart, must appear in the
        ' single-player record label.
        Ui.Run(Sub()
                   Global.TheBigGame.My.Settings.Highscore_SSP = 777
                   Global.TheBigGame.My.Settings.Save()
                   Ui.Restart()
                   Ui.Forms.SnakeX_Single_Player.Show()
                   Assert.Equal("777", Ui.Forms.SnakeX_Single_Player.numhighscore.Text)
               End Sub)
    End Sub
End Class
