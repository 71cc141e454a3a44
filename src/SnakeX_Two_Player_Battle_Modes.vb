' Runs the scoring side of the two-player battle form. Each fruit-move method sends a fruit to a
' random point in its player's half of the board, adds that fruit's points to the current score,
' shows the score on a label and then calls updateAllHighscores to raise the best-score label. Two
' timers add a small, steady score for each player, and the visibility of P2's fruits is switched
' by bands of currentP2score. On load the body arrays are built, the fruits are placed and hidden,
' and the best and previous scores are read back from My.Settings. GetandStoresPreviousScore and
' Submit_highscores write a finished game's scores back into the settings. The score fields, their
' labels and My.Settings are shared state for all of these methods.
Partial Public Class SnakeX_Two_Player_Battle
    Inherits System.Windows.Forms.Form

    'Declerations


#Region "P1 and P2 Score add"

#Region "P1 and P2 Score add slower movement and scoring mode"

    'How to make different food types with different scores slow mode begin
    Sub P2ScoreAddDifferentFruits(ByVal Fruit1 As PictureBox)


        ' The chain tests currentP2score from low to high, and the first band that matches sets
        ' the Visible flag of all seven P2 pictures, so that band alone decides what P2 can see.
        ' For example, a score of 1200 falls in the third band and leaves only P2Orange shown. A
        ' score of 3700 shows P2Apple, P2watermelon and P2Rock together. Some higher bands also
        ' turn P2Rock on.
        If currentP2score >= 0 And currentP2score < 500 Then 'You need the numbers not 0 and not 500 separte, because comparision needs the value on both sides of And
            'allow only apple to be visable

            P2Apple.Visible = True
            P2banana.Visible = False
            P2Orange.Visible = False
            P2watermelon.Visible = False
            P2redgrapes.Visible = False
            P2strawberries.Visible = False
            P2Rock.Visible = False


        ElseIf currentP2score >= 501 And currentP2score < 1000 Then
            'allow only banana to be visable
            P2Apple.Visible = False
            P2banana.Visible = True
            P2Orange.Visible = False
            P2watermelon.Visible = False
            P2redgrapes.Visible = False
            P2strawberries.Visible = False
            P2Rock.Visible = False

        ElseIf currentP2score >= 1001 And currentP2score < 1500 Then
            'allow only orange to be visable
            P2Apple.Visible = False
            P2banana.Visible = False
            P2Orange.Visible = True
            P2watermelon.Visible = False
            P2redgrapes.Visible = False
            P2strawberries.Visible = False
            P2Rock.Visible = False

        ElseIf currentP2score >= 1501 And currentP2score < 2000 Then
            'allow only watermelon to be visable
            P2Apple.Visible = False
            P2banana.Visible = False
            P2Orange.Visible = False
            P2watermelon.Visible = True
            P2redgrapes.Visible = False
            P2strawberries.Visible = False
            P2Rock.Visible = False

        ElseIf currentP2score >= 2501 And currentP2score < 3000 Then
            'allow only grapes to be visable
            P2Apple.Visible = False
            P2banana.Visible = False
            P2Orange.Visible = False
            P2watermelon.Visible = False
            P2redgrapes.Visible = True
            P2strawberries.Visible = False
            P2Rock.Visible = True

        ElseIf currentP2score >= 3001 And currentP2score < 3500 Then
            'allow only strawberries to be visable
            P2Apple.Visible = False
            P2banana.Visible = False
            P2Orange.Visible = False
            P2watermelon.Visible = False
            P2redgrapes.Visible = False
            P2strawberries.Visible = True
            P2Rock.Visible = False

        ElseIf currentP2score >= 3501 And currentP2score < 4000 Then
            'allow strawberries and watermelon and apple to be visable
            P2Apple.Visible = True
            P2banana.Visible = False
            P2Orange.Visible = False
            P2watermelon.Visible = True
            P2redgrapes.Visible = False
            P2strawberries.Visible = False
            P2Rock.Visible = True

        ElseIf currentP2score >= 4001 And currentP2score < 4500 Then
            'allow only orange and grepes to be visable
            P2Apple.Visible = False
            P2banana.Visible = False
            P2Orange.Visible = True
            P2watermelon.Visible = False
            P2redgrapes.Visible = True
            P2strawberries.Visible = False
            P2Rock.Visible = False

        ElseIf currentP2score > 4501 Then
            P2Apple.Visible = True
            P2banana.Visible = True
            P2Orange.Visible = True
            P2watermelon.Visible = True
            P2redgrapes.Visible = True
            P2strawberries.Visible = True
            P2Rock.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Calls the visibility switch once for each of P2's seven pictures. The switch reads only
    ''' currentP2score, so after this call the pictures show whatever the score's band sets.
    ''' </summary>
    Public Sub P2_BattleontimerScore()
        'Deal with all fruits for p2, first drawing them
        P2ScoreAddDifferentFruits(P2Apple)
        P2ScoreAddDifferentFruits(P2Orange)
        P2ScoreAddDifferentFruits(P2banana)
        P2ScoreAddDifferentFruits(P2watermelon)
        P2ScoreAddDifferentFruits(P2redgrapes)
        P2ScoreAddDifferentFruits(P2strawberries)
        P2ScoreAddDifferentFruits(P2Rock)
    End Sub

