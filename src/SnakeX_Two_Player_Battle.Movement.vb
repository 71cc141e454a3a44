' Runs a two-player snake battle on one form. Arrow keys steer player 1 and W, A, S, D steer
' player 2; each key press sets a 10-pixel step and starts that player's movement and score
' timers. Every movement tick speeds the timer up by score, shifts the 52 segments one place
' toward the tail, moves the head, then checks walls, fruit, self-collision and the best score. A
' player who crashes is stopped and their head hidden. Once both movement timers are off, or
' either player touches their visible rock, Gameover ends the round, calls the score-saving
' routines, saves the date setting and shows the result dialog. P1BodyArraySub and P2BodyArraySub
' must fill the body arrays before any tick, since every step reaches the segments through them.
Partial Public Class SnakeX_Two_Player_Battle
    Inherits System.Windows.Forms.Form

#Region "Players array for bodies"
    ''' <summary>
    ''' Fills slots 0 to 51 with player 1's picture boxes, head first, so slot 0 is the same control
    ''' as imgsnake. P1SnakeBodyLocation, P1SnakeGrowth and P1DisablePlay all go through these slots
    ''' and depend on every one being filled.
    ''' </summary>
    Sub P1BodyArraySub()
        P1BodyArray(0) = imgsnake
        P1BodyArray(1) = imgsnake2
        P1BodyArray(2) = imgsnake3
        P1BodyArray(3) = imgsnake4
        P1BodyArray(4) = imgsnake5
        P1BodyArray(5) = imgsnake6
        P1BodyArray(6) = imgsnake7
        P1BodyArray(7) = imgsnake8
        P1BodyArray(8) = imgsnake9
        P1BodyArray(9) = imgsnake10
        P1BodyArray(10) = imgsnake11
        P1BodyArray(11) = imgsnake12
        P1BodyArray(12) = imgsnake13
        P1BodyArray(13) = imgsnake14
        P1BodyArray(14) = imgsnake15
        P1BodyArray(15) = imgsnake16
        P1BodyArray(16) = imgsnake17
        P1BodyArray(17) = imgsnake18
        P1BodyArray(18) = imgsnake19
        P1BodyArray(19) = imgsnake20
        P1BodyArray(20) = imgsnake21
        P1BodyArray(21) = imgsnake22
        P1BodyArray(22) = imgsnake23
        P1BodyArray(23) = imgsnake24
        P1BodyArray(24) = imgsnake25
        P1BodyArray(25) = imgsnake26
        P1BodyArray(26) = imgsnake27
        P1BodyArray(27) = imgsnake28
        P1BodyArray(28) = imgsnake29
        P1BodyArray(29) = imgsnake30
        P1BodyArray(30) = imgsnake31
        P1BodyArray(31) = imgsnake32
        P1BodyArray(32) = imgsnake33
        P1BodyArray(33) = imgsnake34
        P1BodyArray(34) = imgsnake35
        P1BodyArray(35) = imgsnake36
        P1BodyArray(36) = imgsnake37
        P1BodyArray(37) = imgsnake38
        P1BodyArray(38) = imgsnake39
        P1BodyArray(39) = imgsnake40
        P1BodyArray(40) = imgsnake41
        P1BodyArray(41) = imgsnake42
        P1BodyArray(42) = imgsnake43
        P1BodyArray(43) = imgsnake44
        P1BodyArray(44) = imgsnake45
        P1BodyArray(45) = imgsnake46
        P1BodyArray(46) = imgsnake47
        P1BodyArray(47) = imgsnake48
        P1BodyArray(48) = imgsnake49
        P1BodyArray(49) = imgsnake50
        P1BodyArray(50) = imgsnake51
        P1BodyArray(51) = imgsnake52
    End Sub

    ''' <summary>
    ''' Same layout for player 2, with P2imgsnake at slot 0. P2DisablePlay hides slot 0, which is
    ''' the same head KeyDown checks through P2imgsnake.
    ''' </summary>
    Sub P2BodyArraySub()
        P2BodyArray(0) = P2imgsnake
        P2BodyArray(1) = P2imgsnake2
        P2BodyArray(2) = P2imgsnake3
        P2BodyArray(3) = P2imgsnake4
        P2BodyArray(4) = P2imgsnake5
        P2BodyArray(5) = P2imgsnake6
        P2BodyArray(6) = P2imgsnake7
        P2BodyArray(7) = P2imgsnake8
        P2BodyArray(8) = P2imgsnake9
        P2BodyArray(9) = P2imgsnake10
        P2BodyArray(10) = P2imgsnake11
        P2BodyArray(11) = P2imgsnake12
        P2BodyArray(12) = P2imgsnake13
        P2BodyArray(13) = P2imgsnake14
        P2BodyArray(14) = P2imgsnake15
        P2BodyArray(15) = P2imgsnake16
        P2BodyArray(16) = P2imgsnake17
        P2BodyArray(17) = P2imgsnake18
        P2BodyArray(18) = P2imgsnake19
        P2BodyArray(19) = P2imgsnake20
        P2BodyArray(20) = P2imgsnake21
        P2BodyArray(21) = P2imgsnake22
        P2BodyArray(22) = P2imgsnake23
        P2BodyArray(23) = P2imgsnake24
        P2BodyArray(24) = P2imgsnake25
        P2BodyArray(25) = P2imgsnake26
        P2BodyArray(26) = P2imgsnake27
        P2BodyArray(27) = P2imgsnake28
        P2BodyArray(28) = P2imgsnake29
        P2BodyArray(29) = P2imgsnake30
        P2BodyArray(30) = P2imgsnake31
        P2BodyArray(31) = P2imgsnake32
        P2BodyArray(32) = P2imgsnake33
        P2BodyArray(33) = P2imgsnake34
        P2BodyArray(34) = P2imgsnake35
        P2BodyArray(35) = P2imgsnake36
        P2BodyArray(36) = P2imgsnake37
        P2BodyArray(37) = P2imgsnake38
        P2BodyArray(38) = P2imgsnake39
        P2BodyArray(39) = P2imgsnake40
        P2BodyArray(40) = P2imgsnake41
        P2BodyArray(41) = P2imgsnake42
        P2BodyArray(42) = P2imgsnake43
        P2BodyArray(43) = P2imgsnake44
        P2BodyArray(44) = P2imgsnake45
        P2BodyArray(45) = P2imgsnake46
        P2BodyArray(46) = P2imgsnake47
        P2BodyArray(47) = P2imgsnake48
        P2BodyArray(48) = P2imgsnake49
        P2BodyArray(49) = P2imgsnake50
        P2BodyArray(50) = P2imgsnake51
        P2BodyArray(51) = P2imgsnake52
    End Sub
#End Region

#Region "keydown and .enable settings for 1 and 2P movements"
    ''' <summary>
    ''' Each press sets a step of 10 pixels per tick on one axis and zeroes the other, so a snake
    ''' never moves diagonally. It also starts that player's movement and score timers. Keys other
    ''' than these eight change nothing.
    ''' </summary>
    Sub SnakeX_Two_Player_Battle_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                ' Form coordinates grow downward, so Up is a negative Y step.
                Player1_Speed_Y = -10
                Player1_Speed_X = 0
            Case Keys.Down
                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 10
                Player1_Speed_X = 0
            Case Keys.Right
                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 0
                Player1_Speed_X = 10
            Case Keys.Left
                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 0
                Player1_Speed_X = -10
            Case Keys.W
                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = -10
                Player2_Speed_X = 0
            Case Keys.S
                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 10
                Player2_Speed_X = 0
            Case Keys.D
                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 0
                Player2_Speed_X = 10
            Case Keys.A
                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 0
                Player2_Speed_X = -10
        End Select
        ' A snake that is out, its head hidden, stays still; at game over both are out.
        If Not imgsnake.Visible Then P1movement.Enabled = False : P1_basic_score.Enabled = False
        If Not P2imgsnake.Visible Then P2movement.Enabled = False : P2_basic_score.Enabled = False
    End Sub
