Public Class SnakeX_Single_Player_Classic_Dialog

    ' This dialog appears when the user loses a game of SnakeX: Single Player Classic.
    ' This dialog asks the user whether he wants to play again. 
    ' Upon No: It leaves the dialog, and the form.
    ' Upon Yes: It sets up the game in preparation for the user's continuation of playing SnakeX: Single Player Classic. For example, the function for randomising food locations is called when Yes is chosen.

    ' There's no option to pause this game, only to play the game again or not.


    Dim rw As Integer = Int(SnakeX_Single_Player_Classic.Foodarea.Width * Rnd())     'rw stands for random width integer. This variable is used to randomise the co-ordinates of the food in SnakeX_Classic. The value is within the boundaries of the pictureboxholder.FoodArea, where the food can move. 
    Dim ry As Integer = Int(SnakeX_Single_Player_Classic.Foodarea.Height * Rnd())


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' DialogResult is set to OK before the board is reset, so a caller waiting on ShowDialog
        ' reads OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ProceduresToDoUponYes()
        Me.Close()
    End Sub

    Public Sub ProceduresToDoUponYes()

        ' The movement timer is only stopped here and set back to 100 ms; nothing in this method
        ' starts it again.
        SnakeX_Single_Player_Classic.P1movement.Enabled = False                            'The speed needs to be reset to begin with.
        SnakeX_Single_Player_Classic.P1movement.Interval = 100
        SnakeX_Single_Player_Classic.imgsnake.Location = New Point(244, 78)


        SnakeX_Single_Player_Classic.ClassicGameoverBoolean = False

        SnakeX_Single_Player_Classic.RandomiseFoodLocationsuponload()
        SnakeX_Single_Player_Classic.MakeSnakeBodyInvisible()
        SnakeX_Single_Player_Classic.HideFruitAndRock()
        SnakeX_Single_Player_Classic.HandleScoresUponFormLoad()
        ' Show works on the default instance of the game form, so it reappears with the state
        ' reset above.
        SnakeX_Single_Player_Classic.Show()

    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        SnakeX_Single_Player_Classic.Close()
    End Sub

    Private Sub highscorebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles highscorebtn.Click
        ' Show is modeless, so this dialog stays open and the player can still answer Yes or No.
        SnakeX_Single_Player_Classic_NewHighscore_Dialog.Show()
    End Sub

    Private Sub ResetAllScoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllScoresBtn.Click
        SnakeX_Single_Player_Classic_ResetScoreWarning_Dialog.Show()
    End Sub

End Class