#End Region
    Public Sub P1_AppleMove()
        ' p1 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeApple As Integer
        Dim yRangeApple As Integer
        ' Rnd returns a value from 0 up to but not including 1, and assigning it to an Integer
        ' rounds it. So x lands between 37 and 935, and y between 28 and 350 in P1's upper area.
        ' If both calls returned 0.5, x would be 449 + 37 = 486 and y would be 161 + 28 = 189.
        xRangeApple = Rnd() * (935 - 37) + 37
        yRangeApple = Rnd() * 322 + 28

        P1Apple.Location = New Point(xRangeApple, yRangeApple)

        ' The apple is worth 100 points to P1. The current-score label is updated before
        ' updateAllHighscores, so both labels show the new total once the method returns.
        currentP1score = currentP1score + 100
        numP1CS.Text = currentP1score
        updateAllHighscores()
    End Sub
    Public Sub P1_OrangeMove()
        ' p1 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeOrange As Integer
        Dim yRangeOrange As Integer
        xRangeOrange = Rnd() * (935 - 37) + 37
        yRangeOrange = Rnd() * 322 + 28

        ' Load hides P1Orange, so this Visible line is what brings it onto the board the first
        ' time the method runs.
        P1Orange.Visible = True
        P1Orange.Location = New Point(xRangeOrange, yRangeOrange)

        ' The orange adds 150 points, 50 more than the apple.
        currentP1score = currentP1score + 150
        numP1CS.Text = currentP1score
        updateAllHighscores()
    End Sub
    Public Sub P1_BananaMove()
        ' p1 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeBanana As Integer
        Dim yRangeBanana As Integer
        xRangeBanana = Rnd() * (935 - 37) + 37
        ' Banana, watermelon, grapes and strawberries use a y base of 48 instead of the apple's
        ' 28, which gives rows from 48 to 370.
        yRangeBanana = Rnd() * 322 + 48

        P1Banana.Visible = True
        P1Banana.Location = New Point(xRangeBanana, yRangeBanana)

        ' The banana adds 200 points. P1's fruits step up by 50 each, from 100 for the apple to
        ' 350 for the strawberries.
        currentP1score = currentP1score + 200
        numP1CS.Text = currentP1score
        updateAllHighscores()
    End Sub
    Public Sub P1_WatermelonMove()
        ' p1 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeWatermelon As Integer
        Dim yRangeWatermelon As Integer
        xRangeWatermelon = Rnd() * (935 - 37) + 37
        yRangeWatermelon = Rnd() * 322 + 48

        P1Watermelon.Visible = True
        P1Watermelon.Location = New Point(xRangeWatermelon, yRangeWatermelon)

        currentP1score = currentP1score + 250
        numP1CS.Text = currentP1score
        updateAllHighscores()
    End Sub
    Public Sub P1_RedgrapesMove()
        ' p1 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeRedgrapes As Integer
        Dim yRangeRedgrapes As Integer
        xRangeRedgrapes = Rnd() * (935 - 37) + 37
        yRangeRedgrapes = Rnd() * 322 + 48

        P1Redgrapes.Visible = True
        P1Redgrapes.Location = New Point(xRangeRedgrapes, yRangeRedgrapes)

        ' The grapes add 300 points, one step below the strawberries.
        currentP1score = currentP1score + 300
        numP1CS.Text = currentP1score
        updateAllHighscores()
    End Sub
    Public Sub P1_StrawberriesMove()
        ' p1 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeStrawberries As Integer
        Dim yRangeStrawberries As Integer
        xRangeStrawberries = Rnd() * (935 - 37) + 37
        yRangeStrawberries = Rnd() * 322 + 48

        P1Strawberries.Visible = True
        P1Strawberries.Location = New Point(xRangeStrawberries, yRangeStrawberries)

        ' The strawberries give P1 the largest single gain, 350 points.
        currentP1score = currentP1score + 350
        numP1CS.Text = currentP1score
        updateAllHighscores()
    End Sub
    Public Sub P2_AppleMove()
        ' p2 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeApple As Integer
        Dim yRangeApple As Integer
        xRangeApple = Rnd() * (935 - 37) + 37
        ' P2's y base of 427 puts the fruit in rows 427 to 749, below P1's highest possible row of
        ' 370, so the two players' fruit locations never overlap vertically. The x span, 37 to
        ' 935, is the same as P1's.
        yRangeApple = Rnd() * 322 + 427

        P2Apple.Visible = True
        P2Apple.Location = New Point(xRangeApple, yRangeApple)

        ' Every P2 fruit-move method adds a flat 100 points, unlike the rising values on the P1
        ' side.
        currentP2score = currentP2score + 100
        numP2CS.Text = currentP2score
        updateAllHighscores()
    End Sub
    Public Sub P2_BananaMove()
        ' p2 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeBanana As Integer
        Dim yRangeBanana As Integer
        xRangeBanana = Rnd() * (935 - 37) + 37
        yRangeBanana = Rnd() * 322 + 427

        P2banana.Visible = True
        P2banana.Location = New Point(xRangeBanana, yRangeBanana)

        currentP2score = currentP2score + 100
        numP2CS.Text = currentP2score
        updateAllHighscores()
    End Sub
    Public Sub P2_OrangeMove()
        ' p2 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeOrange As Integer
        Dim yRangeOrange As Integer
        xRangeOrange = Rnd() * (935 - 37) + 37
        yRangeOrange = Rnd() * 322 + 427

        P2Orange.Visible = True
        P2Orange.Location = New Point(xRangeOrange, yRangeOrange)

        currentP2score = currentP2score + 100
        numP2CS.Text = currentP2score
        updateAllHighscores()
    End Sub
    Public Sub P2_WatermelonMove()
        ' p2 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeWatermelon As Integer
        Dim yRangeWatermelon As Integer
        xRangeWatermelon = Rnd() * (935 - 37) + 37
        yRangeWatermelon = Rnd() * 322 + 427

        P2watermelon.Visible = True
        P2watermelon.Location = New Point(xRangeWatermelon, yRangeWatermelon)

        currentP2score = currentP2score + 100
        numP2CS.Text = currentP2score
        updateAllHighscores()
    End Sub
    Public Sub P2_RedgrapesMove()
        ' p2 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeRedgrapes As Integer
        Dim yRangeRedgrapes As Integer
        xRangeRedgrapes = Rnd() * (935 - 37) + 37
        yRangeRedgrapes = Rnd() * 322 + 427

        P2redgrapes.Visible = True
        P2redgrapes.Location = New Point(xRangeRedgrapes, yRangeRedgrapes)

        currentP2score = currentP2score + 100
        numP2CS.Text = currentP2score
        updateAllHighscores()
    End Sub
    Public Sub P2_StrawberriesMove()
        ' p2 fruit trampoline zone
        '*****************************************************

        'First need to randomize location
        Dim xRangeStrawberries As Integer
        Dim yRangeStrawberries As Integer
        xRangeStrawberries = Rnd() * (935 - 37) + 37
        yRangeStrawberries = Rnd() * 322 + 427

        P2strawberries.Visible = True
        P2strawberries.Location = New Point(xRangeStrawberries, yRangeStrawberries)

        currentP2score = currentP2score + 100
        numP2CS.Text = currentP2score
        updateAllHighscores()
    End Sub