#End Region

    Sub Gameover()
        If BattleGameoverBoolean Then Exit Sub 'this round has already ended, earlier in this tick
        ' A game over stops both players, whichever way the round ended.
        P1DisablePlay()
        P2DisablePlay()
        ' The flag is set before the saving and dialog steps, so any later call to Gameover, in
        ' this tick or a following one, returns at the guard.
        BattleGameoverBoolean = True
        Submit_highscores()
        GetandStoresPreviousScore()
        ' The date is taken from Datelbl, stored in the setting, read back into the display label,
        ' and then written to disk by My.Settings.Save.
        My.Settings.DateLastPlayed_STPB = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_STPB
        My.Settings.Save()
        SnakeX_Two_Player_Battle_Dialog.Show()
    End Sub

#Region "P1movement_Ticks and P2movement_ticks"
    ''' <summary>
    ''' Order matters here. The speed is set first, so a new interval applies from the next tick.
    ''' The body shifts before the head moves, so segment 1 takes the head's old spot, and the wall
    ''' and collision checks then test the new head position. The later steps still run in a tick
    ''' where a wall hit has already stopped the player; the Gameover guard keeps the round from
    ''' ending twice.
    ''' </summary>
    Sub P1movement_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles P1movement.Tick
        P1SnakeSpeed()
        P1SnakeBodyLocation()
        P1wallintersects()
        P1SnakeGrowth()
        Battleontimerscheck()
        P1_BattleontimerScore()
        P1SnakeBodyCollisionOnItself()
        GetP1highscore()
    End Sub

    ''' <summary>
    ''' Picks the timer interval in milliseconds from the first threshold the score is below, so
    ''' higher scores mean shorter intervals and a faster snake.
    ''' </summary>
    Sub P1SnakeSpeed()
        Dim P1scoreArray As Integer() = {199, 399, 999, 1299, 1299, 2199, 2799, 3499, 3999, 4499, 4899, 5000}
        Dim SpeedArray As Integer() = {90, 85, 80, 70, 55, 45, 40, 35, 30, 25, 15, 10}

        ' Example: a score of 250 is not below 199 but is below 399, giving 85. Above 5000, every
        ' pass sets 7. A score of exactly 5000 matches no branch and keeps the current interval.
        For MoveIntervalIndex As Integer = 0 To 11
            If currentP1score < P1scoreArray(MoveIntervalIndex) Then
                P1movement.Interval = SpeedArray(MoveIntervalIndex)
                Exit For
            ElseIf currentP1score > 5000 Then
                P1movement.Interval = 7
            End If
        Next
    End Sub

    Sub P1SnakeBodyLocation()
        ' From the tail to the head, each pass moves segment i+1 to segment i's spot and segment i
        ' to segment i-1's spot before either of those has moved.
        P1BodyArray(51).Location = P1BodyArray(50).Location
        ' Hidden segments shift too, so after enough ticks a segment revealed by P1SnakeGrowth
        ' already sits in the trail.
        For index As Integer = 49 To 1 Step -1
            P1BodyArray(index + 1).Location = P1BodyArray(index).Location
            P1BodyArray(index).Location = P1BodyArray(index - 1).Location
        Next

        ' The head moves by the current step, e.g. (100, 50) with an X step of 10 becomes (110,
        ' 50). A zero step left by P1DisablePlay keeps it in place.
        P1BodyArray(0).Location = New Point(P1BodyArray(0).Location.X + Player1_Speed_X, P1BodyArray(0).Location.Y + Player1_Speed_Y)
    End Sub

    ''' <summary>
    ''' Only the head is tested, against the four border walls and SplitWall. A hit stops player 1
    ''' but ends the round only if player 2 is also stopped.
    ''' </summary>
    Sub P1wallintersects()
        If P1BodyArray(0).Bounds.IntersectsWith(bottomwall.Bounds) Or P1BodyArray(0).Bounds.IntersectsWith(topwall.Bounds) Or P1BodyArray(0).Bounds.IntersectsWith(leftwall.Bounds) Or P1BodyArray(0).Bounds.IntersectsWith(rightwall.Bounds) Or P1BodyArray(0).Bounds.IntersectsWith(SplitWall.Bounds) Then
            P1DisablePlay()
            ShouldItBeGameover()
        End If
    End Sub

    ''' <summary>
    ''' Segment n shows once the score exceeds 99 times n. A score of 250 beats 99 and 198 but not
    ''' 297, so segments 1 and 2 show. This only ever sets Visible to True, so a shown segment stays
    ''' shown even if the score drops. All 51 need a score above 5049.
    ''' </summary>
    Sub P1SnakeGrowth()
        Dim Scorecounter As Integer = 99
        For addBody As Integer = 1 To 51 Step +1
            If currentP1score > Scorecounter Then
                P1BodyArray(addBody).Visible = True
            End If
            Scorecounter += 99
        Next
    End Sub

    Sub P1SnakeBodyCollisionOnItself()
        ' Starts at segment 2, since segment 1 always sits on the head's previous spot one step
        ' behind.
        For BodyPart As Integer = 2 To 51 Step +1
            ' Only visible segments count, because hidden ones still travel in the trail. Several
            ' overlapping segments can call P1DisablePlay more than once in a tick; the repeats
            ' reset the same state, and Gameover's guard stops a second end.
            If imgsnake.Bounds.IntersectsWith(P1BodyArray(BodyPart).Bounds) And P1BodyArray(BodyPart).Visible Then
                P1DisablePlay()
                ShouldItBeGameover()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Compares against the saved best, not the P1highscore field. Once the score passes the saved
    ''' value, the field and numP1HS follow the current score every tick.
    ''' </summary>
    Sub GetP1highscore()
        If currentP1score > My.Settings.P1Highscore_STPB Then
            P1highscore = currentP1score
            numP1HS.Text = P1highscore
        End If
    End Sub

    ''' <summary>
    ''' Ends the round only when neither movement timer is running. A player counts as stopped
    ''' whenever their timer is off, whatever the reason.
    ''' </summary>
    Sub ShouldItBeGameover()
        If P1movement.Enabled = False And P2movement.Enabled = False Then
            Gameover()
        End If
    End Sub

    ''' <summary>
    ''' Stops ticking and scoring, zeroes the step, puts the game-over picture in front, and hides
    ''' the head. KeyDown reads that hidden head to keep the timers off.
    ''' </summary>
    Sub P1DisablePlay()
        P1movement.Enabled = False
        Player1_Speed_X = 0
        Player1_Speed_Y = 0
        P1_basic_score.Enabled = False
        P1GameoverPicBox.BringToFront()
        P1BodyArray(0).Hide()
    End Sub

    ''' <summary>
    ''' Mirrors P1movement_Tick step for step. Battleontimerscheck runs in both ticks, so each head
    ''' is checked against fruit on the other player's ticks as well.
    ''' </summary>
    Sub P2movement_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles P2movement.Tick
        P2SnakeSpeed()
        P2SnakeBodyLocation()
        P2wallintersects()
        P2SnakeGrowth()
        Battleontimerscheck()
        P2_BattleontimerScore()
        P2SnakeBodyCollisionOnItself()
        GetP2highscore()
    End Sub

    ''' <summary>
    ''' Same thresholds and intervals as player 1, applied to currentP2score, so both snakes speed
    ''' up alike at equal scores.
    ''' </summary>
    Sub P2SnakeSpeed()
        Dim P2scoreArray As Integer() = {199, 399, 999, 1299, 1299, 2199, 2799, 3499, 3999, 4499, 4899, 5000}
        Dim SpeedArray As Integer() = {90, 85, 80, 70, 55, 45, 40, 35, 30, 25, 15, 10}

        For MoveIntervalIndex As Integer = 0 To 11
            If currentP2score < P2scoreArray(MoveIntervalIndex) Then
                P2movement.Interval = SpeedArray(MoveIntervalIndex)
                Exit For
            ElseIf currentP2score > 5000 Then
                P2movement.Interval = 7
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same shifting as player 1, from the tail to the head. The head moves last, so segment 1
    ''' gets its previous spot.
    ''' </summary>
    Sub P2SnakeBodyLocation()
        ' Segment 51 takes segment 50's old spot before the first pass of the loop overwrites
        ' segment 50.
        P2BodyArray(51).Location = P2BodyArray(50).Location
        For index As Integer = 49 To 1 Step -1
            P2BodyArray(index + 1).Location = P2BodyArray(index).Location
            P2BodyArray(index).Location = P2BodyArray(index - 1).Location
        Next

        ' Uses the step KeyDown last set, so each segment trails its predecessor by one 10-pixel
        ' step.
        P2BodyArray(0).Location = New Point(P2BodyArray(0).Location.X + Player2_Speed_X, P2BodyArray(0).Location.Y + Player2_Speed_Y)
    End Sub

    ''' <summary>
    ''' The same five walls as player 1, including SplitWall, which both snakes must avoid.
    ''' </summary>
    Sub P2wallintersects()
        If P2BodyArray(0).Bounds.IntersectsWith(bottomwall.Bounds) Or P2BodyArray(0).Bounds.IntersectsWith(topwall.Bounds) Or P2BodyArray(0).Bounds.IntersectsWith(leftwall.Bounds) Or P2BodyArray(0).Bounds.IntersectsWith(rightwall.Bounds) Or P2BodyArray(0).Bounds.IntersectsWith(SplitWall.Bounds) Then
            P2DisablePlay()
            ShouldItBeGameover()
        End If
    End Sub

    ''' <summary>
    ''' Same 99-point steps as player 1: a score of 100 shows segment 1, and 199 shows segments 1
    ''' and 2.
    ''' </summary>
    Sub P2SnakeGrowth()
        Dim Scorecounter As Integer = 99
        For addBody As Integer = 1 To 51 Step +1
            If currentP2score > Scorecounter Then
                P2BodyArray(addBody).Visible = True
            End If
            Scorecounter += 99
        Next
    End Sub

    Sub P2SnakeBodyCollisionOnItself()
        ' Segment 1 is skipped for the same reason as player 1: it always sits one step behind the
        ' head.
        For BodyPart As Integer = 2 To 51 Step +1
            If P2imgsnake.Bounds.IntersectsWith(P2BodyArray(BodyPart).Bounds) And P2BodyArray(BodyPart).Visible Then
                P2DisablePlay()
                ShouldItBeGameover()
            End If
        Next
    End Sub

    Sub GetP2highscore()
        ' Like player 1, compares against the saved best, so numP2HS tracks the live score once
        ' that best is passed.
        If currentP2score > My.Settings.P2Highscore_STPB Then
            P2highscore = currentP2score
            numP2HS.Text = P2highscore
        End If
    End Sub

    ''' <summary>
    ''' Mirrors P1DisablePlay. Hiding slot 0 is what makes KeyDown keep player 2's timers off.
    ''' </summary>
    Sub P2DisablePlay()
        P2movement.Enabled = False
        Player2_Speed_X = 0
        Player2_Speed_Y = 0
        P2_basic_score.Enabled = False
        P2GameoverPicBox.BringToFront()
        P2BodyArray(0).Hide()
    End Sub
