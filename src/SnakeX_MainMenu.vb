''' <summary>
''' Shows one game-mode form from each of four buttons through its default instance, and hands
''' control back to the cover menu whenever this menu closes.
''' </summary>
Public Class SnakeX_MainMenu

    Private Sub SinglePlayerBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinglePlayerBtn.Click
        ' Show opens the game window without hiding or closing this menu, so the menu stays open
        ' behind it.
        SnakeX_Single_Player.Show()
    End Sub

    Private Sub SinglePlayerClassicBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinglePlayerClassicBtn.Click
        SnakeX_Single_Player_Classic.Show()
    End Sub

    Private Sub TwoPlayerBattleBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoPlayerBattleBtn.Click
        SnakeX_Two_Player_Battle.Show()
    End Sub

    Private Sub TwoPlayerCoopBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoPlayerCoopBtn.Click
        SnakeX_Two_Player_Coop.Show()
    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, which reopens the cover menu, so this button needs no Show call
    ''' of its own.
    ''' </summary>
    Private Sub BackToMainMenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToMainMenuBtn.Click
        Me.Close()
    End Sub

    Private Sub SnakeX_MainMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' However this form closes, the cover menu opens again, so a window stays on screen.
        TheBigGame_Cover_Menu.Show()
    End Sub
End Class