#End Region

#Region "Battle Highscores logic"

    Sub Submit_highscores() 'Updates highscore in this level

        ' This only acts once BattleGameoverBoolean is True. Each player's record is checked on
        ' its own. The value written is the current score that beat it.
        If currentP1score > My.Settings.P1Highscore_STPB And BattleGameoverBoolean = True Then
            ' Both branches fill their label on the same default dialog instance before showing
            ' it. If both players beat their records, the dialog ends up with both new values.
            My.Settings.P1Highscore_STPB = currentP1score
            SnakeX_Two_Player_Battle_NewHighscores_Dialog.numP1Highscorelbl.Text = My.Settings.P1Highscore_STPB

            SnakeX_Two_Player_Battle_NewHighscores_Dialog.Show()
        End If
        If currentP2score > My.Settings.P2Highscore_STPB And BattleGameoverBoolean = True Then
            My.Settings.P2Highscore_STPB = currentP2score
            SnakeX_Two_Player_Battle_NewHighscores_Dialog.numP2Highscorelbl.Text = My.Settings.P2Highscore_STPB

            SnakeX_Two_Player_Battle_NewHighscores_Dialog.Show()
        End If

        ' Save runs on every call, even when neither record was beaten. It therefore also commits
        ' any previous scores that GetandStoresPreviousScore placed in My.Settings.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The current, previous and best scores, the settings and the labels are all zeroed, so
    ''' updateAllHighscores compares against the cleared best scores.
    ''' </summary>
    Sub ResetALLScoresbtn() 'Resets highscore, current score and previous score to 0 this level again
        currentP1score = 0
        numP1CS.Text = currentP1score

        currentP2score = 0
        numP2CS.Text = currentP2score

        My.Settings.P1PreviousScore_STPB = 0
        PreviousP1score = 0
        numP1prevscore.Text = My.Settings.P1PreviousScore_STPB

        My.Settings.P1Highscore_STPB = 0
        P1highscore = 0
        numP1HS.Text = My.Settings.P1Highscore_STPB

        My.Settings.P2PreviousScore_STPB = 0
        PreviousP2score = 0
        numP2prevscore.Text = My.Settings.P2PreviousScore_STPB

        My.Settings.P2Highscore_STPB = 0
        P2highscore = 0
        numP2HS.Text = My.Settings.P2Highscore_STPB

        ' Without this Save, the zeroed records would come back from My.Settings at the next load,
        ' through HandleScoresUponFormLoad.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Each player is compared with their best score. Once currentP1score passes P1highscore,
    ''' every later fruit moves P1highscore and its label up to the current score.
    ''' </summary>
    Sub updateAllHighscores()
        ' The test is strictly greater, so matching the best score leaves the label as it is. For
        ' example, with a best of 800 and a current score of 750, an apple brings the current
        ' score to 850, and both P1highscore and numP1HS become 850.
        If currentP1score > P1highscore Then
            P1highscore = currentP1score
            numP1HS.Text = P1highscore
        End If

        If currentP2score > P2highscore Then
            P2highscore = currentP2score
            numP2HS.Text = P2highscore
        End If
    End Sub

    ''' <summary>
    ''' Copies the current scores into the previous-score fields, their labels and My.Settings
    ''' without saving. The values persist only if a later My.Settings.Save runs, such as the one at
    ''' the end of Submit_highscores.
    ''' </summary>
    Sub GetandStoresPreviousScore()
        PreviousP1score = currentP1score
        numP1prevscore.Text = PreviousP1score
        My.Settings.P1PreviousScore_STPB = PreviousP1score

        PreviousP2score = currentP2score
        numP2prevscore.Text = PreviousP2score
        My.Settings.P2PreviousScore_STPB = PreviousP2score
    End Sub
#End Region

#Region "Local Clock"
    Sub RefreshLocalClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshLocalClock.Tick
        ' The interval is set inside the handler, so any interval set in the designer applies only
        ' to the first tick. After that the timer asks for 1 millisecond, and each tick rewrites
        ' both labels from the local clock.
        RefreshLocalClock.Interval = 1

        Timelbl.Text = My.Computer.Clock.LocalTime.ToLongTimeString
        Datelbl.Text = My.Computer.Clock.LocalTime.ToLongDateString
    End Sub
#End Region

#Region "form load and makes p1 and p2 snaek bodies invisible"
    Sub Two_Player_Battle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The body arrays must be built here, before MakeP1andP2SnakeBodiesInvisible walks through
        ' them further down.
        P1BodyArraySub()
        P2BodyArraySub()

        ' randomises fruit locations to start up form and score and texts etc
        Randomize()
        RandomiseFoodLocationsuponload()
        HandleScoresUponFormLoad()
        MakeP1andP2SnakeBodiesInvisible()
        ' Double buffering draws the form off-screen first, which cuts flicker as the fruits and
        ' body pieces move.
        Me.DoubleBuffered = True
        RefreshLocalClock.Start()

        ' Shows the stored last-played value as it is; nothing in this load handler changes it.
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_STPB

        'hide p2 and p1 slow mode timed fruits
        P1Banana.Hide()
        P1Orange.Hide()
        P1Watermelon.Hide()
        P1Redgrapes.Hide()
        P1Strawberries.Hide()
        P1Rock.Hide()

        P2banana.Hide()
        P2Orange.Hide()
        P2watermelon.Hide()
        P2redgrapes.Hide()
        P2strawberries.Hide()
        P2Rock.Hide()
    End Sub

    Sub MakeP1andP2SnakeBodiesInvisible()
        ' The counters track the For Each position by hand, so i and i2 are the indexes of the
        ' current elements. Element 0 of each array is left as it is, and every later element is
        ' hidden. For a four-element array, indexes 1, 2 and 3 are hidden.
        Dim i As Integer = 0
        Dim i2 As Integer = 0

        For Each P1body As PictureBox In P1BodyArray
            If i = 0 Then
                'do nothing
            Else
                P1BodyArray(i).Visible = False
            End If
            i += 1
        Next

        For Each P2body As PictureBox In P2BodyArray
            If i2 = 0 Then
                'do nothing
            Else
                P2BodyArray(i2).Visible = False
            End If
            i2 += 1
        Next
    End Sub
#End Region

#Region "Food Location Randomise upon Load"
    Sub RandomiseFoodLocationsuponload()
        Dim xfirst As Integer
        Dim yfirst As Integer

        Randomize()

        ' Every P1 placement below uses y from 48 to 370. The placements run in a fixed order, and
        ' each one takes two fresh Rnd values, one for x and one for y.
        xfirst = Rnd() * (935 - 37) + 37
        yfirst = Rnd() * 322 + 48

        P1Apple.Location = New Point(xfirst, yfirst)

        Dim x1first As Integer
        Dim y1first As Integer

        x1first = Rnd() * (935 - 37) + 37
        y1first = Rnd() * 322 + 48

        P1Orange.Location = New Point(x1first, y1first)

        'creating apple 3 (p1banana red)

        Dim x3first As Integer
        Dim y3first As Integer

        x3first = Rnd() * (935 - 37) + 37
        y3first = Rnd() * 322 + 48

        P1Banana.Location = New Point(x3first, y3first)

        'creating apple 4 (p1watermelon red)

        Dim x4first As Integer
        Dim y4first As Integer

        x4first = Rnd() * (935 - 37) + 37
        y4first = Rnd() * 322 + 48

        P1Watermelon.Location = New Point(x4first, y4first)


        'creating apple 6 (p1redgrapes red)

        Dim x6first As Integer
        Dim y6first As Integer

        x6first = Rnd() * (935 - 37) + 37
        y6first = Rnd() * 322 + 48

        P1Redgrapes.Location = New Point(x6first, y6first)

        'creating apple 7 (p1strawberries red)

        Dim x7first As Integer
        Dim y7first As Integer

        x7first = Rnd() * (935 - 37) + 37
        y7first = Rnd() * 322 + 48

        P1Strawberries.Location = New Point(x7first, y7first)


        Dim x8first As Integer
        Dim y8first As Integer

        x8first = Rnd() * (935 - 37) + 37
        y8first = Rnd() * 322 + 48

        ' The P1 rock gets a position in the same range as P1's fruits, even though it stays
        ' hidden after load.
        P1Rock.Location = New Point(x8first, y8first)

        Dim x9first As Integer
        Dim y9first As Integer

        x9first = Rnd() * (935 - 37) + 37
        ' From here on, the y base switches to 427, which puts the P2 fruits and rock in rows 427
        ' to 749.
        y9first = Rnd() * 322 + 427

        P2Apple.Location = New Point(x9first, y9first)

        Dim x10first As Integer
        Dim y10first As Integer

        x10first = Rnd() * (935 - 37) + 37
        y10first = Rnd() * 322 + 427

        P2Orange.Location = New Point(x10first, y10first)

        'creating apple 11 (p2banana red)

        Dim x11first As Integer
        Dim y11first As Integer

        x11first = Rnd() * (935 - 37) + 37
        y11first = Rnd() * 322 + 427

        P2banana.Location = New Point(x11first, y11first)

        'creating apple 12 (p2watermelon red)

        Dim x12first As Integer
        Dim y12first As Integer

        x12first = Rnd() * (935 - 37) + 37
        y12first = Rnd() * 322 + 427

        P2watermelon.Location = New Point(x12first, y12first)

        'creating apple 14 (p2redgrapes red)

        Dim x13first As Integer
        Dim y13first As Integer

        x13first = Rnd() * (935 - 37) + 37
        y13first = Rnd() * 322 + 427

        P2redgrapes.Location = New Point(x13first, y13first)

        'creating apple 15 (p2strawberries red)

        Dim x15first As Integer
        Dim y15first As Integer

        x15first = Rnd() * (935 - 37) + 37
        y15first = Rnd() * 322 + 427

        P2strawberries.Location = New Point(x15first, y15first)


        Dim x16first As Integer
        Dim y16first As Integer

        x16first = Rnd() * (935 - 37) + 37
        y16first = Rnd() * 322 + 427

        P2Rock.Location = New Point(x16first, y16first)
    End Sub
#End Region

#Region "Handles score upon form load"
    ''' <summary>
    ''' Current scores start at zero on every load. The best and previous scores are read back from
    ''' My.Settings, where Submit_highscores, GetandStoresPreviousScore and ResetALLScoresbtn leave
    ''' them.
    ''' </summary>
    Sub HandleScoresUponFormLoad()
        'Scores, highscore and general Events
        currentP1score = 0
        numP1CS.Text = currentP1score

        currentP2score = 0
        numP2CS.Text = currentP2score

        ' The P1highscore field is the value updateAllHighscores compares against, so loading it
        ' from settings carries the stored record into this game.
        P1highscore = My.Settings.P1Highscore_STPB
        numP1HS.Text = P1highscore

        P2highscore = My.Settings.P2Highscore_STPB
        numP2HS.Text = P2highscore

        PreviousP1score = My.Settings.P1PreviousScore_STPB
        numP1prevscore.Text = PreviousP1score

        PreviousP2score = My.Settings.P2PreviousScore_STPB
        numP2prevscore.Text = PreviousP2score
    End Sub
