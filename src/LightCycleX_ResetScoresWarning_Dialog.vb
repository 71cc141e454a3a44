''' <summary>
''' Asks before a score reset: OK runs LightCycleX.ResetALLScoresbtn and confirms by message box;
''' Cancel closes with no reset.
''' </summary>
Public Class LightCycleX_ResetScoresWarning_Dialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before Close, so a ShowDialog caller reads OK.
        DialogResult = Windows.Forms.DialogResult.OK
        LightCycleX.ResetALLScoresbtn()
        MsgBox("All scores have been successfully deleted from LightCycleX.")
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
End Class
