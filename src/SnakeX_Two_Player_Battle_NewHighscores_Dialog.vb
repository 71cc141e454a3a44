''' <summary>
''' Shows the saved high scores of both players when the dialog loads, and closes it on Continue.
''' </summary>
Public Class SnakeX_Two_Player_Battle_NewHighscores_Dialog

    Private Sub ContinueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueBtn.Click
        'close this form
        Me.Close()

    End Sub

    ''' <summary>
    ''' The labels are filled only here, from the saved settings.
    ''' </summary>
    Private Sub SnakeX_Two_Player_Battle_NewHighscores_Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        numP1Highscorelbl.Text = CStr(My.Settings.P1Highscore_STPB)
        numP2Highscorelbl.Text = CStr(My.Settings.P2Highscore_STPB)
    End Sub
End Class
