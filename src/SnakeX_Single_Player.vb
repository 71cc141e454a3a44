' Runs a single-player snake game on a Windows Forms form: arrow keys set a direction and start
' two timers, the movement timer drives each game step and the score timer adds points over time.
' Each movement tick picks the step interval from the score, shifts a fixed pool of 52 picture
' boxes along the path, and checks walls, fruit and the body. It also shows segments and fruit
' according to score bands. The fields currentscore and totalscore are shared by every step and
' mirrored in labels, while the previous, total and high scores persist in My.Settings. Gameover
' stops both timers, stores the scores, then shows the high score dialog and the game-over dialog
' in that order.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D


Public Class SnakeX_Single_Player
    ''' <summary>
    ''' Score of the running game; it drives the step interval, the body length and which fruit are
    ''' shown.
    ''' </summary>
    Public currentscore As Integer = 0
    Public previouscore As Integer
    ''' <summary>
    ''' Running total across games; loaded from settings when the form loads and stored back at game
    ''' over.
    ''' </summary>
    Public totalscore As Integer
    Public highscore As Integer
    ''' <summary>
    ''' Pixel offset added to the head on each movement tick; the arrow keys set one axis to plus or
    ''' minus 10 and the other to 0.
    ''' </summary>
    Public Speed_X As Integer = 0
    Public Speed_y As Integer = 0
    ''' <summary>
    ''' Fixed pool of 52 segment boxes with the head at index 0; the body grows by making more of
    ''' them visible, not by creating new controls.
    ''' </summary>
    Public BodyArray(51) As PictureBox
    ''' <summary>
    ''' Set once the game ends; Submit_highscore records a new high score only while it is True.
    ''' </summary>
    Public GameoverBoolean As Boolean


    ''' <summary>
    ''' Must run before any method indexes BodyArray, which is why the load handler calls it first.
    ''' </summary>
    Public Sub BodyArraySub()
        BodyArray(0) = imgsnake
        BodyArray(1) = imgsnake2
        BodyArray(2) = imgsnake3
        BodyArray(3) = imgsnake4
        BodyArray(4) = imgsnake5
        BodyArray(5) = imgsnake6
        BodyArray(6) = imgsnake7
        BodyArray(7) = imgsnake8
        BodyArray(8) = imgsnake9
        BodyArray(9) = imgsnake10
        BodyArray(10) = imgsnake11
        BodyArray(11) = imgsnake12
        BodyArray(12) = imgsnake13
        BodyArray(13) = imgsnake14
        BodyArray(14) = imgsnake15
        BodyArray(15) = imgsnake16
        BodyArray(16) = imgsnake17
        BodyArray(17) = imgsnake18
        BodyArray(18) = imgsnake19
        BodyArray(19) = imgsnake20
        BodyArray(20) = imgsnake21
        BodyArray(21) = imgsnake22
        BodyArray(22) = imgsnake23
        BodyArray(23) = imgsnake24
        BodyArray(24) = imgsnake25
        BodyArray(25) = imgsnake26
        BodyArray(26) = imgsnake27
        BodyArray(27) = imgsnake28
        BodyArray(28) = imgsnake29
        BodyArray(29) = imgsnake30
        BodyArray(30) = imgsnake31
        BodyArray(31) = imgsnake32
        BodyArray(32) = imgsnake33
        BodyArray(33) = imgsnake34
        BodyArray(34) = imgsnake35
        BodyArray(35) = imgsnake36
        BodyArray(36) = imgsnake37
        BodyArray(37) = imgsnake38
        BodyArray(38) = imgsnake39
        BodyArray(39) = imgsnake40
        BodyArray(40) = imgsnake41
        BodyArray(41) = imgsnake42
        BodyArray(42) = imgsnake43
        BodyArray(43) = imgsnake44
        BodyArray(44) = imgsnake45
        BodyArray(45) = imgsnake46
        BodyArray(46) = imgsnake47
        BodyArray(47) = imgsnake48
        BodyArray(48) = imgsnake49
        BodyArray(49) = imgsnake50
        BodyArray(50) = imgsnake51
        BodyArray(51) = imgsnake52

    End Sub
    ''' <summary>
    ''' Any arrow key enables both timers, so the first press starts the game and later presses only
    ''' change direction. Other keys are ignored.
    ''' </summary>
    Sub SnakeX_Single_Player_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                P1movement.Enabled = True
                Basic_Score.Enabled = True
                Speed_y = -10
                Speed_X = 0
            Case Keys.Down
                P1movement.Enabled = True
                Basic_Score.Enabled = True
                Speed_y = 10
                Speed_X = 0
            Case Keys.Right
                P1movement.Enabled = True
                Basic_Score.Enabled = True
                Speed_y = 0
                Speed_X = 10
            Case Keys.Left
                P1movement.Enabled = True
                Basic_Score.Enabled = True
                Speed_y = 0
                Speed_X = -10
        End Select
    End Sub
    Public Sub Gameover()
        If GameoverBoolean And Not P1movement.Enabled Then Exit Sub 'this game has already ended, earlier in this tick

        ' Set before Submit_highscore runs, because that method requires it to be True.
        GameoverBoolean = True

        P1movement.Enabled = False
        Basic_Score.Enabled = False
        ' Writes the previous and total scores into the settings without saving; the Save below
        ' persists them together with the date.
        GetandStoresPreviousScoreANDTotalScore()
        My.Settings.DateLastPlayed_SSP = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_SSP

        My.Settings.Save()

        Submit_highscore()
        ' ShowDialog blocks until the dialog closes, and then the caller's tick carries on; while
        ' the movement timer stays off, the guard at the top makes any later Gameover call in that
        ' tick return at once.
        SnakeX_Single_Player_Dialog.ShowDialog()
    End Sub
    ''' <summary>
    ''' Order matters: the interval is set from the score, the body shifts and the head steps, and
    ''' only then are the walls, fruit and body tested against the new head position.
    ''' </summary>
    Public Sub P1movement_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1movement.Tick
        SnakeSpeed()
        SnakeBodyLocation()
        wallintersects()
        SnakeGrowth()
        ontimerscheck()
        ontimerScore()
        SnakeBodyCollisionOnItself()
        Gethighscore()

    End Sub
    Public Sub SnakeSpeed()
        ' Paired with SpeedInterval by index: the first threshold the score is below picks the
        ' interval in milliseconds. For example, a score of 250 is not below 199 but is below 399,
        ' so the interval becomes 85.
        Dim ScoreToGameSpeed() As Integer = {199, 399, 999, 1299, 1299, 2199, 2799, 3499, 3999, 4499, 4899, 5000}
        Dim SpeedInterval() As Integer = {90, 85, 80, 70, 55, 45, 40, 35, 30, 25, 15, 10}
        Dim MoveIntervalIndex As Integer = 0

        While MoveIntervalIndex <= 11
            If currentscore < ScoreToGameSpeed(MoveIntervalIndex) Then
                P1movement.Interval = SpeedInterval(MoveIntervalIndex)
                Exit While
            End If
            ' Above 5000 no threshold matches, so this line sets 7 ms on each pass until the loop
            ' runs out.
            If currentscore > 5000 Then
                P1movement.Interval = 7
            End If
            MoveIntervalIndex = MoveIntervalIndex + 1
        End While
    End Sub
    ''' <summary>
    ''' Shifts each segment onto the spot of the one ahead of it, working from the tail end. The
    ''' head moves last, so segment 1 takes the head's old position and not its new one.
    ''' </summary>
    Public Sub SnakeBodyLocation()
        Dim i As Integer = 49
        BodyArray(51).Location = BodyArray(50).Location
        ' Each pass copies i into i+1 and i-1 into i; the next pass rewrites i with the same old
        ' value, so segment k ends on segment k-1's old spot. Hidden segments move too, so they
        ' are already in place when they are made visible.
        While i >= 1
            BodyArray(i + 1).Location = BodyArray(i).Location
            BodyArray(i).Location = BodyArray(i - 1).Location
            i = i - 1
        End While
        ' The head moves by the speed set from the keys, which is 10 pixels per tick.
        BodyArray(0).Location = New Point(BodyArray(0).Location.X + Speed_X, BodyArray(0).Location.Y + Speed_y)
    End Sub
    Public Sub wallintersects()
        ' Only the head is tested; Or evaluates all four bounds checks before deciding.
        If imgsnake.Bounds.IntersectsWith(bottomwall.Bounds) Or _
    imgsnake.Bounds.IntersectsWith(topwall.Bounds) Or _
    imgsnake.Bounds.IntersectsWith(leftwall.Bounds) Or _
    imgsnake.Bounds.IntersectsWith(rightwall.Bounds) Then
            Gameover()
        End If
    End Sub
    Public Sub SnakeGrowth()
        ' Segment k becomes visible once the score passes 99 times k. For example, a score of 250
        ' passes 99 and 198, which shows segments 1 and 2; segment 51 needs more than 5049. This
        ' method only shows segments and never hides them.
        Dim Scorecounter As Integer = 99
        Dim arraycounter As Integer = 1

        While arraycounter <= 51
            If currentscore > Scorecounter Then
                BodyArray(arraycounter).Visible = True
            End If
            Scorecounter = Scorecounter + 99
            arraycounter = arraycounter + 1
        End While

    End Sub
    Public Sub SnakeBodyCollisionOnItself()
        ' Starts at 2, so segment 1 is skipped; it sits on the head's previous position, one step
        ' behind the head.
        Dim index As Integer = 2
        While index <= 51
            ' Hidden segments still follow the path, so only visible ones count as a hit.
            If imgsnake.Bounds.IntersectsWith(BodyArray(index).Bounds) And BodyArray(index).Visible Then
                Gameover()
                ' The first collision ends the game, so the game-over dialog opens once.
                Exit While
            End If
            index = index + 1
        End While
    End Sub


    ''' <summary>
    ''' Only updates the shown high score while the game runs; the stored value changes only in
    ''' Submit_highscore at game over.
    ''' </summary>
    Public Sub Gethighscore()
        If currentscore > My.Settings.Highscore_SSP Then
            highscore = currentscore
            numhighscore.Text = highscore
        End If
    End Sub
    Public Sub Submit_highscore()

        ' Compares against the stored high score rather than the highscore field, which
        ' Gethighscore may already have raised during play.
        If currentscore > My.Settings.Highscore_SSP And GameoverBoolean = True Then
            My.Settings.Highscore_SSP = currentscore
            SnakeX_Single_Player_NewHighscore_Dialog.lblHighscore.Text = My.Settings.Highscore_SSP
            ' The name box is filled with the Windows user name before the dialog opens.
            My.Settings.Name_SSP = SystemInformation.UserName
            SnakeX_Single_Player_NewHighscore_Dialog.txtboxName.Text = My.Settings.Name_SSP
            My.Settings.Save()
            SnakeX_Single_Player_NewHighscore_Dialog.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Identifies the touched box by comparing its location with each named item in turn; if two
    ''' items share a spot, the first one in this chain wins. Invisible items are ignored.
    ''' </summary>
    Public Sub CheckFruits(ByVal Fruit As PictureBox)
        If imgsnake.Bounds.IntersectsWith(Fruit.Bounds) And Fruit.Visible Then
            If Fruit.Location = Apple.Location Then
                AppleMove()
                ' Sounds are played through the two-player form's methods.
                SnakeX_Two_Player_Battle.Applesound()
            ElseIf Fruit.Location = Banana.Location Then
                BananaMove()
                SnakeX_Two_Player_Battle.BananaSound()
            ElseIf Fruit.Location = Orange.Location Then
                OrangeMove()
                SnakeX_Two_Player_Battle.OrangeSound()
            ElseIf Fruit.Location = Watermelon.Location Then
                WatermelonMove()
                SnakeX_Two_Player_Battle.Watermelonsound()
            ElseIf Fruit.Location = Redgrapes.Location Then
                RedgrapesMove()
                SnakeX_Two_Player_Battle.RedgrapesSound()
            ElseIf Fruit.Location = Strawberries.Location Then
                StrawberriesMove()
                SnakeX_Two_Player_Battle.strawberriesSound()
            ElseIf Fruit.Location = Rock.Location Then
                ' Touching the rock adds no points and ends the game.
                Gameover()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each item is checked once per tick against the head's new position, in this fixed order.
    ''' </summary>
    Public Sub ontimerscheck()
        CheckFruits(Apple)
        CheckFruits(Orange)
        CheckFruits(Banana)
        CheckFruits(Watermelon)
        CheckFruits(Redgrapes)
        CheckFruits(Strawberries)
        CheckFruits(Rock)

    End Sub
    ''' <summary>
    ''' Chooses which items are visible from score bands of about 500 points. The rock appears from
    ''' 2501 to 2999 and from 3501 to 3999, and every item is shown above 4501. Scores that fall in
    ''' no band, such as 2000 to 2500, keep the visibility set by the last matching band.
    ''' </summary>
    Public Sub ScoreAddDifferentFruits(ByVal Fruit1 As PictureBox)

        If currentscore >= 0 And currentscore < 500 Then
            Apple.Visible = True
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False
        End If
        If currentscore >= 501 And currentscore < 1000 Then
            Apple.Visible = False
            Banana.Visible = True
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False
        End If
        If currentscore >= 1001 And currentscore < 1500 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = True
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False
        End If
        If currentscore >= 1501 And currentscore < 2000 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = True
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False
        End If
        If currentscore >= 2501 And currentscore < 3000 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = True
            Strawberries.Visible = False
            Rock.Visible = True
        End If
        If currentscore >= 3001 And currentscore < 3500 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = True
            Rock.Visible = False
        End If
        If currentscore >= 3501 And currentscore < 4000 Then
            Apple.Visible = True
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = True
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = True
        End If
        If currentscore >= 4001 And currentscore < 4500 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = True
            Watermelon.Visible = False
            Redgrapes.Visible = True
            Strawberries.Visible = False
            Rock.Visible = False
        End If
        If currentscore > 4501 Then
            Apple.Visible = True
            Banana.Visible = True
            Orange.Visible = True
            Watermelon.Visible = True
            Redgrapes.Visible = True
            Strawberries.Visible = True
            Rock.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' The visibility this produces depends only on currentscore, so each of these calls sets the
    ''' same result.
    ''' </summary>
    Public Sub ontimerScore()
        ScoreAddDifferentFruits(Apple)
        ScoreAddDifferentFruits(Orange)
        ScoreAddDifferentFruits(Banana)
        ScoreAddDifferentFruits(Watermelon)
        ScoreAddDifferentFruits(Redgrapes)
        ScoreAddDifferentFruits(Strawberries)
        ScoreAddDifferentFruits(Rock)
    End Sub

    Public Sub AppleMove()
        Dim X, Y As Integer
        ' Rnd returns a value from 0 up to but not including 1, and the assignment to Integer
        ' rounds it, so X falls in 35 to 516 and Y in 51 to 459.
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Apple.Location = New Point(X, Y)
        ' Each item adds the same points to both scores: 100 here, and 150, 200, 250, 300 and 350
        ' for the orange, banana, watermelon, red grapes and strawberries.
        totalscore = totalscore + 100
        numtotscore.Text = totalscore
        currentscore = currentscore + 100
        numcurscore.Text = currentscore
    End Sub
    Public Sub OrangeMove()
        Dim X, Y As Integer
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Orange.Visible = True
        Orange.Location = New Point(X, Y)
        totalscore = totalscore + 150
        numtotscore.Text = totalscore
        currentscore = currentscore + 150
        numcurscore.Text = currentscore
    End Sub
    Public Sub BananaMove()
        Dim X, Y As Integer
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Banana.Visible = True
        Banana.Location = New Point(X, Y)
        totalscore = totalscore + 200
        numtotscore.Text = totalscore
        currentscore = currentscore + 200
        numcurscore.Text = currentscore
    End Sub
    Public Sub WatermelonMove()
        Dim X, Y As Integer
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Watermelon.Visible = True
        Watermelon.Location = New Point(X, Y)
        totalscore = totalscore + 250
        numtotscore.Text = totalscore
        currentscore = currentscore + 250
        numcurscore.Text = currentscore
    End Sub
    Public Sub RedgrapesMove()
        Dim X, Y As Integer
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Redgrapes.Visible = True
        Redgrapes.Location = New Point(X, Y)
        totalscore = totalscore + 300
        numtotscore.Text = totalscore
        currentscore = currentscore + 300
        numcurscore.Text = currentscore
    End Sub
    Public Sub StrawberriesMove()
        Dim X, Y As Integer
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Strawberries.Visible = True
        Strawberries.Location = New Point(X, Y)
        totalscore = totalscore + 350
        numtotscore.Text = totalscore
        currentscore = currentscore + 350
        numcurscore.Text = currentscore
    End Sub
    ''' <summary>
    ''' Moves the rock within the same range as the fruit and adds no points.
    ''' </summary>
    Public Sub RockMove()
        Dim X, Y As Integer
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Rock.Visible = True
        Rock.Location = New Point(X, Y)
    End Sub

    Public Sub Basic_Score_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Basic_Score.Tick
        ' Points also build up with time, 3 per score tick, so the snake grows and speeds up even
        ' when it eats nothing.
        currentscore = currentscore + 3
        numcurscore.Text = currentscore

        totalscore = totalscore + 3
        numtotscore.Text = totalscore
        Gethighscore()

    End Sub
    Public Sub GetandStoresPreviousScoreANDTotalScore()
        ' previouscore takes the final score of the game that just ended.
        previouscore = currentscore
        My.Settings.PreviousScore_SSP = previouscore
        numprevscore.Text = My.Settings.PreviousScore_SSP
        My.Settings.TotalScore_SSP = totalscore
    End Sub
    ''' <summary>
    ''' Clears the current and total scores and the stored previous, total and high scores, and
    ''' saves the settings at once.
    ''' </summary>
    Public Sub ResetALLScoresbtn()
        currentscore = 0
        numcurscore.Text = currentscore
        totalscore = 0
        My.Settings.PreviousScore_SSP = 0
        numprevscore.Text = My.Settings.PreviousScore_SSP
        My.Settings.TotalScore_SSP = 0
        numtotscore.Text = My.Settings.TotalScore_SSP
        My.Settings.Highscore_SSP = 0
        numhighscore.Text = My.Settings.Highscore_SSP
        My.Settings.Save()
    End Sub
    Public Sub SnakeX_Single_Player_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GameoverBoolean = False
        ' BodyArraySub must run before MakeSnakeBodyInvisible, which reads the array.
        BodyArraySub()
        ' Double buffering reduces the flicker from the many boxes that move on each tick.
        Me.DoubleBuffered = True

        LocalNameInsertlbl.Text = SystemInformation.UserName
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_SSP


        RefreshLocalClock.Start()
        MakeSnakeBodyInvisible()
        HideFruitAndRock()
        HandleScoresUponFormLoad()
        ' This seeds Rnd first, so every later fruit move draws from the seeded sequence.
        RandomiseFoodLocationsuponload()
    End Sub
    Public Sub MakeSnakeBodyInvisible()
        Dim X As Integer = 0
        ' X counts positions alongside the loop, and index 0, the head, stays visible while every
        ' other segment starts hidden.
        For Each Snakepartpictureboxes As PictureBox In BodyArray
            If Not X = 0 Then
                BodyArray(X).Visible = False
            End If
            X = X + 1
        Next
    End Sub
    Public Sub RandomiseFoodLocationsuponload()

        Dim X, Y As Integer ' Randomising foodareas upon form load
        ' Randomize seeds Rnd from the system timer, so fruit positions differ between runs.
        Randomize()
        X = (Rnd() * 481) + 35
        Y = (Rnd() * 408) + 51
        Apple.Location = New Point(X, Y)

        Dim A, B As Integer
        A = (Rnd() * 481) + 35
        B = (Rnd() * 408) + 51
        Orange.Location = New Point(A, B)

        Dim C, D As Integer
        C = (Rnd() * 481) + 35
        D = (Rnd() * 408) + 51
        Banana.Location = New Point(C, D)

        Dim E, F As Integer
        E = (Rnd() * 481) + 35
        F = (Rnd() * 408) + 51
        Watermelon.Location = New Point(E, F)


        Dim G, H As Integer
        G = (Rnd() * 481) + 35
        H = (Rnd() * 408) + 51
        Redgrapes.Location = New Point(G, H)

        Dim I, J As Integer
        I = (Rnd() * 481) + 35
        J = (Rnd() * 408) + 51
        Strawberries.Location = New Point(I, J)

        Dim K, L As Integer
        K = (Rnd() * 481) + 35
        L = (Rnd() * 408) + 51
        Rock.Location = New Point(K, L)

    End Sub
    ''' <summary>
    ''' Matches the first score band: at a score of 0, only the apple is visible.
    ''' </summary>
    Public Sub HideFruitAndRock()
        Apple.Visible = True
        Banana.Visible = False
        Orange.Visible = False
        Watermelon.Visible = False
        Redgrapes.Visible = False
        Strawberries.Visible = False
        Rock.Visible = False
    End Sub

    Public Sub RefreshLocalClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshLocalClock.Tick
        ' The interval becomes 1 ms after the first tick; the text in Datelbl is saved as the
        ' last-played date at game over.
        RefreshLocalClock.Interval = 1
        Timelbl.Text = My.Computer.Clock.LocalTime.ToLongTimeString
        Datelbl.Text = My.Computer.Clock.LocalTime.ToLongDateString
    End Sub

    Public Sub HandleScoresUponFormLoad()
        ' The current score always starts at 0, while the high, previous and total scores come
        ' from the settings.
        currentscore = 0
        numcurscore.Text = currentscore

        highscore = My.Settings.Highscore_SSP
        numhighscore.Text = highscore

        previouscore = My.Settings.PreviousScore_SSP
        numprevscore.Text = previouscore

        totalscore = My.Settings.TotalScore_SSP
        numtotscore.Text = totalscore

    End Sub

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub MinimiseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimiseBtn.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
