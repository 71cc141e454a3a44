Public Class SpaceInvadeX
    Public score As Integer = 0 'set score =0 at start of game

    ''' <summary>
    ''' Shared by the ship and the bullets: every bullet that resets or hits something goes back to
    ''' SpaceshipLocation, so shots start from the ship's top-left corner.
    ''' </summary>
    Public SpaceshipLocation As Point 'To avoid having to change coordinates for X position of spaceship

    'directions for various aliens that move left or right based on odds calculation method
    Public Alien1Dir As String = "Go2Right"

    Public Alien2Dir As String = "Go2Right"
    Public Alien3Dir As String = "Go2Right"
    Public Alien4Dir As String = "Go2Right"
    Public Alien5Dir As String = "Go2Right"
    Public Alien6Dir As String = "Go2Right"
    Public Alien7Dir As String = "Go2Right"
    Public Alien8Dir As String = "Go2Right"
    Public Alien9Dir As String = "Go2Right"
    Public Alien10Dir As String = "Go2Right"
    Public Alien11Dir As String = "Go2Right"
    Public Alien12Dir As String = "Go2Right"
    Public Alien13Dir As String = "Go2Right"
    Public Alien14Dir As String = "Go2Right"
    Public Alien15Dir As String = "Go2Right"
    Public Alien16Dir As String = "Go2Right"
    Public Alien17Dir As String = "Go2Right"
    Public Alien18Dir As String = "Go2Right"
    Public Alien19Dir As String = "Go2Right"
    Public Alien20Dir As String = "Go2Right"
    Public Alien21Dir As String = "Go2Right"
    Public Alien22Dir As String = "Go2Right"
    Public Alien23Dir As String = "Go2Right"
    Public Alien24Dir As String = "Go2Right"
    Public Alien25Dir As String = "Go2Right"
    Public Alien26Dir As String = "Go2Right"
    Public Alien27Dir As String = "Go2Right"
    Public Alien28Dir As String = "Go2Right"

    'speeds for aliens individually in seperate var
    Public alien1speed As Integer = 7
    Public alien2speed As Integer = 7
    Public alien3speed As Integer = 7
    Public alien4speed As Integer = 7
    Public alien5speed As Integer = 7
    Public alien6speed As Integer = 7
    Public alien7speed As Integer = 7
    Public alien8speed As Integer = 7
    Public alien9speed As Integer = 7
    Public alien10speed As Integer = 7
    Public alien11speed As Integer = 7
    Public alien12speed As Integer = 7
    Public alien13speed As Integer = 7
    Public alien14speed As Integer = 7
    Public alien15speed As Integer = 7
    Public alien16speed As Integer = 7
    Public alien17speed As Integer = 7
    Public alien18speed As Integer = 7
    Public alien19speed As Integer = 7
    Public alien20speed As Integer = 7
    Public alien21speed As Integer = 7
    Public alien22speed As Integer = 7
    Public alien23speed As Integer = 7
    Public alien24speed As Integer = 7
    Public alien25speed As Integer = 7
    Public alien26speed As Integer = 7
    Public alien27speed As Integer = 7
    Public alien28speed As Integer = 7

    'variable to declare array of pictureboxes (aliens)
    Public AlienArray() As PictureBox

    ''' <summary>
    ''' Must run before Bullet_Collision_Detection or SetAllAliensToVisible; until then AlienArray
    ''' is Nothing and their For Each would throw.
    ''' </summary>
    Public Sub AlienArraysub()
        'Put aliens in the array and assign to array variable

        AlienArray = New PictureBox() {Alien1, Alien2, Alien3, Alien4, Alien5, Alien6, Alien7,
                                       Alien8, Alien9, Alien10, Alien11, Alien12, Alien13, Alien14,
                                       Alien15, Alien16, Alien17, Alien18, Alien19, Alien20,
                                       Alien21, Alien22, Alien23, Alien24, Alien25, Alien26,
                                       Alien27, Alien28}



    End Sub

    'declare array variable to contain the various direction of all aliens
    Public AlienDirArray(28) As String

    ''' <summary>
    ''' Copies the strings as they are at call time. Later turns made by the movement subs change
    ''' the AlienNDir fields, not these slots.
    ''' </summary>
    Public Sub AlienDirArraysub()
        'assign all the various secondary directiurn to string array

        AlienDirArray(0) = Alien1Dir
        AlienDirArray(1) = Alien2Dir
        AlienDirArray(2) = Alien3Dir
        AlienDirArray(3) = Alien4Dir
        AlienDirArray(4) = Alien5Dir
        AlienDirArray(5) = Alien6Dir
        AlienDirArray(6) = Alien7Dir
        AlienDirArray(7) = Alien8Dir
        AlienDirArray(8) = Alien9Dir
        AlienDirArray(9) = Alien10Dir
        AlienDirArray(10) = Alien11Dir
        AlienDirArray(11) = Alien12Dir
        AlienDirArray(12) = Alien13Dir
        AlienDirArray(13) = Alien14Dir
        AlienDirArray(14) = Alien15Dir
        AlienDirArray(15) = Alien16Dir
        AlienDirArray(17) = Alien17Dir
        AlienDirArray(18) = Alien18Dir
        AlienDirArray(19) = Alien19Dir
        AlienDirArray(20) = Alien20Dir
        AlienDirArray(21) = Alien21Dir
        AlienDirArray(22) = Alien22Dir
        AlienDirArray(23) = Alien23Dir
        AlienDirArray(24) = Alien24Dir
        AlienDirArray(25) = Alien25Dir
        AlienDirArray(26) = Alien26Dir
        AlienDirArray(27) = Alien27Dir
        AlienDirArray(28) = Alien28Dir


    End Sub

    Private Sub SpaceInvadeX_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'key controls to move and also to commence bullet animation

        Select Case e.KeyCode

            Case Keys.Left 'move left, change SpaceshipLocation coordinates x-10
                SpaceshipLocation.X -= 10
                ShootTimer.Enabled = True 'enable shoot timer for spaceship.

            Case Keys.Right 'move right, change SpaceshipLocation coordinates x+10
                SpaceshipLocation.X += 10
                ShootTimer.Enabled = True 'enable shoot timer for spaceship.

            Case Keys.Up

            Case Keys.Down

            Case Keys.Escape

        End Select

    End Sub

    Public Sub ShootTimer_Tick(sender As Object, e As EventArgs) Handles ShootTimer.Tick
        'Controls Y coordinates of bullets from spaceship

        If Bullet1.Location.Y > 45 Then 'if location Y of bullet1 is greater than 45 (top wall)
            Bullet1.Show() 'show bullets 1 pictureboxes
            Bullet1.Location = New Point(Bullet1.Location.X, Bullet1.Location.Y - 15) 'change coordinates, to move upwards as bullet
        ElseIf Bullet1.Location.Y < 45 Then 'if location Y is less than 45 (top wall)
            Bullet1.Hide() 'hide bullet
            Bullet1.Location = SpaceshipLocation ' take back bullet coordinates to spaceship location
        End If

        ' Scores go up by 10 per kill, so bullet 2 unlocks after 8 kills (80). Bullet 3 unlocks
        ' after 16 kills (160) and bullet 4 after 22 kills (220). Until then a bullet stays where
        ' it is, because the ElseIf needs Y below 45.
        If Bullet2.Location.Y > 45 And score > 79 Then 'if location Y of bullet2 is greater than 45 (top wall) and score >79
            Bullet2.Show() 'show bullets 2 pictureboxes
            ' Each bullet rises at its own rate per tick: 15, 20, 25 and 30 pixels for bullets 1
            ' to 4.
            Bullet2.Location = New Point(Bullet2.Location.X, Bullet2.Location.Y - 20) 'change coordinates, to move upwards as bullet
        ElseIf Bullet2.Location.Y < 45 Then 'if location Y is less than 45 (top wall)
            Bullet2.Hide() 'hide bullet
            Bullet2.Location = SpaceshipLocation ' take back bullet coordinates to spaceship location
        End If

        If Bullet3.Location.Y > 45 And score > 159 Then 'if location Y of bullet3 is greater than 45 (top wall) and score >159
            Bullet3.Show() 'show bullets 3 pictureboxes
            Bullet3.Location = New Point(Bullet3.Location.X, Bullet3.Location.Y - 25) 'change coordinates, to move upwards as bullet
        ElseIf Bullet3.Location.Y < 45 Then 'if location Y is less than 45 (top wall)
            Bullet3.Hide() 'hide bullet
            Bullet3.Location = SpaceshipLocation 'take back bullet coordinates to spaceship location
        End If

        If Bullet4.Location.Y > 45 And score > 219 Then 'if location Y of bullet4 is greater than 45 (top wall) and score >219
            Bullet4.Show() 'show bullets 4 pictureboxes
            Bullet4.Location = New Point(Bullet4.Location.X, Bullet4.Location.Y - 30) 'change coordinates, to move upwards as bullet
        ElseIf Bullet4.Location.Y < 45 Then 'if location Y is less than 45 (top wall)
            Bullet4.Hide() 'hide bullet
            Bullet4.Location = SpaceshipLocation 'take back bullet coordinates to sspaceship location
        End If


    End Sub

    ''' <summary>
    ''' Order matters. Aliens move before collision so hits use the new positions. The ship is
    ''' placed from SpaceshipLocation before the wall check so the check sees where it is drawn. PlayerWin runs
    ''' last so a kill made this tick counts.
    ''' </summary>
    Public Sub AnimationTimer_Tick(sender As Object, e As EventArgs) Handles AnimationTimer.Tick
        'Actions (subs or functions doing the core game) for the game.

        ontimerAlienMoveOdds() 'Odd Aliens
        ontimerAlienMoveEvens() 'Even Aliens
        Bullet_Collision_Detection() 'Bulet collision with pictures
        ' SpaceshipLocation is the only record of the ship's position. Keys and wall pushes change SpaceshipLocation, and
        ' the ship follows it once per animation tick.
        Spaceship.Location = SpaceshipLocation 'display spaceship
        SpaceshipCollisionWithWalls() ' detect spaceship collision
        PlayerWin() 'fucntion to detect whether all picture boxes are cleared
    End Sub

    Public Sub SpaceshipCollisionWithWalls()
        'Detect and move spaceship on collision with walls

        If Spaceship.Bounds.IntersectsWith(Rightwall.Bounds) Then 'if spaceship intersects into rightwall
            SpaceshipLocation.X -= 50 'move Spaceship by 50 on -ve  X coordinate
        ElseIf Spaceship.Bounds.IntersectsWith(LeftWall.Bounds) Then 'if spaceship intersects into leftwall
            SpaceshipLocation.X += 50 ' move Spaceship by 50 on +ve  X coordinat
        End If
    End Sub

    ''' <summary>
    ''' Stops both timers first so no further moves, hits or bullets happen behind the lose dialog.
    ''' The date saved is the long date text shown in Datelbl.
    ''' </summary>
    Public Sub Gameover()
        'Stop any movement actions on game,save dates and show messgage dialogue by displaying in a different form.
        AnimationTimer.Stop()
        ShootTimer.Stop()
        My.Settings.DateLastPlayed_SpaceInvadeX = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_SpaceInvadeX
        My.Settings.Save()
        SpaceInvadeX_Lose_Dialog.Show()
    End Sub

    ''' <summary>
    ''' Checks Visible, not membership in Controls; a hit alien is both hidden and removed.
    ''' </summary>
    Public Sub PlayerWin()
        'Detect if all picture boxes are cleared from the board, if yes, show the win dialogue.
        'Here we check if all aliens are invisible, if so show win dialogue

        If Alien1.Visible = False And Alien2.Visible = False And Alien3.Visible = False And
           Alien4.Visible = False And Alien5.Visible = False And Alien6.Visible = False And
           Alien7.Visible = False And Alien8.Visible = False And Alien9.Visible = False And
           Alien10.Visible = False And
           Alien11.Visible = False And Alien12.Visible = False And Alien13.Visible = False And
           Alien14.Visible = False And Alien15.Visible = False And Alien16.Visible = False And
           Alien17.Visible = False And Alien18.Visible = False And Alien19.Visible = False And
           Alien20.Visible = False And Alien21.Visible = False And Alien22.Visible = False And
           Alien23.Visible = False And Alien24.Visible = False And Alien25.Visible = False And
           Alien26.Visible = False And Alien27.Visible = False And Alien28.Visible = False Then
            AnimationTimer.Stop()
            ShootTimer.Stop()
            My.Settings.DateLastPlayed_SpaceInvadeX = Datelbl.Text
            DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_SpaceInvadeX
            My.Settings.Save()
            SpaceInvadeX_Win_Dialog.Show()
        End If
    End Sub


    Public Sub Bullet_Collision_Detection()
        'Detect collision of bullets against aliens

        For Each obj As PictureBox In AlienArray 'for each object(picturebox) from the array
            ' The alien's rectangle is built from Location and Size each call because the aliens
            ' move every tick.
            Dim AlienRBound = New Rectangle(obj.Location, obj.Size)

            ' Visible is what marks a dead alien; PlayerWin counts on it being False for all 28.
            If obj.Visible = True Then 'if object is visible, only then attempt to detect  else other actions have already been taken for this object

                Dim B1RBound = New Rectangle(Bullet1.Location, Bullet1.Size)
                Dim B2RBound = New Rectangle(Bullet2.Location, Bullet2.Size)
                Dim B3RBound = New Rectangle(Bullet3.Location, Bullet3.Size)
                Dim B4RBound = New Rectangle(Bullet4.Location, Bullet4.Size)

                If B1RBound.IntersectsWith(AlienRBound) Then
                    ' Hiding the alien must come before Controls.Remove so PlayerWin sees it as
                    ' cleared. The loop walks AlienArray, not Me.Controls, so removing the control
                    ' here does not disturb the iteration.
                    obj.Visible = False 'set visibility of object to false
                    Bullet1.Visible = False 'set visibility of bullet to false
                    ' The bullet is hidden and sent back to the ship. ShootTimer shows it again on
                    ' its next tick, since its Y is now below the ship, above 45.
                    Bullet1.Location = SpaceshipLocation 'put back into spaceship position
                    AddScore() 'add score of 10
                    Me.Controls.Remove(obj)
                End If

                ' A later bullet counts only while the alien is still in play, so an alien scores once.
                If B2RBound.IntersectsWith(AlienRBound) And obj.Visible Then
                    obj.Visible = False 'set visibility of object to false
                    Bullet2.Visible = False 'set visibility of bullet to false
                    Bullet2.Location = SpaceshipLocation 'put back into spaceship position
                    AddScore() 'add score of 10
                    Me.Controls.Remove(obj)
                End If

                If B3RBound.IntersectsWith(AlienRBound) And obj.Visible Then
                    obj.Visible = False 'set visibility of object to false
                    Bullet3.Visible = False 'set visibility of bullet to false
                    Bullet3.Location = SpaceshipLocation 'put back into spaceship position
                    AddScore() 'add score of 10
                    Me.Controls.Remove(obj)
                End If

                If B4RBound.IntersectsWith(AlienRBound) And obj.Visible Then
                    obj.Visible = False 'set visibility of object to false
                    Bullet4.Visible = False 'set visibility of bullet to false
                    Bullet4.Location = SpaceshipLocation 'put back into spaceship position
                    AddScore() 'add score of 10
                    Me.Controls.Remove(obj)
                End If
            End If
        Next
    End Sub
    Public Sub AddScore()
        'Score adding function by 10, executed everytime any picture is cleared

        score += 10 'increase score
        ' The Integer score is converted to text for the label.
        numscore.Text = score 'display new score
    End Sub

    ''' <summary>
    ''' ByRef lets direction and speed changes write back into the alien's own AlienNDir and
    ''' alienNspeed fields. Without it every alien would restart at "Go2Right" and speed 7 on each
    ''' tick.
    ''' </summary>
    Public Sub AlienmovementsubOdds(ByRef AlienX As PictureBox, ByRef AlienDirection As String, ByRef AlienSpeed As Integer)
        'movement, sprite animation, stopping and warping for aliens with the number that leaves odd reminder when divided by 2 or odd number.


        'For odd aliens
        Select Case AlienDirection
            Case "Go2Right" 'if alien direction is towards right
                AlienX.Left += AlienSpeed 'move x coordinate by alienspeed variable
                AlienX.Image = My.Resources.RedAlienSprite1 'change image between frames of sprite

            Case "Go2Left" 'if alien direction is left
                AlienX.Left -= AlienSpeed 'move x coordinate by alienspeed variable
                AlienX.Image = My.Resources.RedAlienSprite2 'change image between frames of sprite

        End Select


        'stopping non collision left side
        If AlienX.Location.X < 20 Then 'if X coordinate is less than 20, towards left
            AlienDirection = "Go2Right" 'direction change to right
        End If

        'stopping non collision right side
        If AlienX.Location.X > 850 Then 'if X coordinate is greater than 850, towards right
            AlienDirection = "Go2Left" 'direction change to left
        End If

        'Wrap around left to right, collision correction and turning left to right
        If AlienX.Location.Y < 370 And (AlienX.Location.X < 20 Or AlienX.Location.X > 850) Then
            'if location Y is less than 370, and if location X is less than 20 or greater than 850, then execute below actions             
            AlienX.Location = New Point(AlienX.Location.X, AlienX.Location.Y + 26) 'change/move location Y by +26
            AlienSpeed += 3 'increase speed by +3
        End If

        'Detect if Aliens reach Spaceship, gameover
        If AlienX.Location.Y > 370 And AlienX.Visible Then 'if an alien still in play passes Y 370, then execute below actions
            AlienX.Location = New Point(AlienX.Location.X, AlienX.Location.Y + 26) 'change/move location Y by +26
            Gameover() 'call gameover() function
        End If
    End Sub

    Public Sub ontimerAlienMoveOdds()
        'Used to refer to aliens with odds in number into the alienmovementsub for the motions

        Me.AlienmovementsubOdds(Alien1, Alien1Dir, alien1speed)

        Me.AlienmovementsubOdds(Alien3, Alien3Dir, alien3speed)

        Me.AlienmovementsubOdds(Alien5, Alien5Dir, alien5speed)

        Me.AlienmovementsubOdds(Alien7, Alien7Dir, alien7speed)

        Me.AlienmovementsubOdds(Alien9, Alien9Dir, alien9speed)

        Me.AlienmovementsubOdds(Alien11, Alien11Dir, alien11speed)

        Me.AlienmovementsubOdds(Alien13, Alien13Dir, alien13speed)

        Me.AlienmovementsubOdds(Alien15, Alien15Dir, alien15speed)

        Me.AlienmovementsubOdds(Alien17, Alien17Dir, alien17speed)

        Me.AlienmovementsubOdds(Alien19, Alien19Dir, alien19speed)

        Me.AlienmovementsubOdds(Alien21, Alien21Dir, alien21speed)

        Me.AlienmovementsubOdds(Alien23, Alien23Dir, alien23speed)

        Me.AlienmovementsubOdds(Alien25, Alien25Dir, alien25speed)

        Me.AlienmovementsubOdds(Alien27, Alien27Dir, alien27speed)

    End Sub

    ''' <summary>
    ''' Same rules as the odd version: ByRef so the turn and speed-up persist per alien. Only the
    ''' sprite pair differs.
    ''' </summary>
    Public Sub AlienmovementsubEvens(ByRef AlienX As PictureBox, ByRef AlienDirection As String, ByRef AlienSpeed As Integer)
        'movement, sprite animationm, stopping and warping for aliens with numbers that on dividing by 2 leave no remainder or aliens with even numbers.


        'If Aliens with even numbers

        Select Case AlienDirection
            Case "Go2Right" 'if alien direction is towards right
                AlienX.Left += AlienSpeed 'move x coordinate by alienspeed variable
                AlienX.Image = My.Resources.OrangeAlienSprite1 'change image between frames of sprite

            Case "Go2Left" 'if alien direction is left
                AlienX.Left -= AlienSpeed 'move x coordinate by alienspeed variable
                AlienX.Image = My.Resources.OrangeAlienSprite2  'change image between frames of sprite

        End Select


        'stopping non collision left side
        If AlienX.Location.X < 20 Then 'if X coordinate is less than 20, towards left
            AlienDirection = "Go2Right" 'direction change to right
        End If

        'stopping non collision right side
        If AlienX.Location.X > 850 Then 'if X coordinate is greater than 850, towards right
            AlienDirection = "Go2Left" 'direction change to left
        End If

        'Wrap around left to right, collision correction and turning left to right
        If AlienX.Location.Y < 370 And AlienX.Location.X < 20 Or AlienX.Location.Y < 370 And AlienX.Location.X > 850 Then
            'if location Y is less than 370, and if location X is less than 20 or greater than 850, then execute below action
            AlienX.Location = New Point(AlienX.Location.X, AlienX.Location.Y + 26) 'change/move location Y by +26
            AlienSpeed += 3 'increase speed by +3
        End If

        'Detect if Aliens reach Spaceship, gameover
        If AlienX.Location.Y > 370 And AlienX.Visible Then 'if an alien still in play passes Y 370, then execute below actions
            AlienX.Location = New Point(AlienX.Location.X, AlienX.Location.Y + 26) 'change/move location Y by +26
            Gameover() 'call gameover() function
        End If

    End Sub

    Public Sub ontimerAlienMoveEvens()
        'Used to refer to aliens with even numbers into the alienmovementsub for the activities
        Me.AlienmovementsubEvens(Alien2, Alien2Dir, alien2speed)

        Me.AlienmovementsubEvens(Alien4, Alien4Dir, alien4speed)

        Me.AlienmovementsubEvens(Alien6, Alien6Dir, alien6speed)

        Me.AlienmovementsubEvens(Alien8, Alien8Dir, alien8speed)

        Me.AlienmovementsubEvens(Alien10, Alien10Dir, alien10speed)

        Me.AlienmovementsubEvens(Alien12, Alien12Dir, alien12speed)

        Me.AlienmovementsubEvens(Alien14, Alien14Dir, alien14speed)

        Me.AlienmovementsubEvens(Alien16, Alien16Dir, alien16speed)

        Me.AlienmovementsubEvens(Alien18, Alien18Dir, alien18speed)

        Me.AlienmovementsubEvens(Alien20, Alien20Dir, alien20speed)

        Me.AlienmovementsubEvens(Alien22, Alien22Dir, alien22speed)

        Me.AlienmovementsubEvens(Alien24, Alien24Dir, alien24speed)

        Me.AlienmovementsubEvens(Alien26, Alien26Dir, alien26speed)

        Me.AlienmovementsubEvens(Alien28, Alien28Dir, alien28speed)

    End Sub

    Public Sub SetAllAliensToVisible()
        'set visibility of all aliens to true
        Dim Alien As PictureBox
        For Each Alien In AlienArray
            Alien.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Fills the clock labels at once so they do not show their design-time text before the first
    ''' clock tick.
    ''' </summary>
    Private Sub SpaceInvadeX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RefreshLocalClock.Interval = 1 'interval from clock timer to reduce computation time
        'Read local time from computer and change text of label 
        Timelbl.Text = My.Computer.Clock.LocalTime.ToLongTimeString()
        'Read local date from computer and change text of label 
        Datelbl.Text = My.Computer.Clock.LocalTime.ToLongDateString()
        LocalNameInsertlbl.Text = SystemInformation.UserName
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_SpaceInvadeX
        ' The aliens go into AlienArray before the first collision check, and the ship's position
        ' starts where the designer put the ship.
        AlienArraysub()
        SpaceshipLocation = Spaceship.Location
        AnimationTimer.Start()
        RefreshLocalClock.Start()
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        'close form

        Me.Close() ' Close form
    End Sub

    Private Sub MinimiseBtn_Click(sender As Object, e As EventArgs) Handles MinimiseBtn.Click
        Me.WindowState = FormWindowState.Minimized ' minimise form to taskbar
    End Sub

    ''' <summary>
    ''' Date and time are re-read on every tick, so Datelbl holds the current day when a game ends.
    ''' </summary>
    Private Sub RefreshLocalClock_Tick(sender As Object, e As EventArgs) Handles RefreshLocalClock.Tick
        RefreshLocalClock.Interval = 1 'interval from clock timer to reduce computation time
        'Read local time from computer and change text of label 
        Timelbl.Text = My.Computer.Clock.LocalTime.ToLongTimeString()
        'Read local date from computer and change text of label 
        Datelbl.Text = My.Computer.Clock.LocalTime.ToLongDateString()
    End Sub
End Class
