''' <summary>
''' Main menu for the game, wired to button clicks: Play opens the game form, Help opens help
''' modally, Minimise minimises, Close ends the whole process immediately, and Back returns to the
''' cover menu.
''' </summary>
Public Class SpaceInvadeX_MainMenu


    Private Sub PlayNowBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayNowBtn.Click
        SpaceInvadeX.Show()
    End Sub

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        End
    End Sub

    Private Sub MinimiseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimiseBtn.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BackToMainMenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToMainMenuBtn.Click
        Me.Close()
        ' This form closes before the cover menu appears, so only one menu shows at a time.
        TheBigGame_Cover_Menu.Show()
    End Sub

    Private Sub HelpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBtn.Click
        SpaceInvadeX_Help.ShowDialog()
    End Sub
End Class
