''' <summary>
''' Handles the buttons of the dialog shown after a drawn game. Yes continues through the player-one
''' win dialog's routine, No closes the game and returns to the main menu, and two modeless dialogs
''' show the scores or offer a reset.
''' </summary>
Public Class LightCycleX_DrawGameover_Dialog

    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Uses the same Yes routine as the player-one win dialog, so a draw continues the way a
        ' win does.
        LightCycleX_P1win_Dialog.ProceduresToDoUponYes()
        Me.Close()
    End Sub

    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        LightCycleX.Close()
        LightCyclesX_MainMenu.Show()
        Me.Close()
    End Sub

    Private Sub HighscoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighscoresBtn.Click
        ' Show opens it modelessly, so this dialog stays usable while the scores are open.
        LightCycleX_NEWHighscores_Dialog.Show()
    End Sub

    Private Sub ResetAllScoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllScoresBtn.Click
        LightCycleX_ResetScoresWarning_Dialog.Show()
    End Sub
End Class
