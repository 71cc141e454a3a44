''' <summary>
''' End-of-game dialog: OK restarts the game form and Cancel closes it.
''' </summary>
Public Class SpaceInvadeX_Win_Dialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' A closed modeless form is disposed, so the next reference to the default instance
        ' creates a fresh game.
        SpaceInvadeX.Close()
        SpaceInvadeX.Show()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        SpaceInvadeX.Close()
    End Sub

End Class
