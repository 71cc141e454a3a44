''' <summary>
''' Gives the same choices as the player 1 dialog, but its Yes button reuses that dialog's reset
''' routine instead of repeating the steps.
''' </summary>
Public Class LightCycleX_P2win_Dialog

    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK


        ' Calling through the form's default instance runs the reset without showing that dialog.
        LightCycleX_P1win_Dialog.ProceduresToDoUponYes()



        Me.Close()

    End Sub
    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' The game form closes before the main menu is shown, and this dialog closes last.
        LightCycleX.Close()
        LightCyclesX_MainMenu.Show()
        Me.Close()
    End Sub

    Private Sub HighscoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighscoresBtn.Click
        LightCycleX_NEWHighscores_Dialog.Show()
    End Sub

    Private Sub ResetAllScoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllScoresBtn.Click
        LightCycleX_ResetScoresWarning_Dialog.Show()
    End Sub
End Class
