Public Class TheBigGame_Cover_Menu

    ' Each game button shows that game's menu and hides this form, as Cover_Menu_Help's links do,
    ' so the Back buttons can show the same cover menu again.
    Private Sub SnakeXBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnakeXBtn.Click
        SnakeX_MainMenu.Show()
        Me.Hide()
    End Sub

    Private Sub SpaceInvadeXBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpaceInvadeXBtn.Click
        SpaceInvadeX_MainMenu.Show()
        Me.Hide()
    End Sub

    Private Sub LightCycleXBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightCycleXBtn.Click
        LightCyclesX_MainMenu.Show()
        Me.Hide()
    End Sub

    Private Sub HelpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBtn.Click
        Cover_Menu_Help.Show()
    End Sub

    Private Sub AboutBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBtn.Click
        TheBigGame_AboutBox.Show()
    End Sub
End Class
