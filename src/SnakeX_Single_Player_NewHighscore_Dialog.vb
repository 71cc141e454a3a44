''' <summary>
''' Shows the saved single-player name, locked read-only, and the highscore from application
''' settings when the form loads; the continue button only closes the form.
''' </summary>
Public Class SnakeX_Single_Player_NewHighscore_Dialog

    Private Sub ContinueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueBtn.Click
        Close()
    End Sub

    Private Sub SnakeX_Single_Player_NewHighscore_Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtboxName.Text = My.Settings.Name_SSP
        txtboxName.ReadOnly = True
        lblHighscore.Text = My.Settings.Highscore_SSP
    End Sub
End Class
