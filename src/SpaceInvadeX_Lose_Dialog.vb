''' <summary>
''' Dialog with two outcomes for the SpaceInvadeX form. OK closes that form and then shows it again.
''' Cancel closes it and leaves it closed. Both buttons set DialogResult before the dialog closes
''' itself.
''' </summary>
Public Class SpaceInvadeX_Lose_Dialog
    Public DeadAlienArea As Point
    Public Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        SpaceInvadeX.Close()
        SpaceInvadeX.Show()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        SpaceInvadeX.Close()
        Me.Close()
    End Sub

End Class