#End Region

#Region "Basic Stuff"
    ''' <summary>
    ''' Handles one fruit box for both heads and works out which fruit it is by comparing Location
    ''' with each known fruit. If two fruits share a spot, the first match in the chain wins. Player
    ''' 1's branch compares only with P1 boxes and player 2's only with P2 boxes, so each head
    ''' reacts to its own fruits. A hidden fruit never counts.
    ''' </summary>
    Sub CheckFruits(ByVal Fruit As PictureBox)

        If imgsnake.Bounds.IntersectsWith(Fruit.Bounds) And Fruit.Visible = True Then
            If Fruit.Location = P1Apple.Location Then
                P1_AppleMove()
                Applesound()
            ElseIf Fruit.Location = P1Banana.Location Then
                P1_BananaMove()
                BananaSound()
            ElseIf Fruit.Location = P1Orange.Location Then
                P1_OrangeMove()
                OrangeSound()
            ElseIf Fruit.Location = P1Watermelon.Location Then
                P1_WatermelonMove()
                Watermelonsound()
            ElseIf Fruit.Location = P1Redgrapes.Location Then
                P1_RedgrapesMove()
                RedgrapesSound()
            ElseIf Fruit.Location = P1Strawberries.Location Then
                P1_StrawberriesMove()
                strawberriesSound()
            ElseIf Fruit.Location = P1Rock.Location Then
                ' A visible rock calls Gameover at once, ending the round for both players
                ' whatever the other snake is doing.
                Gameover()
            End If
        End If

        ' A separate If, not an ElseIf, so player 2 is checked even when player 1's branch has
        ' already acted in this call.
        If P2imgsnake.Bounds.IntersectsWith(Fruit.Bounds) And Fruit.Visible = True Then
            If Fruit.Location = P2Apple.Location Then
                P2_AppleMove()
                Applesound()
            ElseIf Fruit.Location = P2banana.Location Then
                P2_BananaMove()
                BananaSound()
            ElseIf Fruit.Location = P2Orange.Location Then
                P2_OrangeMove()
                OrangeSound()
            ElseIf Fruit.Location = P2watermelon.Location Then
                P2_WatermelonMove()
                Watermelonsound()
            ElseIf Fruit.Location = P2redgrapes.Location Then
                P2_RedgrapesMove()
                RedgrapesSound()
            ElseIf Fruit.Location = P2strawberries.Location Then
                P2_StrawberriesMove()
                strawberriesSound()
            ElseIf Fruit.Location = P2Rock.Location Then
                Gameover()
            End If
        End If
    End Sub

    ''' <summary>
    ''' All fourteen boxes are checked on every call, so a player with a shorter interval triggers
    ''' these checks more often.
    ''' </summary>
    Sub Battleontimerscheck()
        CheckFruits(P1Apple)
        CheckFruits(P1Orange)
        CheckFruits(P1Banana)
        CheckFruits(P1Watermelon)
        CheckFruits(P1Redgrapes)
        CheckFruits(P1Strawberries)
        CheckFruits(P1Rock)

        CheckFruits(P2Apple)
        CheckFruits(P2Orange)
        CheckFruits(P2banana)
        CheckFruits(P2watermelon)
        CheckFruits(P2redgrapes)
        CheckFruits(P2strawberries)
        CheckFruits(P2Rock)
    End Sub

    ''' <summary>
    ''' Sets which of player 1's fruits show from the score band. Below 500: apple. 501–999: banana.
    ''' 1001–1499: orange. 1501–1999: watermelon. 2501–2999: red grapes and rock. 3001–3499:
    ''' strawberries. 3501–3999: apple, watermelon and rock. 4001–4499: orange and red grapes. Above
    ''' 4501: all seven.
    ''' </summary>
    Sub P1ScoreAddDifferentFruits(ByVal Fruit1 As PictureBox)
        ' A score outside every band, such as exactly 500 or anything from 2000 to 2500, matches
        ' no branch and leaves visibility as it was.
        If currentP1score >= 0 And currentP1score < 500 Then
            P1Apple.Visible = True
            P1Banana.Visible = False
            P1Orange.Visible = False
            P1Watermelon.Visible = False
            P1Redgrapes.Visible = False
            P1Strawberries.Visible = False
            P1Rock.Visible = False
        ElseIf currentP1score >= 501 And currentP1score < 1000 Then
            P1Apple.Visible = False
            P1Banana.Visible = True
            P1Orange.Visible = False
            P1Watermelon.Visible = False
            P1Redgrapes.Visible = False
            P1Strawberries.Visible = False
            P1Rock.Visible = False
        ElseIf currentP1score >= 1001 And currentP1score < 1500 Then
            P1Apple.Visible = False
            P1Banana.Visible = False
            P1Orange.Visible = True
            P1Watermelon.Visible = False
            P1Redgrapes.Visible = False
            P1Strawberries.Visible = False
            P1Rock.Visible = False
        ElseIf currentP1score >= 1501 And currentP1score < 2000 Then
            P1Apple.Visible = False
            P1Banana.Visible = False
            P1Orange.Visible = False
            P1Watermelon.Visible = True
            P1Redgrapes.Visible = False
            P1Strawberries.Visible = False
            P1Rock.Visible = False
        ElseIf currentP1score >= 2501 And currentP1score < 3000 Then
            P1Apple.Visible = False
            P1Banana.Visible = False
            P1Orange.Visible = False
            P1Watermelon.Visible = False
            P1Redgrapes.Visible = True
            P1Strawberries.Visible = False
            P1Rock.Visible = True
        ElseIf currentP1score >= 3001 And currentP1score < 3500 Then
            P1Apple.Visible = False
            P1Banana.Visible = False
            P1Orange.Visible = False
            P1Watermelon.Visible = False
            P1Redgrapes.Visible = False
            P1Strawberries.Visible = True
            P1Rock.Visible = False
        ElseIf currentP1score >= 3501 And currentP1score < 4000 Then
            P1Apple.Visible = True
            P1Banana.Visible = False
            P1Orange.Visible = False
            P1Watermelon.Visible = True
            P1Redgrapes.Visible = False
            P1Strawberries.Visible = False
            P1Rock.Visible = True
        ElseIf currentP1score >= 4001 And currentP1score < 4500 Then
            P1Apple.Visible = False
            P1Banana.Visible = False
            P1Orange.Visible = True
            P1Watermelon.Visible = False
            P1Redgrapes.Visible = True
            P1Strawberries.Visible = False
            P1Rock.Visible = False
        ElseIf currentP1score > 4501 Then
            P1Apple.Visible = True
            P1Banana.Visible = True
            P1Orange.Visible = True
            P1Watermelon.Visible = True
            P1Redgrapes.Visible = True
            P1Strawberries.Visible = True
            P1Rock.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs each P1 tick after Battleontimerscheck, so visibility set here takes effect in the next
    ''' tick's fruit checks.
    ''' </summary>
    Sub P1_BattleontimerScore()
        P1ScoreAddDifferentFruits(P1Apple)
        P1ScoreAddDifferentFruits(P1Orange)
        P1ScoreAddDifferentFruits(P1Banana)
        P1ScoreAddDifferentFruits(P1Watermelon)
        P1ScoreAddDifferentFruits(P1Redgrapes)
        P1ScoreAddDifferentFruits(P1Strawberries)
        P1ScoreAddDifferentFruits(P1Rock)
    End Sub
#End Region

End Class
