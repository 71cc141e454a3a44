Public Class Cover_Menu_Help
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The new game menu is shown before this help form closes, and the cover menu is hidden
        ' last; that Hide call still runs because Close does not end the handler.
        SnakeX_MainMenu.Show()
        Me.Close()
        TheBigGame_Cover_Menu.Hide()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same show, close, hide sequence as the first link, for another game menu.
        SpaceInvadeX_MainMenu.Show()
        Me.Close()
        TheBigGame_Cover_Menu.Hide()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        LightCyclesX_MainMenu.Show()
        Me.Close()
        TheBigGame_Cover_Menu.Hide()
    End Sub

    Private Sub BackToMainMenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToMainMenuBtn.Click
        ' Shows the cover menu, where each link handler hides it.
        TheBigGame_Cover_Menu.Show()
        Me.Close()
    End Sub
End Class
