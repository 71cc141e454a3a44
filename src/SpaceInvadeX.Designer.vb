<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpaceInvadeX
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpaceInvadeX))
        Me.AnimationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numscore = New System.Windows.Forms.Label()
        Me.Alien1 = New System.Windows.Forms.PictureBox()
        Me.BottomWall = New System.Windows.Forms.PictureBox()
        Me.Alien2 = New System.Windows.Forms.PictureBox()
        Me.Bullet3 = New System.Windows.Forms.PictureBox()
        Me.Bullet4 = New System.Windows.Forms.PictureBox()
        Me.Bullet2 = New System.Windows.Forms.PictureBox()
        Me.TopWall = New System.Windows.Forms.PictureBox()
        Me.LeftWall = New System.Windows.Forms.PictureBox()
        Me.Bullet1 = New System.Windows.Forms.PictureBox()
        Me.Rightwall = New System.Windows.Forms.PictureBox()
        Me.Spaceship = New System.Windows.Forms.PictureBox()
        Me.Alien3 = New System.Windows.Forms.PictureBox()
        Me.Alien5 = New System.Windows.Forms.PictureBox()
        Me.Alien7 = New System.Windows.Forms.PictureBox()
        Me.Alien9 = New System.Windows.Forms.PictureBox()
        Me.Alien18 = New System.Windows.Forms.PictureBox()
        Me.Alien22 = New System.Windows.Forms.PictureBox()
        Me.Alien4 = New System.Windows.Forms.PictureBox()
        Me.Alien6 = New System.Windows.Forms.PictureBox()
        Me.Alien10 = New System.Windows.Forms.PictureBox()
        Me.Alien8 = New System.Windows.Forms.PictureBox()
        Me.Alien17 = New System.Windows.Forms.PictureBox()
        Me.Alien19 = New System.Windows.Forms.PictureBox()
        Me.Alien23 = New System.Windows.Forms.PictureBox()
        Me.Alien21 = New System.Windows.Forms.PictureBox()
        Me.Alien20 = New System.Windows.Forms.PictureBox()
        Me.Alien28 = New System.Windows.Forms.PictureBox()
        Me.Alien14 = New System.Windows.Forms.PictureBox()
        Me.Alien12 = New System.Windows.Forms.PictureBox()
        Me.Alien11 = New System.Windows.Forms.PictureBox()
        Me.Alien13 = New System.Windows.Forms.PictureBox()
        Me.playarea = New System.Windows.Forms.PictureBox()
        Me.Alien25 = New System.Windows.Forms.PictureBox()
        Me.Alien26 = New System.Windows.Forms.PictureBox()
        Me.Alien24 = New System.Windows.Forms.PictureBox()
        Me.Alien27 = New System.Windows.Forms.PictureBox()
        Me.Alien15 = New System.Windows.Forms.PictureBox()
        Me.Alien16 = New System.Windows.Forms.PictureBox()
        Me.ShootTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CloseBtn = New System.Windows.Forms.PictureBox()
        Me.MinimiseBtn = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateLastPlayedlbl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Datelbl = New System.Windows.Forms.Label()
        Me.Timelbl = New System.Windows.Forms.Label()
        Me.UserNamelbl = New System.Windows.Forms.Label()
        Me.LocalNameInsertlbl = New System.Windows.Forms.Label()
        Me.RefreshLocalClock = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.Alien1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomWall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bullet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bullet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bullet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopWall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftWall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bullet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rightwall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spaceship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alien16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AnimationTimer
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(913, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Score:"
        '
        'numscore
        '
        Me.numscore.AutoSize = True
        Me.numscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numscore.Location = New System.Drawing.Point(974, 119)
        Me.numscore.Name = "numscore"
        Me.numscore.Size = New System.Drawing.Size(18, 20)
        Me.numscore.TabIndex = 19
        Me.numscore.Text = "0"
        '
        'Alien1
        '
        Me.Alien1.BackColor = System.Drawing.Color.Black
        Me.Alien1.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien1.Location = New System.Drawing.Point(24, 75)
        Me.Alien1.Name = "Alien1"
        Me.Alien1.Size = New System.Drawing.Size(20, 20)
        Me.Alien1.TabIndex = 27
        Me.Alien1.TabStop = False
        '
        'BottomWall
        '
        Me.BottomWall.BackColor = System.Drawing.Color.Maroon
        Me.BottomWall.Location = New System.Drawing.Point(1, 492)
        Me.BottomWall.Name = "BottomWall"
        Me.BottomWall.Size = New System.Drawing.Size(880, 11)
        Me.BottomWall.TabIndex = 22
        Me.BottomWall.TabStop = False
        '
        'Alien2
        '
        Me.Alien2.BackColor = System.Drawing.Color.Black
        Me.Alien2.Image = CType(resources.GetObject("Alien2.Image"), System.Drawing.Image)
        Me.Alien2.Location = New System.Drawing.Point(54, 75)
        Me.Alien2.Name = "Alien2"
        Me.Alien2.Size = New System.Drawing.Size(20, 20)
        Me.Alien2.TabIndex = 20
        Me.Alien2.TabStop = False
        '
        'Bullet3
        '
        Me.Bullet3.BackColor = System.Drawing.Color.Yellow
        Me.Bullet3.Location = New System.Drawing.Point(486, 397)
        Me.Bullet3.Name = "Bullet3"
        Me.Bullet3.Size = New System.Drawing.Size(10, 21)
        Me.Bullet3.TabIndex = 17
        Me.Bullet3.TabStop = False
        '
        'Bullet4
        '
        Me.Bullet4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bullet4.Location = New System.Drawing.Point(444, 397)
        Me.Bullet4.Name = "Bullet4"
        Me.Bullet4.Size = New System.Drawing.Size(10, 21)
        Me.Bullet4.TabIndex = 16
        Me.Bullet4.TabStop = False
        '
        'Bullet2
        '
        Me.Bullet2.BackColor = System.Drawing.Color.Red
        Me.Bullet2.Location = New System.Drawing.Point(470, 397)
        Me.Bullet2.Name = "Bullet2"
        Me.Bullet2.Size = New System.Drawing.Size(10, 21)
        Me.Bullet2.TabIndex = 15
        Me.Bullet2.TabStop = False
        '
        'TopWall
        '
        Me.TopWall.BackColor = System.Drawing.Color.Maroon
        Me.TopWall.Location = New System.Drawing.Point(1, 46)
        Me.TopWall.Name = "TopWall"
        Me.TopWall.Size = New System.Drawing.Size(880, 11)
        Me.TopWall.TabIndex = 14
        Me.TopWall.TabStop = False
        '
        'LeftWall
        '
        Me.LeftWall.BackColor = System.Drawing.Color.Maroon
        Me.LeftWall.Location = New System.Drawing.Point(0, 46)
        Me.LeftWall.Name = "LeftWall"
        Me.LeftWall.Size = New System.Drawing.Size(10, 457)
        Me.LeftWall.TabIndex = 13
        Me.LeftWall.TabStop = False
        '
        'Bullet1
        '
        Me.Bullet1.BackColor = System.Drawing.Color.Blue
        Me.Bullet1.Location = New System.Drawing.Point(457, 397)
        Me.Bullet1.Name = "Bullet1"
        Me.Bullet1.Size = New System.Drawing.Size(10, 21)
        Me.Bullet1.TabIndex = 12
        Me.Bullet1.TabStop = False
        '
        'Rightwall
        '
        Me.Rightwall.BackColor = System.Drawing.Color.Maroon
        Me.Rightwall.Location = New System.Drawing.Point(871, 46)
        Me.Rightwall.Name = "Rightwall"
        Me.Rightwall.Size = New System.Drawing.Size(10, 457)
        Me.Rightwall.TabIndex = 11
        Me.Rightwall.TabStop = False
        '
        'Spaceship
        '
        Me.Spaceship.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Spaceship.Location = New System.Drawing.Point(447, 414)
        Me.Spaceship.Name = "Spaceship"
        Me.Spaceship.Size = New System.Drawing.Size(36, 21)
        Me.Spaceship.TabIndex = 9
        Me.Spaceship.TabStop = False
        '
        'Alien3
        '
        Me.Alien3.BackColor = System.Drawing.Color.Black
        Me.Alien3.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien3.Location = New System.Drawing.Point(81, 75)
        Me.Alien3.Name = "Alien3"
        Me.Alien3.Size = New System.Drawing.Size(20, 20)
        Me.Alien3.TabIndex = 28
        Me.Alien3.TabStop = False
        '
        'Alien5
        '
        Me.Alien5.BackColor = System.Drawing.Color.Black
        Me.Alien5.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien5.Location = New System.Drawing.Point(142, 75)
        Me.Alien5.Name = "Alien5"
        Me.Alien5.Size = New System.Drawing.Size(20, 20)
        Me.Alien5.TabIndex = 29
        Me.Alien5.TabStop = False
        '
        'Alien7
        '
        Me.Alien7.BackColor = System.Drawing.Color.Black
        Me.Alien7.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien7.Location = New System.Drawing.Point(206, 75)
        Me.Alien7.Name = "Alien7"
        Me.Alien7.Size = New System.Drawing.Size(20, 20)
        Me.Alien7.TabIndex = 30
        Me.Alien7.TabStop = False
        '
        'Alien9
        '
        Me.Alien9.BackColor = System.Drawing.Color.Black
        Me.Alien9.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien9.Location = New System.Drawing.Point(266, 75)
        Me.Alien9.Name = "Alien9"
        Me.Alien9.Size = New System.Drawing.Size(20, 20)
        Me.Alien9.TabIndex = 31
        Me.Alien9.TabStop = False
        '
        'Alien18
        '
        Me.Alien18.BackColor = System.Drawing.Color.Black
        Me.Alien18.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien18.Location = New System.Drawing.Point(537, 75)
        Me.Alien18.Name = "Alien18"
        Me.Alien18.Size = New System.Drawing.Size(20, 20)
        Me.Alien18.TabIndex = 34
        Me.Alien18.TabStop = False
        '
        'Alien22
        '
        Me.Alien22.BackColor = System.Drawing.Color.Black
        Me.Alien22.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien22.Location = New System.Drawing.Point(657, 75)
        Me.Alien22.Name = "Alien22"
        Me.Alien22.Size = New System.Drawing.Size(20, 20)
        Me.Alien22.TabIndex = 36
        Me.Alien22.TabStop = False
        '
        'Alien4
        '
        Me.Alien4.BackColor = System.Drawing.Color.Black
        Me.Alien4.Image = CType(resources.GetObject("Alien4.Image"), System.Drawing.Image)
        Me.Alien4.Location = New System.Drawing.Point(109, 75)
        Me.Alien4.Name = "Alien4"
        Me.Alien4.Size = New System.Drawing.Size(20, 20)
        Me.Alien4.TabIndex = 46
        Me.Alien4.TabStop = False
        '
        'Alien6
        '
        Me.Alien6.BackColor = System.Drawing.Color.Black
        Me.Alien6.Image = CType(resources.GetObject("Alien6.Image"), System.Drawing.Image)
        Me.Alien6.Location = New System.Drawing.Point(176, 75)
        Me.Alien6.Name = "Alien6"
        Me.Alien6.Size = New System.Drawing.Size(20, 20)
        Me.Alien6.TabIndex = 47
        Me.Alien6.TabStop = False
        '
        'Alien10
        '
        Me.Alien10.BackColor = System.Drawing.Color.Black
        Me.Alien10.Image = CType(resources.GetObject("Alien10.Image"), System.Drawing.Image)
        Me.Alien10.Location = New System.Drawing.Point(296, 75)
        Me.Alien10.Name = "Alien10"
        Me.Alien10.Size = New System.Drawing.Size(20, 20)
        Me.Alien10.TabIndex = 48
        Me.Alien10.TabStop = False
        '
        'Alien8
        '
        Me.Alien8.BackColor = System.Drawing.Color.Black
        Me.Alien8.Image = CType(resources.GetObject("Alien8.Image"), System.Drawing.Image)
        Me.Alien8.Location = New System.Drawing.Point(236, 75)
        Me.Alien8.Name = "Alien8"
        Me.Alien8.Size = New System.Drawing.Size(20, 20)
        Me.Alien8.TabIndex = 49
        Me.Alien8.TabStop = False
        '
        'Alien17
        '
        Me.Alien17.BackColor = System.Drawing.Color.Black
        Me.Alien17.Image = CType(resources.GetObject("Alien17.Image"), System.Drawing.Image)
        Me.Alien17.Location = New System.Drawing.Point(507, 75)
        Me.Alien17.Name = "Alien17"
        Me.Alien17.Size = New System.Drawing.Size(20, 20)
        Me.Alien17.TabIndex = 51
        Me.Alien17.TabStop = False
        '
        'Alien19
        '
        Me.Alien19.BackColor = System.Drawing.Color.Black
        Me.Alien19.Image = CType(resources.GetObject("Alien19.Image"), System.Drawing.Image)
        Me.Alien19.Location = New System.Drawing.Point(567, 75)
        Me.Alien19.Name = "Alien19"
        Me.Alien19.Size = New System.Drawing.Size(20, 20)
        Me.Alien19.TabIndex = 52
        Me.Alien19.TabStop = False
        '
        'Alien23
        '
        Me.Alien23.BackColor = System.Drawing.Color.Black
        Me.Alien23.Image = CType(resources.GetObject("Alien23.Image"), System.Drawing.Image)
        Me.Alien23.Location = New System.Drawing.Point(687, 75)
        Me.Alien23.Name = "Alien23"
        Me.Alien23.Size = New System.Drawing.Size(20, 20)
        Me.Alien23.TabIndex = 53
        Me.Alien23.TabStop = False
        '
        'Alien21
        '
        Me.Alien21.BackColor = System.Drawing.Color.Black
        Me.Alien21.Image = CType(resources.GetObject("Alien21.Image"), System.Drawing.Image)
        Me.Alien21.Location = New System.Drawing.Point(627, 75)
        Me.Alien21.Name = "Alien21"
        Me.Alien21.Size = New System.Drawing.Size(20, 20)
        Me.Alien21.TabIndex = 54
        Me.Alien21.TabStop = False
        '
        'Alien20
        '
        Me.Alien20.BackColor = System.Drawing.Color.Black
        Me.Alien20.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien20.Location = New System.Drawing.Point(597, 75)
        Me.Alien20.Name = "Alien20"
        Me.Alien20.Size = New System.Drawing.Size(20, 20)
        Me.Alien20.TabIndex = 35
        Me.Alien20.TabStop = False
        '
        'Alien28
        '
        Me.Alien28.BackColor = System.Drawing.Color.Black
        Me.Alien28.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien28.Location = New System.Drawing.Point(829, 75)
        Me.Alien28.Name = "Alien28"
        Me.Alien28.Size = New System.Drawing.Size(20, 20)
        Me.Alien28.TabIndex = 56
        Me.Alien28.TabStop = False
        '
        'Alien14
        '
        Me.Alien14.BackColor = System.Drawing.Color.Black
        Me.Alien14.Location = New System.Drawing.Point(416, 75)
        Me.Alien14.Name = "Alien14"
        Me.Alien14.Size = New System.Drawing.Size(20, 20)
        Me.Alien14.TabIndex = 139
        Me.Alien14.TabStop = False
        '
        'Alien12
        '
        Me.Alien12.BackColor = System.Drawing.Color.Black
        Me.Alien12.Location = New System.Drawing.Point(355, 75)
        Me.Alien12.Name = "Alien12"
        Me.Alien12.Size = New System.Drawing.Size(20, 20)
        Me.Alien12.TabIndex = 138
        Me.Alien12.TabStop = False
        '
        'Alien11
        '
        Me.Alien11.BackColor = System.Drawing.Color.Black
        Me.Alien11.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien11.Location = New System.Drawing.Point(326, 75)
        Me.Alien11.Name = "Alien11"
        Me.Alien11.Size = New System.Drawing.Size(20, 20)
        Me.Alien11.TabIndex = 136
        Me.Alien11.TabStop = False
        '
        'Alien13
        '
        Me.Alien13.BackColor = System.Drawing.Color.Black
        Me.Alien13.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien13.Location = New System.Drawing.Point(386, 75)
        Me.Alien13.Name = "Alien13"
        Me.Alien13.Size = New System.Drawing.Size(20, 20)
        Me.Alien13.TabIndex = 135
        Me.Alien13.TabStop = False
        '
        'playarea
        '
        Me.playarea.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.playarea.Location = New System.Drawing.Point(1, 46)
        Me.playarea.Name = "playarea"
        Me.playarea.Size = New System.Drawing.Size(880, 457)
        Me.playarea.TabIndex = 10
        Me.playarea.TabStop = False
        '
        'Alien25
        '
        Me.Alien25.BackColor = System.Drawing.Color.Black
        Me.Alien25.Location = New System.Drawing.Point(747, 75)
        Me.Alien25.Name = "Alien25"
        Me.Alien25.Size = New System.Drawing.Size(20, 20)
        Me.Alien25.TabIndex = 143
        Me.Alien25.TabStop = False
        '
        'Alien26
        '
        Me.Alien26.BackColor = System.Drawing.Color.Black
        Me.Alien26.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien26.Location = New System.Drawing.Point(777, 75)
        Me.Alien26.Name = "Alien26"
        Me.Alien26.Size = New System.Drawing.Size(20, 20)
        Me.Alien26.TabIndex = 141
        Me.Alien26.TabStop = False
        '
        'Alien24
        '
        Me.Alien24.BackColor = System.Drawing.Color.Black
        Me.Alien24.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien24.Location = New System.Drawing.Point(717, 75)
        Me.Alien24.Name = "Alien24"
        Me.Alien24.Size = New System.Drawing.Size(20, 20)
        Me.Alien24.TabIndex = 140
        Me.Alien24.TabStop = False
        '
        'Alien27
        '
        Me.Alien27.BackColor = System.Drawing.Color.Black
        Me.Alien27.Location = New System.Drawing.Point(803, 75)
        Me.Alien27.Name = "Alien27"
        Me.Alien27.Size = New System.Drawing.Size(20, 20)
        Me.Alien27.TabIndex = 160
        Me.Alien27.TabStop = False
        '
        'Alien15
        '
        Me.Alien15.BackColor = System.Drawing.Color.Black
        Me.Alien15.Image = Global.TheBigGame.My.Resources.Resources.RedAlienSprite1
        Me.Alien15.Location = New System.Drawing.Point(447, 75)
        Me.Alien15.Name = "Alien15"
        Me.Alien15.Size = New System.Drawing.Size(20, 20)
        Me.Alien15.TabIndex = 181
        Me.Alien15.TabStop = False
        '
        'Alien16
        '
        Me.Alien16.BackColor = System.Drawing.Color.Black
        Me.Alien16.Location = New System.Drawing.Point(477, 75)
        Me.Alien16.Name = "Alien16"
        Me.Alien16.Size = New System.Drawing.Size(20, 20)
        Me.Alien16.TabIndex = 182
        Me.Alien16.TabStop = False
        '
        'ShootTimer
        '
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloseBtn.Image = CType(resources.GetObject("CloseBtn.Image"), System.Drawing.Image)
        Me.CloseBtn.Location = New System.Drawing.Point(1155, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(30, 15)
        Me.CloseBtn.TabIndex = 227
        Me.CloseBtn.TabStop = False
        '
        'MinimiseBtn
        '
        Me.MinimiseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinimiseBtn.Image = CType(resources.GetObject("MinimiseBtn.Image"), System.Drawing.Image)
        Me.MinimiseBtn.Location = New System.Drawing.Point(1119, 0)
        Me.MinimiseBtn.Name = "MinimiseBtn"
        Me.MinimiseBtn.Size = New System.Drawing.Size(30, 15)
        Me.MinimiseBtn.TabIndex = 228
        Me.MinimiseBtn.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Crimson
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1193, 21)
        Me.PictureBox1.TabIndex = 226
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Crimson
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 19)
        Me.Label4.TabIndex = 229
        Me.Label4.Text = "SpaceInvadeX"
        '
        'DateLastPlayedlbl
        '
        Me.DateLastPlayedlbl.AutoSize = True
        Me.DateLastPlayedlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLastPlayedlbl.ForeColor = System.Drawing.Color.Black
        Me.DateLastPlayedlbl.Location = New System.Drawing.Point(1024, 418)
        Me.DateLastPlayedlbl.Name = "DateLastPlayedlbl"
        Me.DateLastPlayedlbl.Size = New System.Drawing.Size(51, 18)
        Me.DateLastPlayedlbl.TabIndex = 231
        Me.DateLastPlayedlbl.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(895, 418)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 18)
        Me.Label2.TabIndex = 230
        Me.Label2.Text = "Date Last Played:"
        '
        'Datelbl
        '
        Me.Datelbl.AutoSize = True
        Me.Datelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datelbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Datelbl.Location = New System.Drawing.Point(895, 479)
        Me.Datelbl.Name = "Datelbl"
        Me.Datelbl.Size = New System.Drawing.Size(51, 18)
        Me.Datelbl.TabIndex = 233
        Me.Datelbl.Text = "Label3"
        '
        'Timelbl
        '
        Me.Timelbl.AutoSize = True
        Me.Timelbl.Font = New System.Drawing.Font("OCR A Extended", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timelbl.Location = New System.Drawing.Point(1088, 479)
        Me.Timelbl.Name = "Timelbl"
        Me.Timelbl.Size = New System.Drawing.Size(61, 14)
        Me.Timelbl.TabIndex = 232
        Me.Timelbl.Text = "Label2"
        '
        'UserNamelbl
        '
        Me.UserNamelbl.AutoSize = True
        Me.UserNamelbl.Font = New System.Drawing.Font("Monotype Corsiva", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNamelbl.ForeColor = System.Drawing.Color.Black
        Me.UserNamelbl.Location = New System.Drawing.Point(906, 46)
        Me.UserNamelbl.Name = "UserNamelbl"
        Me.UserNamelbl.Size = New System.Drawing.Size(45, 18)
        Me.UserNamelbl.TabIndex = 235
        Me.UserNamelbl.Text = "Name:"
        '
        'LocalNameInsertlbl
        '
        Me.LocalNameInsertlbl.AutoSize = True
        Me.LocalNameInsertlbl.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalNameInsertlbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LocalNameInsertlbl.Location = New System.Drawing.Point(957, 46)
        Me.LocalNameInsertlbl.Name = "LocalNameInsertlbl"
        Me.LocalNameInsertlbl.Size = New System.Drawing.Size(80, 17)
        Me.LocalNameInsertlbl.TabIndex = 234
        Me.LocalNameInsertlbl.Text = "Label1"
        '
        'RefreshLocalClock
        '
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(930, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 20)
        Me.Label3.TabIndex = 236
        Me.Label3.Text = "Controls:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(953, 253)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 20)
        Me.Label5.TabIndex = 237
        Me.Label5.Text = "Move Right: Right Arrow Key"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(953, 286)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(163, 20)
        Me.Label6.TabIndex = 238
        Me.Label6.Text = "Move Left: Left Arrow Key"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(953, 321)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 20)
        Me.Label7.TabIndex = 239
        Me.Label7.Text = "Shoot: Auto Fire"
        '
        'SpaceInvadeX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1193, 503)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Bullet4)
        Me.Controls.Add(Me.Bullet1)
        Me.Controls.Add(Me.Bullet2)
        Me.Controls.Add(Me.Bullet3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.UserNamelbl)
        Me.Controls.Add(Me.LocalNameInsertlbl)
        Me.Controls.Add(Me.Datelbl)
        Me.Controls.Add(Me.Timelbl)
        Me.Controls.Add(Me.DateLastPlayedlbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.MinimiseBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Alien16)
        Me.Controls.Add(Me.Alien15)
        Me.Controls.Add(Me.Alien27)
        Me.Controls.Add(Me.Alien25)
        Me.Controls.Add(Me.Alien26)
        Me.Controls.Add(Me.Alien24)
        Me.Controls.Add(Me.Alien14)
        Me.Controls.Add(Me.Alien12)
        Me.Controls.Add(Me.Alien11)
        Me.Controls.Add(Me.Alien13)
        Me.Controls.Add(Me.Alien28)
        Me.Controls.Add(Me.Alien21)
        Me.Controls.Add(Me.Alien23)
        Me.Controls.Add(Me.Alien19)
        Me.Controls.Add(Me.Alien17)
        Me.Controls.Add(Me.Alien8)
        Me.Controls.Add(Me.Alien10)
        Me.Controls.Add(Me.Alien6)
        Me.Controls.Add(Me.Alien4)
        Me.Controls.Add(Me.Alien22)
        Me.Controls.Add(Me.Alien20)
        Me.Controls.Add(Me.Alien18)
        Me.Controls.Add(Me.Alien9)
        Me.Controls.Add(Me.Alien7)
        Me.Controls.Add(Me.Alien5)
        Me.Controls.Add(Me.Alien3)
        Me.Controls.Add(Me.Alien1)
        Me.Controls.Add(Me.BottomWall)
        Me.Controls.Add(Me.Alien2)
        Me.Controls.Add(Me.numscore)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TopWall)
        Me.Controls.Add(Me.LeftWall)
        Me.Controls.Add(Me.Rightwall)
        Me.Controls.Add(Me.Spaceship)
        Me.Controls.Add(Me.playarea)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SpaceInvadeX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SpaceInvadeX"
        CType(Me.Alien1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomWall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bullet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bullet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bullet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopWall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftWall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bullet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rightwall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spaceship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alien16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TopWall As System.Windows.Forms.PictureBox
    Friend WithEvents LeftWall As System.Windows.Forms.PictureBox
    Friend WithEvents Bullet1 As System.Windows.Forms.PictureBox
    Friend WithEvents Rightwall As System.Windows.Forms.PictureBox
    Friend WithEvents Spaceship As System.Windows.Forms.PictureBox
    Friend WithEvents AnimationTimer As System.Windows.Forms.Timer
    Friend WithEvents Bullet2 As System.Windows.Forms.PictureBox
    Friend WithEvents Bullet4 As System.Windows.Forms.PictureBox
    Friend WithEvents Bullet3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numscore As System.Windows.Forms.Label
    Friend WithEvents Alien2 As System.Windows.Forms.PictureBox
    Friend WithEvents BottomWall As System.Windows.Forms.PictureBox
    Friend WithEvents Alien1 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien3 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien5 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien7 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien9 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien18 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien22 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien4 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien6 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien10 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien8 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien17 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien19 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien23 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien21 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien20 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien28 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien14 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien12 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien11 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien13 As System.Windows.Forms.PictureBox
    Friend WithEvents playarea As System.Windows.Forms.PictureBox
    Friend WithEvents Alien25 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien26 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien24 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien27 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien15 As System.Windows.Forms.PictureBox
    Friend WithEvents Alien16 As System.Windows.Forms.PictureBox
    Friend WithEvents ShootTimer As System.Windows.Forms.Timer
    Friend WithEvents CloseBtn As System.Windows.Forms.PictureBox
    Friend WithEvents MinimiseBtn As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateLastPlayedlbl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Datelbl As System.Windows.Forms.Label
    Friend WithEvents Timelbl As System.Windows.Forms.Label
    Friend WithEvents UserNamelbl As System.Windows.Forms.Label
    Friend WithEvents LocalNameInsertlbl As System.Windows.Forms.Label
    Friend WithEvents RefreshLocalClock As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
