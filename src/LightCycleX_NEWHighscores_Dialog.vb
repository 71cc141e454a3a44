Public Class LightCycleX_NEWHighscores_Dialog

    Private Sub ContinueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueBtn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills both score labels from the saved LightCycleX high scores each time the form loads.
    ''' </summary>
    Private Sub LightCycleX_NEWHighscores_Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        numP1Highscorelbl.Text = CStr(My.Settings.P1Highscore_LC)
        numP2Highscorelbl.Text = CStr(My.Settings.P2Highscore_LC)
    End Sub
End Class
