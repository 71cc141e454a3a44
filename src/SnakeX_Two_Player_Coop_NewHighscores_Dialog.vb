''' <summary>
''' Shows the stored player-one, player-two and co-op highscores read from My.Settings, and Continue
''' closes it.
''' </summary>
Public Class SnakeX_Two_Player_Coop_NewHighscores_Dialog

    Private Sub ContinueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueBtn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The labels are filled at Load, so each opening shows the settings as they are then.
    ''' </summary>
    Private Sub SnakeX_Two_Player_Coop_NewHighscores_Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '''''''''''''Highscore Label text displays.
        numP1Highscorelbl.Text = My.Settings.P1Highscore_STPC
        numP2Highscorelbl.Text = My.Settings.P2Highscore_STPC
        numCOOPHighscorelbl.Text = My.Settings.COOPHighscore_STPC
    End Sub
End Class
