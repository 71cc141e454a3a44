''' <summary>
''' Main menu form whose buttons open the game, help and highscore forms alongside it, minimise this
''' window, end the program, or return to the cover menu and close this form.
''' </summary>
Public Class LightCyclesX_MainMenu

    Private Sub PlayNowBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayNowBtn.Click

        LightCycleX.Show()

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this menu form.
    ''' </summary>
    Private Sub Closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Closebtn.Click
        End
    End Sub

    Private Sub Minimisebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minimisebtn.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub HelpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBtn.Click

        LightCycleX_Help.Show()

    End Sub

    Private Sub HighscoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighscoresBtn.Click

        LightCycleX_NEWHighscores_Dialog.Show()

    End Sub

    Private Sub BackToMainMenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToMainMenuBtn.Click

        ' The cover menu is shown first, so it is already open when this form closes.
        TheBigGame_Cover_Menu.Show()

        Me.Close()

    End Sub

End Class
