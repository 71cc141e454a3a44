''' <summary>
''' Confirms wiping every Classic score: OK calls ResetALLScoresbtn on the
''' SnakeX_Single_Player_Classic default instance, shows a success message and closes, while Cancel
''' only closes with a Cancel result.
''' </summary>
Public Class SnakeX_Single_Player_Classic_ResetScoreWarning_Dialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        SnakeX_Single_Player_Classic.ResetALLScoresbtn()
        MsgBox("All scores have been successfully deleted from SnakeX: Single Player Classic.")

        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        Me.Close()

    End Sub

End Class
