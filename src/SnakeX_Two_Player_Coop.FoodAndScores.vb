Partial Public Class SnakeX_Two_Player_Coop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The zeroed settings are saved, so the reset carries over to the next start of the form.
    ''' </summary>
    Sub ResetALLScoresbtn()
        'Purpose of this sub is to set all the scores back to 0 if the reset all scores button is pressed

        'Sets current score to 0
        currentP1score = 0
        'Outputs updated score to screen
        numP1CS.Text = currentP1score

        currentP2score = 0
        numP2CS.Text = currentP2score

        CurrentCoopScore = 0
        numcoopscore.Text = CurrentCoopScore


        My.Settings.P1PreviousScore_STPC = 0
        numP1prevscore.Text = My.Settings.P1PreviousScore_STPC

        My.Settings.P1Highscore_STPC = 0
        numP1HS.Text = My.Settings.P1Highscore_STPC

        My.Settings.P2PreviousScore_STPC = 0
        numP2prevscore.Text = My.Settings.P2PreviousScore_STPC

        My.Settings.P2Highscore_STPC = 0
        numP2HS.Text = My.Settings.P2Highscore_STPC

        My.Settings.COOPHighscore_STPC = 0
        numcoopHS.Text = My.Settings.COOPHighscore_STPC

        My.Settings.COOPreviousScore_STPC = 0
        numPrevCoopScore.Text = My.Settings.COOPreviousScore_STPC

        ' Without Save, the zeroed values would last only for this session, and the next load
        ' would read the old ones back.
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Runs after every fruit score change. The co-op score is always recomputed as the sum of both
    ''' current scores, so 250 for P1 and 150 for P2 give 400.
    ''' </summary>
    Sub updateAllHighscores_AndGetCurrentCOOPScore()
        'Purpose of this sub is to update all highscores, and current Score  if current score exceeds them
        'Also updates labels to reflect changes 

        If currentP1score > P1highscore Then
            P1highscore = currentP1score
            numP1HS.Text = P1highscore
        End If
        If currentP2score > P2highscore Then
            P2highscore = currentP2score
            numP2HS.Text = P2highscore
        End If
        '-------------------------------------------------------------------------------------------------------------------------


        CurrentCoopScore = currentP1score + currentP2score

        ' Scores are assigned straight to Text as Integers, which relies on implicit conversion to
        ' String and so needs Option Strict Off.
        numcoopscore.Text = CurrentCoopScore


        If CurrentCoopScore > CoopHighScore Then
            CoopHighScore = CurrentCoopScore
            numcoopHS.Text = CurrentCoopScore

        End If

    End Sub
    ''' <summary>
    ''' Copies the current fields exactly as they stand. It should therefore run after the last
    ''' score change of the game, or the final points are left out.
    ''' </summary>
    Sub GetandStoresPreviousScore()
        'Purpose of this sub is to store the current score as previous score at the end of the game and outputs and stores it to settings

        PreviousP1score = currentP1score
        numP1prevscore.Text = PreviousP1score
        My.Settings.P1PreviousScore_STPC = PreviousP1score

        PreviousP2score = currentP2score
        numP2prevscore.Text = PreviousP2score
        My.Settings.P2PreviousScore_STPC = PreviousP2score

        ' CurrentCoopScore is whatever the last tick or fruit update computed. It is not summed
        ' again here.
        PreviousCoopscore = CurrentCoopScore
        numPrevCoopScore.Text = PreviousCoopscore
        My.Settings.COOPreviousScore_STPC = PreviousCoopscore

        ' Saving lets HandleScoresUponFormLoad show these previous scores on the next start.
        My.Settings.Save()
    End Sub

    'PLAYER 1 SUBS
    Sub P1_AppleMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake
        'Also assigns a score level to the food, which adds on to the total score when eaten

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        ' Rnd returns a value from 0 up to but not including 1, and CInt rounds to the nearest
        ' whole number with halves going to the even one. X therefore falls between 35 and 922,
        ' and Y between 64 and 738. For example, Rnd() = 0.5 gives 478.5 for X, which becomes 478.
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        ' The apple is moved but never made visible here. Load does not hide it either, so it
        ' stays on screen throughout, unlike the other fruit.
        Apple.Location = New Point(RandomX, RandomY)

        'P1 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 

        'Adds 100 to current score
        currentP1score += 100
        'Outputs updated score to screen
        numP1CS.Text = currentP1score

        ' This call must come after the points are added so that the co-op total includes the 100
        ' just earned.
        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P1_OrangeMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        ' Same ranges as in P1_AppleMove: X from 35 to 922 and Y from 64 to 738.
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        ' Orange is hidden at load, so its first eaten-and-moved call is what makes it appear.
        ' Later calls set Visible again with no effect.
        Orange.Visible = True
        Orange.Location = New Point(RandomX, RandomY)

        'P1 Section

        'Section which deals with whether score is more than high score or not after moving object has been collided 
        currentP1score += 150
        numP1CS.Text = currentP1score

        ' Each fruit adds a fixed amount: orange 150, banana 200, watermelon 250, red grapes 300
        ' and strawberries 350, against 100 for the apple.
        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P1_BananaMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Banana.Visible = True
        Banana.Location = New Point(RandomX, RandomY)

        'P1 Section

        'Section which deals with whether score is more than high score or not after moving object has been collided 

        currentP1score += 200
        numP1CS.Text = currentP1score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P1_WatermelonMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Watermelon.Visible = True
        Watermelon.Location = New Point(RandomX, RandomY)

        'P1 Section

        'Section which deals with whether score is more than high score or not after moving object has been collided 
        currentP1score += 250
        numP1CS.Text = currentP1score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P1_RedgrapesMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Redgrapes.Visible = True
        Redgrapes.Location = New Point(RandomX, RandomY)

        'P1 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 
        currentP1score += 300
        numP1CS.Text = currentP1score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P1_StrawberriesMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Strawberries.Visible = True
        Strawberries.Location = New Point(RandomX, RandomY)

        'P1 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 
        currentP1score += 350

        'Outputs updated score to screen
        numP1CS.Text = currentP1score


        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    ''' <summary>
    ''' Only places and shows the rock. Unlike the fruit subs, it changes no score and does not call
    ''' the high score update.
    ''' </summary>
    Sub RockMove()
        'Purpose of this sub is to give the rock an assigned random position

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Rock.Visible = True
        Rock.Location = New Point(RandomX, RandomY)


    End Sub

    '---------------------------------------------------------------------------------------------------------------------------

    'PLAYER 2 SUBS
    Sub P2_AppleMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake
        'Also assigns a score level to the food, which adds on to the total score when eaten

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        ' The P2 subs mirror the P1 ones with the same ranges and point values, but add to
        ' currentP2score and numP2CS. The co-op total still sums both players.
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Apple.Location = New Point(RandomX, RandomY)

        'P2 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 

        'Adds 100 to current score
        currentP2score += 100
        'Outputs updated score to screen
        numP2CS.Text = currentP2score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P2_OrangeMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)


        Orange.Visible = True
        Orange.Location = New Point(RandomX, RandomY)

        'P2 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 
        currentP2score += 150
        numP2CS.Text = currentP2score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P2_BananaMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)


        Banana.Visible = True
        Banana.Location = New Point(RandomX, RandomY)

        'P2 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 

        currentP2score += 200
        numP2CS.Text = currentP2score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P2_WatermelonMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Watermelon.Visible = True
        Watermelon.Location = New Point(RandomX, RandomY)

        'P2 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 
        currentP2score += 250
        numP2CS.Text = currentP2score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P2_RedgrapesMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)


        Redgrapes.Visible = True
        Redgrapes.Location = New Point(RandomX, RandomY)

        'P2 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 

        currentP2score += 300
        numP2CS.Text = currentP2score

        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub
    Sub P2_StrawberriesMove()
        'Purpose of this sub is to give the food an assigned random position to escape the snake

        'Create the random locations within the Execution area cordinates
        Dim RandomX As Integer = CInt(Rnd() * 887 + 35)
        Dim RandomY As Integer = CInt(Rnd() * 674 + 64)

        Strawberries.Visible = True
        Strawberries.Location = New Point(RandomX, RandomY)


        'P2 Section
        'Section which deals with whether score is more than high score or not after moving object has been collided 

        currentP2score += 350
        numP2CS.Text = currentP2score


        updateAllHighscores_AndGetCurrentCOOPScore()

    End Sub

    ''' <summary>
    ''' The interval is reset to 1 ms on every tick, so the labels are redrawn far more often than
    ''' the once-a-second change in the time text. A Windows Forms timer cannot actually fire that
    ''' often.
    ''' </summary>
    Public Sub RefreshLocalClock_Tick(sender As Object, e As EventArgs) Handles RefreshLocalClock.Tick
        'Purpose of this sub is to include a clock on the form and refreshes local date  

        'Updates and gets current time tick by tick
        RefreshLocalClock.Interval = 1


        'Update and gets the time
        Timelbl.Text = My.Computer.Clock.LocalTime.ToLongTimeString

        'Update and gets the date
        Datelbl.Text = My.Computer.Clock.LocalTime.ToLongDateString

    End Sub

    ''' <summary>
    ''' The steps here depend on their order; see the notes below before moving any of them.
    ''' </summary>
    Public Sub Two_Player_Co_op_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Purpose of this sub is to run a range of startup subs before the form is loaded
        COOPGameoverBoolean = False
        ' The body arrays must be filled before MakeP1andP2SnakeBodiesInvisible runs, because For
        ' Each over an array that is Nothing throws a NullReferenceException.
        P1BodyArraysub()
        P2BodyArraysub()

        'this routine initializes the Visual Basic random-number generator
        Randomize()

        ' Double buffering draws the form off screen first, which cuts flicker from the frequent
        ' label and picture box updates.
        Me.DoubleBuffered = True

        RefreshLocalClock.Enabled = True
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_STPC

        MakeP1andP2SnakeBodiesInvisible()

        ' Positions are set before the hiding below. The apple is not hidden, so the spot chosen
        ' here is where it first shows.
        RandomiseFoodLocationsuponload()

        HandleScoresUponFormLoad()

        ' Every fruit except the apple, plus the rock, starts hidden and appears only when its
        ' Move sub sets Visible to True.
        Banana.Hide()
        Orange.Hide()
        Watermelon.Hide()
        Redgrapes.Hide()
        Strawberries.Hide()
        Rock.Hide()


    End Sub

    Sub RandomiseFoodLocationsuponload()
        'Purpose of this sub is to randomise the food locations upon startup of the game

        'this routine initializes the Visual Basic random-number generator
        Randomize()

        'This sub prevents the food location values being at the same place as they where last time on form load, making it seem as if there are more random locations

        Dim AppleX As Integer = CInt(Rnd() * 887 + 35)
        ' Apple Y is drawn from 0 up to foodarea.Height - 35, unlike the fixed 64 to 738 range of
        ' every other item. It therefore depends on the height of foodarea when the form loads.
        Dim AppleY As Integer = CInt(Rnd() * (foodarea.Height - 35))

        Apple.Location = New Point(AppleX, AppleY)

        Dim OrangeX As Integer = CInt(Rnd() * 887 + 35)
        Dim OrangeY As Integer = CInt(Rnd() * 674 + 64)

        Orange.Location = New Point(OrangeX, OrangeY)


        Dim BananaX As Integer = CInt(Rnd() * 887 + 35)
        Dim BananaY As Integer = CInt(Rnd() * 674 + 64)

        Banana.Location = New Point(BananaX, BananaY)

        Dim WatermelonX As Integer = CInt(Rnd() * 887 + 35)
        Dim WatermelonY As Integer = CInt(Rnd() * 674 + 64)

        Watermelon.Location = New Point(WatermelonX, WatermelonY)

        Dim RedgrapesX As Integer = CInt(Rnd() * 887 + 35)
        Dim RedgrapesY As Integer = CInt(Rnd() * 674 + 64)

        Redgrapes.Location = New Point(RedgrapesX, RedgrapesY)

        Dim StrawberriesX As Integer = CInt(Rnd() * 887 + 35)
        Dim StrawberriesY As Integer = CInt(Rnd() * 674 + 64)

        Strawberries.Location = New Point(StrawberriesX, StrawberriesY)


        Dim RockX As Integer = CInt(Rnd() * 887 + 35)
        Dim RockY As Integer = CInt(Rnd() * 674 + 64)

        Rock.Location = New Point(RockX, RockY)

    End Sub
    Sub MakeP1andP2SnakeBodiesInvisible()
        'Purpose of this sub is to make both the P1 and P2 snake bodies invisible so they dont show up on the form

        Dim i As Integer = 0
        Dim i2 As Integer = 0

        'Removes the P1 body
        For Each P1body As PictureBox In P1BodyArray
            ' Element 0 is skipped, so the first picture box in each body array stays visible
            ' while the rest are hidden. The counter supplies the index that For Each does not
            ' give. An empty array leaves everything unchanged.
            If i <> 0 Then
                P1BodyArray(i).Visible = False
            End If

            i += 1
        Next


        For Each P2body As PictureBox In P2BodyArray
            If i2 <> 0 Then
                P2BodyArray(i2).Visible = False
            End If
            i2 += 1

        Next

    End Sub

    ''' <summary>
    ''' Each tick adds 3 points, so about 34 ticks match one apple. The score is an Integer, so
    ''' going past 2,147,483,647 would raise an OverflowException.
    ''' </summary>
    Public Sub P1_basic_score_Tick(sender As Object, e As EventArgs) Handles P1_basic_score.Tick
        'Purpose of this sub is to give the p1 a basic score just for surviving

        'P1 Section
        '------------------------------------------------------------------------
        'Add 3 points to the current p1 score
        currentP1score += 3


        'Outputs updated score to screen
        numP1CS.Text = currentP1score


        ' The co-op total is recomputed here without the checks in
        ' updateAllHighscores_AndGetCurrentCOOPScore, so survival points alone never change a high
        ' score label.
        CurrentCoopScore = currentP1score + currentP2score

        numcoopscore.Text = CurrentCoopScore

        'This code doesnt allow the score to continue counting if the p2 snake has not moved
        If Not P2_basic_score.Enabled Then
            ' The 3 points are added before this check, so the final tick still counts. Once one
            ' timer is off, the other switches itself off on its next tick, so both stop together.
            P1_basic_score.Enabled = False
        End If

    End Sub

    Public Sub P2_basic_score_Tick(sender As Object, e As EventArgs) Handles P2_basic_score.Tick
        'Purpose of this sub is to give the p2 a basic score just for surviving

        'P2 Section
        '------------------------------------------------------------------------
        'Add 3 points to the current P2 score
        currentP2score += 3

        'Outputs updated score to screen
        numP2CS.Text = currentP2score

        CurrentCoopScore = currentP1score + currentP2score

        numcoopscore.Text = CurrentCoopScore

        'This code doesnt allow the score to continue counting if the p1 snake has not moved
        If Not P1_basic_score.Enabled Then
            P2_basic_score.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Current scores always start at 0, while high and previous scores come from saved settings.
    ''' Only the saved values carry over between games.
    ''' </summary>
    Sub HandleScoresUponFormLoad()
        'Purpose of this sub is to deal with the scores at form load
        'Sets the current scores
        currentP1score = 0
        numP1CS.Text = currentP1score

        currentP2score = 0
        numP2CS.Text = currentP2score

        CurrentCoopScore = 0
        numcoopscore.Text = CurrentCoopScore

        'Sets the highscores as settings value
        P1highscore = My.Settings.P1Highscore_STPC
        numP1HS.Text = P1highscore

        P2highscore = My.Settings.P2Highscore_STPC
        numP2HS.Text = P2highscore

        PreviousP1score = My.Settings.P1PreviousScore_STPC
        numP1prevscore.Text = PreviousP1score

        PreviousP2score = My.Settings.P2PreviousScore_STPC
        numP2prevscore.Text = PreviousP2score

        CoopHighScore = My.Settings.COOPHighscore_STPC
        numcoopHS.Text = CoopHighScore

        PreviousCoopscore = My.Settings.COOPreviousScore_STPC
        numPrevCoopScore.Text = PreviousCoopscore


    End Sub


    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        'Closes the form when the close button is clicked

        Me.Close()

    End Sub


    Private Sub MinimiseBtn_Click(sender As Object, e As EventArgs) Handles MinimiseBtn.Click
        'Minimises the form when this button is clicked
        Me.WindowState = FormWindowState.Minimized
    End Sub


End Class
