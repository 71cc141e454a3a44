Public Class SnakeX_Single_Player_Classic_NewHighscore_Dialog

    ' This Form shows the name stored with the highscore, read-only.
    ' It also displays the highscore at the same time.

    Private Sub ContinueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueBtn.Click
        Me.Close()
    End Sub


    Private Sub SnakeX_Single_Player_Classic_NewHighscore_Dialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtboxName.Text = My.Settings.Name_SSPC
        ' Read-only because this form only displays the stored name; nothing here writes
        ' txtboxName back to My.Settings.
        txtboxName.ReadOnly = True

        lblHighscore.Text = My.Settings.Highscore_SSPC


    End Sub

End Class