#End Region

#Region "Timer ticks for p1 and p2 basic score etc"
    Sub P1_basic_score_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1_basic_score.Tick
        ' Each tick adds 3 points. If the timer ran every 100 milliseconds, that would be 30
        ' points a second. This path does not call updateAllHighscores, so the best-score label
        ' changes only on the next fruit.
        currentP1score = currentP1score + 3
        numP1CS.Text = currentP1score
    End Sub

    Sub P2_basic_score_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2_basic_score.Tick
        currentP2score = currentP2score + 3
        numP2CS.Text = currentP2score
    End Sub
#End Region

#Region "Fruit sounds"
    Sub Applesound()
        ' Background mode returns at once, so the caller keeps running while the crunch sound
        ' plays.
        My.Computer.Audio.Play(My.Resources.AppleCrunch, AudioPlayMode.Background)
    End Sub

    Sub BananaSound()
        My.Computer.Audio.Play(My.Resources.BananaCrunch, AudioPlayMode.Background)
    End Sub

    Sub OrangeSound()
        My.Computer.Audio.Play(My.Resources.OrangeCrunch, AudioPlayMode.Background)
    End Sub

    Sub Watermelonsound()
        My.Computer.Audio.Play(My.Resources.WatermelonCrunch, AudioPlayMode.Background)
    End Sub

    Sub RedgrapesSound()
        My.Computer.Audio.Play(My.Resources.RedgrapesCrunch, AudioPlayMode.Background)
    End Sub

    Sub strawberriesSound()
        My.Computer.Audio.Play(My.Resources.StrawberriesCrunch, AudioPlayMode.Background)
    End Sub
#End Region

#Region "closs and minimice btns"
    ''' <summary>
    ''' Closing this form raises its normal FormClosing and FormClosed events. Whether the whole
    ''' application then ends depends on the project's shutdown setting.
    ''' </summary>
    Sub Closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Closebtn.Click
        'close application
        Me.Close()
    End Sub

    Sub MinimiseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimiseBtn.Click
        'minimise application
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

End Class
