''' <summary>
''' Back button closes this help form and shows LightCyclesX_MainMenu again.
''' </summary>
Public Class LightCycleX_Help

    Private Sub BacktoMainMenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BacktoMainMenuBtn.Click
        Me.Close()
        LightCyclesX_MainMenu.Show()
    End Sub
End Class
