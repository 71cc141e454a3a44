<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SnakeX_Single_Player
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SnakeX_Single_Player))
        Me.P1movement = New System.Windows.Forms.Timer(Me.components)
        Me.LocalNameInsertlbl = New System.Windows.Forms.Label
        Me.Timelbl = New System.Windows.Forms.Label
        Me.Datelbl = New System.Windows.Forms.Label
        Me.RefreshLocalClock = New System.Windows.Forms.Timer(Me.components)
        Me.numcurscore = New System.Windows.Forms.Label
        Me.curscore = New System.Windows.Forms.Label
        Me.prevscore = New System.Windows.Forms.Label
        Me.numprevscore = New System.Windows.Forms.Label
        Me.totscore = New System.Windows.Forms.Label
        Me.numtotscore = New System.Windows.Forms.Label
        Me.UserNamelbl = New System.Windows.Forms.Label
        Me.Basic_Score = New System.Windows.Forms.Timer(Me.components)
        Me.highscorelbl = New System.Windows.Forms.Label
        Me.numhighscore = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateLastPlayedlbl = New System.Windows.Forms.Label
        Me.Rock = New System.Windows.Forms.PictureBox
        Me.Banana = New System.Windows.Forms.PictureBox
        Me.CloseBtn = New System.Windows.Forms.PictureBox
        Me.MinimiseBtn = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Strawberries = New System.Windows.Forms.PictureBox
        Me.Redgrapes = New System.Windows.Forms.PictureBox
        Me.Watermelon = New System.Windows.Forms.PictureBox
        Me.Orange = New System.Windows.Forms.PictureBox
        Me.imgsnake52 = New System.Windows.Forms.PictureBox
        Me.imgsnake51 = New System.Windows.Forms.PictureBox
        Me.imgsnake50 = New System.Windows.Forms.PictureBox
        Me.imgsnake49 = New System.Windows.Forms.PictureBox
        Me.imgsnake48 = New System.Windows.Forms.PictureBox
        Me.imgsnake47 = New System.Windows.Forms.PictureBox
        Me.imgsnake46 = New System.Windows.Forms.PictureBox
        Me.imgsnake45 = New System.Windows.Forms.PictureBox
        Me.imgsnake44 = New System.Windows.Forms.PictureBox
        Me.imgsnake43 = New System.Windows.Forms.PictureBox
        Me.imgsnake42 = New System.Windows.Forms.PictureBox
        Me.imgsnake41 = New System.Windows.Forms.PictureBox
        Me.imgsnake40 = New System.Windows.Forms.PictureBox
        Me.imgsnake39 = New System.Windows.Forms.PictureBox
        Me.imgsnake38 = New System.Windows.Forms.PictureBox
        Me.imgsnake37 = New System.Windows.Forms.PictureBox
        Me.imgsnake36 = New System.Windows.Forms.PictureBox
        Me.imgsnake35 = New System.Windows.Forms.PictureBox
        Me.imgsnake34 = New System.Windows.Forms.PictureBox
        Me.imgsnake33 = New System.Windows.Forms.PictureBox
        Me.imgsnake32 = New System.Windows.Forms.PictureBox
        Me.imgsnake31 = New System.Windows.Forms.PictureBox
        Me.imgsnake30 = New System.Windows.Forms.PictureBox
        Me.imgsnake29 = New System.Windows.Forms.PictureBox
        Me.imgsnake28 = New System.Windows.Forms.PictureBox
        Me.imgsnake27 = New System.Windows.Forms.PictureBox
        Me.imgsnake26 = New System.Windows.Forms.PictureBox
        Me.imgsnake25 = New System.Windows.Forms.PictureBox
        Me.imgsnake24 = New System.Windows.Forms.PictureBox
        Me.imgsnake23 = New System.Windows.Forms.PictureBox
        Me.imgsnake22 = New System.Windows.Forms.PictureBox
        Me.imgsnake21 = New System.Windows.Forms.PictureBox
        Me.imgsnake20 = New System.Windows.Forms.PictureBox
        Me.imgsnake19 = New System.Windows.Forms.PictureBox
        Me.imgsnake18 = New System.Windows.Forms.PictureBox
        Me.imgsnake17 = New System.Windows.Forms.PictureBox
        Me.imgsnake16 = New System.Windows.Forms.PictureBox
        Me.imgsnake15 = New System.Windows.Forms.PictureBox
        Me.imgsnake14 = New System.Windows.Forms.PictureBox
        Me.imgsnake13 = New System.Windows.Forms.PictureBox
        Me.imgsnake12 = New System.Windows.Forms.PictureBox
        Me.imgsnake11 = New System.Windows.Forms.PictureBox
        Me.imgsnake10 = New System.Windows.Forms.PictureBox
        Me.imgsnake9 = New System.Windows.Forms.PictureBox
        Me.imgsnake8 = New System.Windows.Forms.PictureBox
        Me.imgsnake7 = New System.Windows.Forms.PictureBox
        Me.imgsnake6 = New System.Windows.Forms.PictureBox
        Me.imgsnake5 = New System.Windows.Forms.PictureBox
        Me.imgsnake4 = New System.Windows.Forms.PictureBox
        Me.imgsnake3 = New System.Windows.Forms.PictureBox
        Me.imgsnake2 = New System.Windows.Forms.PictureBox
        Me.leftwall = New System.Windows.Forms.PictureBox
        Me.bottomwall = New System.Windows.Forms.PictureBox
        Me.rightwall = New System.Windows.Forms.PictureBox
        Me.topwall = New System.Windows.Forms.PictureBox
        Me.Apple = New System.Windows.Forms.PictureBox
        Me.imgsnake = New System.Windows.Forms.PictureBox
        Me.Foodarea = New System.Windows.Forms.PictureBox
        Me.background = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.Rock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Banana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Strawberries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Redgrapes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Watermelon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftwall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bottomwall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rightwall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.topwall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Foodarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.background, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P1movement
        '
        '
        'LocalNameInsertlbl
        '
        Me.LocalNameInsertlbl.AutoSize = True
        Me.LocalNameInsertlbl.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalNameInsertlbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LocalNameInsertlbl.Location = New System.Drawing.Point(616, 35)
        Me.LocalNameInsertlbl.Name = "LocalNameInsertlbl"
        Me.LocalNameInsertlbl.Size = New System.Drawing.Size(80, 17)
        Me.LocalNameInsertlbl.TabIndex = 156
        Me.LocalNameInsertlbl.Text = "Label1"
        '
        'Timelbl
        '
        Me.Timelbl.AutoSize = True
        Me.Timelbl.Font = New System.Drawing.Font("OCR A Extended", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timelbl.Location = New System.Drawing.Point(803, 458)
        Me.Timelbl.Name = "Timelbl"
        Me.Timelbl.Size = New System.Drawing.Size(61, 14)
        Me.Timelbl.TabIndex = 157
        Me.Timelbl.Text = "Label2"
        '
        'Datelbl
        '
        Me.Datelbl.AutoSize = True
        Me.Datelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datelbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Datelbl.Location = New System.Drawing.Point(573, 458)
        Me.Datelbl.Name = "Datelbl"
        Me.Datelbl.Size = New System.Drawing.Size(51, 18)
        Me.Datelbl.TabIndex = 158
        Me.Datelbl.Text = "Label3"
        '
        'RefreshLocalClock
        '
        '
        'numcurscore
        '
        Me.numcurscore.AutoSize = True
        Me.numcurscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numcurscore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.numcurscore.Location = New System.Drawing.Point(693, 103)
        Me.numcurscore.Name = "numcurscore"
        Me.numcurscore.Size = New System.Drawing.Size(32, 33)
        Me.numcurscore.TabIndex = 159
        Me.numcurscore.Text = "0"
        '
        'curscore
        '
        Me.curscore.AutoSize = True
        Me.curscore.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curscore.Location = New System.Drawing.Point(592, 83)
        Me.curscore.Name = "curscore"
        Me.curscore.Size = New System.Drawing.Size(103, 20)
        Me.curscore.TabIndex = 160
        Me.curscore.Text = "Current Score:"
        '
        'prevscore
        '
        Me.prevscore.AutoSize = True
        Me.prevscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prevscore.ForeColor = System.Drawing.Color.Gray
        Me.prevscore.Location = New System.Drawing.Point(592, 154)
        Me.prevscore.Name = "prevscore"
        Me.prevscore.Size = New System.Drawing.Size(119, 20)
        Me.prevscore.TabIndex = 161
        Me.prevscore.Text = "Previous Score:"
        '
        'numprevscore
        '
        Me.numprevscore.AutoSize = True
        Me.numprevscore.Font = New System.Drawing.Font("Papyrus", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numprevscore.Location = New System.Drawing.Point(668, 174)
        Me.numprevscore.Name = "numprevscore"
        Me.numprevscore.Size = New System.Drawing.Size(27, 33)
        Me.numprevscore.TabIndex = 162
        Me.numprevscore.Text = "0"
        '
        'totscore
        '
        Me.totscore.AutoSize = True
        Me.totscore.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totscore.Location = New System.Drawing.Point(793, 148)
        Me.totscore.Name = "totscore"
        Me.totscore.Size = New System.Drawing.Size(89, 21)
        Me.totscore.TabIndex = 163
        Me.totscore.Text = "Total Score:"
        '
        'numtotscore
        '
        Me.numtotscore.AutoSize = True
        Me.numtotscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numtotscore.Location = New System.Drawing.Point(869, 173)
        Me.numtotscore.Name = "numtotscore"
        Me.numtotscore.Size = New System.Drawing.Size(13, 13)
        Me.numtotscore.TabIndex = 164
        Me.numtotscore.Text = "0"
        '
        'UserNamelbl
        '
        Me.UserNamelbl.AutoSize = True
        Me.UserNamelbl.Font = New System.Drawing.Font("Monotype Corsiva", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNamelbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UserNamelbl.Location = New System.Drawing.Point(565, 35)
        Me.UserNamelbl.Name = "UserNamelbl"
        Me.UserNamelbl.Size = New System.Drawing.Size(45, 18)
        Me.UserNamelbl.TabIndex = 165
        Me.UserNamelbl.Text = "Name:"
        '
        'Basic_Score
        '
        Me.Basic_Score.Interval = 2000
        '
        'highscorelbl
        '
        Me.highscorelbl.AutoSize = True
        Me.highscorelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.highscorelbl.ForeColor = System.Drawing.Color.Fuchsia
        Me.highscorelbl.Location = New System.Drawing.Point(793, 83)
        Me.highscorelbl.Name = "highscorelbl"
        Me.highscorelbl.Size = New System.Drawing.Size(92, 20)
        Me.highscorelbl.TabIndex = 216
        Me.highscorelbl.Text = "High Score:"
        '
        'numhighscore
        '
        Me.numhighscore.AutoSize = True
        Me.numhighscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numhighscore.ForeColor = System.Drawing.Color.Red
        Me.numhighscore.Location = New System.Drawing.Point(874, 107)
        Me.numhighscore.Name = "numhighscore"
        Me.numhighscore.Size = New System.Drawing.Size(26, 29)
        Me.numhighscore.TabIndex = 217
        Me.numhighscore.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 19)
        Me.Label4.TabIndex = 226
        Me.Label4.Text = "SnakeX: Single Player"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(572, 408)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 18)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "Date Last Played:"
        '
        'DateLastPlayedlbl
        '
        Me.DateLastPlayedlbl.AutoSize = True
        Me.DateLastPlayedlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLastPlayedlbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateLastPlayedlbl.Location = New System.Drawing.Point(696, 408)
        Me.DateLastPlayedlbl.Name = "DateLastPlayedlbl"
        Me.DateLastPlayedlbl.Size = New System.Drawing.Size(51, 18)
        Me.DateLastPlayedlbl.TabIndex = 229
        Me.DateLastPlayedlbl.Text = "Label3"
        '
        'Rock
        '
        Me.Rock.BackColor = System.Drawing.Color.Transparent
        Me.Rock.BackgroundImage = CType(resources.GetObject("Rock.BackgroundImage"), System.Drawing.Image)
        Me.Rock.Image = CType(resources.GetObject("Rock.Image"), System.Drawing.Image)
        Me.Rock.Location = New System.Drawing.Point(468, 236)
        Me.Rock.Name = "Rock"
        Me.Rock.Size = New System.Drawing.Size(20, 20)
        Me.Rock.TabIndex = 227
        Me.Rock.TabStop = False
        '
        'Banana
        '
        Me.Banana.BackColor = System.Drawing.Color.Transparent
        Me.Banana.BackgroundImage = CType(resources.GetObject("Banana.BackgroundImage"), System.Drawing.Image)
        Me.Banana.Location = New System.Drawing.Point(264, 402)
        Me.Banana.Name = "Banana"
        Me.Banana.Size = New System.Drawing.Size(34, 24)
        Me.Banana.TabIndex = 218
        Me.Banana.TabStop = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloseBtn.Image = CType(resources.GetObject("CloseBtn.Image"), System.Drawing.Image)
        Me.CloseBtn.Location = New System.Drawing.Point(918, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(30, 15)
        Me.CloseBtn.TabIndex = 224
        Me.CloseBtn.TabStop = False
        '
        'MinimiseBtn
        '
        Me.MinimiseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinimiseBtn.Image = CType(resources.GetObject("MinimiseBtn.Image"), System.Drawing.Image)
        Me.MinimiseBtn.Location = New System.Drawing.Point(882, 0)
        Me.MinimiseBtn.Name = "MinimiseBtn"
        Me.MinimiseBtn.Size = New System.Drawing.Size(30, 15)
        Me.MinimiseBtn.TabIndex = 225
        Me.MinimiseBtn.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Teal
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(960, 21)
        Me.PictureBox1.TabIndex = 223
        Me.PictureBox1.TabStop = False
        '
        'Strawberries
        '
        Me.Strawberries.BackColor = System.Drawing.Color.Transparent
        Me.Strawberries.BackgroundImage = CType(resources.GetObject("Strawberries.BackgroundImage"), System.Drawing.Image)
        Me.Strawberries.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Strawberries.Location = New System.Drawing.Point(85, 274)
        Me.Strawberries.Name = "Strawberries"
        Me.Strawberries.Size = New System.Drawing.Size(25, 23)
        Me.Strawberries.TabIndex = 222
        Me.Strawberries.TabStop = False
        '
        'Redgrapes
        '
        Me.Redgrapes.BackColor = System.Drawing.Color.Transparent
        Me.Redgrapes.BackgroundImage = CType(resources.GetObject("Redgrapes.BackgroundImage"), System.Drawing.Image)
        Me.Redgrapes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Redgrapes.Location = New System.Drawing.Point(457, 363)
        Me.Redgrapes.Name = "Redgrapes"
        Me.Redgrapes.Size = New System.Drawing.Size(25, 29)
        Me.Redgrapes.TabIndex = 221
        Me.Redgrapes.TabStop = False
        '
        'Watermelon
        '
        Me.Watermelon.BackColor = System.Drawing.Color.Transparent
        Me.Watermelon.BackgroundImage = CType(resources.GetObject("Watermelon.BackgroundImage"), System.Drawing.Image)
        Me.Watermelon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Watermelon.Location = New System.Drawing.Point(457, 142)
        Me.Watermelon.Name = "Watermelon"
        Me.Watermelon.Size = New System.Drawing.Size(34, 23)
        Me.Watermelon.TabIndex = 220
        Me.Watermelon.TabStop = False
        '
        'Orange
        '
        Me.Orange.BackColor = System.Drawing.Color.Transparent
        Me.Orange.BackgroundImage = CType(resources.GetObject("Orange.BackgroundImage"), System.Drawing.Image)
        Me.Orange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Orange.Location = New System.Drawing.Point(53, 59)
        Me.Orange.Name = "Orange"
        Me.Orange.Size = New System.Drawing.Size(25, 24)
        Me.Orange.TabIndex = 219
        Me.Orange.TabStop = False
        '
        'imgsnake52
        '
        Me.imgsnake52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake52.Image = CType(resources.GetObject("imgsnake52.Image"), System.Drawing.Image)
        Me.imgsnake52.Location = New System.Drawing.Point(68, 164)
        Me.imgsnake52.Name = "imgsnake52"
        Me.imgsnake52.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake52.TabIndex = 215
        Me.imgsnake52.TabStop = False
        '
        'imgsnake51
        '
        Me.imgsnake51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake51.Image = CType(resources.GetObject("imgsnake51.Image"), System.Drawing.Image)
        Me.imgsnake51.Location = New System.Drawing.Point(84, 164)
        Me.imgsnake51.Name = "imgsnake51"
        Me.imgsnake51.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake51.TabIndex = 214
        Me.imgsnake51.TabStop = False
        '
        'imgsnake50
        '
        Me.imgsnake50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake50.Image = CType(resources.GetObject("imgsnake50.Image"), System.Drawing.Image)
        Me.imgsnake50.Location = New System.Drawing.Point(100, 164)
        Me.imgsnake50.Name = "imgsnake50"
        Me.imgsnake50.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake50.TabIndex = 213
        Me.imgsnake50.TabStop = False
        '
        'imgsnake49
        '
        Me.imgsnake49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake49.Image = CType(resources.GetObject("imgsnake49.Image"), System.Drawing.Image)
        Me.imgsnake49.Location = New System.Drawing.Point(116, 164)
        Me.imgsnake49.Name = "imgsnake49"
        Me.imgsnake49.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake49.TabIndex = 212
        Me.imgsnake49.TabStop = False
        '
        'imgsnake48
        '
        Me.imgsnake48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake48.Image = CType(resources.GetObject("imgsnake48.Image"), System.Drawing.Image)
        Me.imgsnake48.Location = New System.Drawing.Point(132, 164)
        Me.imgsnake48.Name = "imgsnake48"
        Me.imgsnake48.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake48.TabIndex = 211
        Me.imgsnake48.TabStop = False
        '
        'imgsnake47
        '
        Me.imgsnake47.BackColor = System.Drawing.Color.Lime
        Me.imgsnake47.Image = CType(resources.GetObject("imgsnake47.Image"), System.Drawing.Image)
        Me.imgsnake47.Location = New System.Drawing.Point(148, 164)
        Me.imgsnake47.Name = "imgsnake47"
        Me.imgsnake47.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake47.TabIndex = 210
        Me.imgsnake47.TabStop = False
        '
        'imgsnake46
        '
        Me.imgsnake46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake46.Image = CType(resources.GetObject("imgsnake46.Image"), System.Drawing.Image)
        Me.imgsnake46.Location = New System.Drawing.Point(164, 164)
        Me.imgsnake46.Name = "imgsnake46"
        Me.imgsnake46.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake46.TabIndex = 209
        Me.imgsnake46.TabStop = False
        '
        'imgsnake45
        '
        Me.imgsnake45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake45.Image = CType(resources.GetObject("imgsnake45.Image"), System.Drawing.Image)
        Me.imgsnake45.Location = New System.Drawing.Point(180, 164)
        Me.imgsnake45.Name = "imgsnake45"
        Me.imgsnake45.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake45.TabIndex = 208
        Me.imgsnake45.TabStop = False
        '
        'imgsnake44
        '
        Me.imgsnake44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake44.Image = CType(resources.GetObject("imgsnake44.Image"), System.Drawing.Image)
        Me.imgsnake44.Location = New System.Drawing.Point(196, 164)
        Me.imgsnake44.Name = "imgsnake44"
        Me.imgsnake44.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake44.TabIndex = 207
        Me.imgsnake44.TabStop = False
        '
        'imgsnake43
        '
        Me.imgsnake43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake43.Image = CType(resources.GetObject("imgsnake43.Image"), System.Drawing.Image)
        Me.imgsnake43.Location = New System.Drawing.Point(212, 164)
        Me.imgsnake43.Name = "imgsnake43"
        Me.imgsnake43.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake43.TabIndex = 206
        Me.imgsnake43.TabStop = False
        '
        'imgsnake42
        '
        Me.imgsnake42.BackColor = System.Drawing.Color.Lime
        Me.imgsnake42.Image = CType(resources.GetObject("imgsnake42.Image"), System.Drawing.Image)
        Me.imgsnake42.Location = New System.Drawing.Point(228, 164)
        Me.imgsnake42.Name = "imgsnake42"
        Me.imgsnake42.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake42.TabIndex = 205
        Me.imgsnake42.TabStop = False
        '
        'imgsnake41
        '
        Me.imgsnake41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake41.Image = CType(resources.GetObject("imgsnake41.Image"), System.Drawing.Image)
        Me.imgsnake41.Location = New System.Drawing.Point(84, 148)
        Me.imgsnake41.Name = "imgsnake41"
        Me.imgsnake41.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake41.TabIndex = 204
        Me.imgsnake41.TabStop = False
        '
        'imgsnake40
        '
        Me.imgsnake40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake40.Image = CType(resources.GetObject("imgsnake40.Image"), System.Drawing.Image)
        Me.imgsnake40.Location = New System.Drawing.Point(100, 148)
        Me.imgsnake40.Name = "imgsnake40"
        Me.imgsnake40.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake40.TabIndex = 203
        Me.imgsnake40.TabStop = False
        '
        'imgsnake39
        '
        Me.imgsnake39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake39.Image = CType(resources.GetObject("imgsnake39.Image"), System.Drawing.Image)
        Me.imgsnake39.Location = New System.Drawing.Point(116, 148)
        Me.imgsnake39.Name = "imgsnake39"
        Me.imgsnake39.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake39.TabIndex = 202
        Me.imgsnake39.TabStop = False
        '
        'imgsnake38
        '
        Me.imgsnake38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake38.Image = CType(resources.GetObject("imgsnake38.Image"), System.Drawing.Image)
        Me.imgsnake38.Location = New System.Drawing.Point(132, 148)
        Me.imgsnake38.Name = "imgsnake38"
        Me.imgsnake38.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake38.TabIndex = 201
        Me.imgsnake38.TabStop = False
        '
        'imgsnake37
        '
        Me.imgsnake37.BackColor = System.Drawing.Color.Lime
        Me.imgsnake37.Image = CType(resources.GetObject("imgsnake37.Image"), System.Drawing.Image)
        Me.imgsnake37.Location = New System.Drawing.Point(148, 148)
        Me.imgsnake37.Name = "imgsnake37"
        Me.imgsnake37.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake37.TabIndex = 200
        Me.imgsnake37.TabStop = False
        '
        'imgsnake36
        '
        Me.imgsnake36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake36.Image = CType(resources.GetObject("imgsnake36.Image"), System.Drawing.Image)
        Me.imgsnake36.Location = New System.Drawing.Point(164, 148)
        Me.imgsnake36.Name = "imgsnake36"
        Me.imgsnake36.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake36.TabIndex = 199
        Me.imgsnake36.TabStop = False
        '
        'imgsnake35
        '
        Me.imgsnake35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake35.Image = CType(resources.GetObject("imgsnake35.Image"), System.Drawing.Image)
        Me.imgsnake35.Location = New System.Drawing.Point(180, 148)
        Me.imgsnake35.Name = "imgsnake35"
        Me.imgsnake35.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake35.TabIndex = 198
        Me.imgsnake35.TabStop = False
        '
        'imgsnake34
        '
        Me.imgsnake34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake34.Image = CType(resources.GetObject("imgsnake34.Image"), System.Drawing.Image)
        Me.imgsnake34.Location = New System.Drawing.Point(196, 148)
        Me.imgsnake34.Name = "imgsnake34"
        Me.imgsnake34.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake34.TabIndex = 197
        Me.imgsnake34.TabStop = False
        '
        'imgsnake33
        '
        Me.imgsnake33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake33.Image = CType(resources.GetObject("imgsnake33.Image"), System.Drawing.Image)
        Me.imgsnake33.Location = New System.Drawing.Point(212, 148)
        Me.imgsnake33.Name = "imgsnake33"
        Me.imgsnake33.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake33.TabIndex = 196
        Me.imgsnake33.TabStop = False
        '
        'imgsnake32
        '
        Me.imgsnake32.BackColor = System.Drawing.Color.Lime
        Me.imgsnake32.Image = CType(resources.GetObject("imgsnake32.Image"), System.Drawing.Image)
        Me.imgsnake32.Location = New System.Drawing.Point(228, 148)
        Me.imgsnake32.Name = "imgsnake32"
        Me.imgsnake32.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake32.TabIndex = 195
        Me.imgsnake32.TabStop = False
        '
        'imgsnake31
        '
        Me.imgsnake31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake31.Image = CType(resources.GetObject("imgsnake31.Image"), System.Drawing.Image)
        Me.imgsnake31.Location = New System.Drawing.Point(84, 132)
        Me.imgsnake31.Name = "imgsnake31"
        Me.imgsnake31.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake31.TabIndex = 194
        Me.imgsnake31.TabStop = False
        '
        'imgsnake30
        '
        Me.imgsnake30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake30.Image = CType(resources.GetObject("imgsnake30.Image"), System.Drawing.Image)
        Me.imgsnake30.Location = New System.Drawing.Point(100, 132)
        Me.imgsnake30.Name = "imgsnake30"
        Me.imgsnake30.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake30.TabIndex = 193
        Me.imgsnake30.TabStop = False
        '
        'imgsnake29
        '
        Me.imgsnake29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake29.Image = CType(resources.GetObject("imgsnake29.Image"), System.Drawing.Image)
        Me.imgsnake29.Location = New System.Drawing.Point(116, 132)
        Me.imgsnake29.Name = "imgsnake29"
        Me.imgsnake29.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake29.TabIndex = 192
        Me.imgsnake29.TabStop = False
        '
        'imgsnake28
        '
        Me.imgsnake28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake28.Image = CType(resources.GetObject("imgsnake28.Image"), System.Drawing.Image)
        Me.imgsnake28.Location = New System.Drawing.Point(132, 132)
        Me.imgsnake28.Name = "imgsnake28"
        Me.imgsnake28.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake28.TabIndex = 191
        Me.imgsnake28.TabStop = False
        '
        'imgsnake27
        '
        Me.imgsnake27.BackColor = System.Drawing.Color.Lime
        Me.imgsnake27.Image = CType(resources.GetObject("imgsnake27.Image"), System.Drawing.Image)
        Me.imgsnake27.Location = New System.Drawing.Point(148, 132)
        Me.imgsnake27.Name = "imgsnake27"
        Me.imgsnake27.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake27.TabIndex = 190
        Me.imgsnake27.TabStop = False
        '
        'imgsnake26
        '
        Me.imgsnake26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake26.Image = CType(resources.GetObject("imgsnake26.Image"), System.Drawing.Image)
        Me.imgsnake26.Location = New System.Drawing.Point(164, 132)
        Me.imgsnake26.Name = "imgsnake26"
        Me.imgsnake26.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake26.TabIndex = 189
        Me.imgsnake26.TabStop = False
        '
        'imgsnake25
        '
        Me.imgsnake25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake25.Image = CType(resources.GetObject("imgsnake25.Image"), System.Drawing.Image)
        Me.imgsnake25.Location = New System.Drawing.Point(180, 132)
        Me.imgsnake25.Name = "imgsnake25"
        Me.imgsnake25.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake25.TabIndex = 188
        Me.imgsnake25.TabStop = False
        '
        'imgsnake24
        '
        Me.imgsnake24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake24.Image = CType(resources.GetObject("imgsnake24.Image"), System.Drawing.Image)
        Me.imgsnake24.Location = New System.Drawing.Point(196, 132)
        Me.imgsnake24.Name = "imgsnake24"
        Me.imgsnake24.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake24.TabIndex = 187
        Me.imgsnake24.TabStop = False
        '
        'imgsnake23
        '
        Me.imgsnake23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake23.Image = CType(resources.GetObject("imgsnake23.Image"), System.Drawing.Image)
        Me.imgsnake23.Location = New System.Drawing.Point(212, 132)
        Me.imgsnake23.Name = "imgsnake23"
        Me.imgsnake23.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake23.TabIndex = 186
        Me.imgsnake23.TabStop = False
        '
        'imgsnake22
        '
        Me.imgsnake22.BackColor = System.Drawing.Color.Lime
        Me.imgsnake22.Image = CType(resources.GetObject("imgsnake22.Image"), System.Drawing.Image)
        Me.imgsnake22.Location = New System.Drawing.Point(228, 132)
        Me.imgsnake22.Name = "imgsnake22"
        Me.imgsnake22.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake22.TabIndex = 185
        Me.imgsnake22.TabStop = False
        '
        'imgsnake21
        '
        Me.imgsnake21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake21.Image = CType(resources.GetObject("imgsnake21.Image"), System.Drawing.Image)
        Me.imgsnake21.Location = New System.Drawing.Point(84, 116)
        Me.imgsnake21.Name = "imgsnake21"
        Me.imgsnake21.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake21.TabIndex = 184
        Me.imgsnake21.TabStop = False
        '
        'imgsnake20
        '
        Me.imgsnake20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake20.Image = CType(resources.GetObject("imgsnake20.Image"), System.Drawing.Image)
        Me.imgsnake20.Location = New System.Drawing.Point(100, 116)
        Me.imgsnake20.Name = "imgsnake20"
        Me.imgsnake20.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake20.TabIndex = 183
        Me.imgsnake20.TabStop = False
        '
        'imgsnake19
        '
        Me.imgsnake19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake19.Image = CType(resources.GetObject("imgsnake19.Image"), System.Drawing.Image)
        Me.imgsnake19.Location = New System.Drawing.Point(116, 116)
        Me.imgsnake19.Name = "imgsnake19"
        Me.imgsnake19.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake19.TabIndex = 182
        Me.imgsnake19.TabStop = False
        '
        'imgsnake18
        '
        Me.imgsnake18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake18.Image = CType(resources.GetObject("imgsnake18.Image"), System.Drawing.Image)
        Me.imgsnake18.Location = New System.Drawing.Point(132, 116)
        Me.imgsnake18.Name = "imgsnake18"
        Me.imgsnake18.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake18.TabIndex = 181
        Me.imgsnake18.TabStop = False
        '
        'imgsnake17
        '
        Me.imgsnake17.BackColor = System.Drawing.Color.Lime
        Me.imgsnake17.Image = CType(resources.GetObject("imgsnake17.Image"), System.Drawing.Image)
        Me.imgsnake17.Location = New System.Drawing.Point(148, 116)
        Me.imgsnake17.Name = "imgsnake17"
        Me.imgsnake17.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake17.TabIndex = 180
        Me.imgsnake17.TabStop = False
        '
        'imgsnake16
        '
        Me.imgsnake16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake16.Image = CType(resources.GetObject("imgsnake16.Image"), System.Drawing.Image)
        Me.imgsnake16.Location = New System.Drawing.Point(164, 116)
        Me.imgsnake16.Name = "imgsnake16"
        Me.imgsnake16.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake16.TabIndex = 179
        Me.imgsnake16.TabStop = False
        '
        'imgsnake15
        '
        Me.imgsnake15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake15.Image = CType(resources.GetObject("imgsnake15.Image"), System.Drawing.Image)
        Me.imgsnake15.Location = New System.Drawing.Point(180, 116)
        Me.imgsnake15.Name = "imgsnake15"
        Me.imgsnake15.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake15.TabIndex = 178
        Me.imgsnake15.TabStop = False
        '
        'imgsnake14
        '
        Me.imgsnake14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake14.Image = CType(resources.GetObject("imgsnake14.Image"), System.Drawing.Image)
        Me.imgsnake14.Location = New System.Drawing.Point(196, 116)
        Me.imgsnake14.Name = "imgsnake14"
        Me.imgsnake14.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake14.TabIndex = 177
        Me.imgsnake14.TabStop = False
        '
        'imgsnake13
        '
        Me.imgsnake13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake13.Image = CType(resources.GetObject("imgsnake13.Image"), System.Drawing.Image)
        Me.imgsnake13.Location = New System.Drawing.Point(212, 116)
        Me.imgsnake13.Name = "imgsnake13"
        Me.imgsnake13.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake13.TabIndex = 176
        Me.imgsnake13.TabStop = False
        '
        'imgsnake12
        '
        Me.imgsnake12.BackColor = System.Drawing.Color.Lime
        Me.imgsnake12.Image = CType(resources.GetObject("imgsnake12.Image"), System.Drawing.Image)
        Me.imgsnake12.Location = New System.Drawing.Point(228, 116)
        Me.imgsnake12.Name = "imgsnake12"
        Me.imgsnake12.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake12.TabIndex = 175
        Me.imgsnake12.TabStop = False
        '
        'imgsnake11
        '
        Me.imgsnake11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake11.Image = CType(resources.GetObject("imgsnake11.Image"), System.Drawing.Image)
        Me.imgsnake11.Location = New System.Drawing.Point(84, 100)
        Me.imgsnake11.Name = "imgsnake11"
        Me.imgsnake11.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake11.TabIndex = 170
        Me.imgsnake11.TabStop = False
        '
        'imgsnake10
        '
        Me.imgsnake10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake10.Image = CType(resources.GetObject("imgsnake10.Image"), System.Drawing.Image)
        Me.imgsnake10.Location = New System.Drawing.Point(100, 100)
        Me.imgsnake10.Name = "imgsnake10"
        Me.imgsnake10.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake10.TabIndex = 169
        Me.imgsnake10.TabStop = False
        '
        'imgsnake9
        '
        Me.imgsnake9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake9.Image = CType(resources.GetObject("imgsnake9.Image"), System.Drawing.Image)
        Me.imgsnake9.Location = New System.Drawing.Point(116, 100)
        Me.imgsnake9.Name = "imgsnake9"
        Me.imgsnake9.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake9.TabIndex = 168
        Me.imgsnake9.TabStop = False
        '
        'imgsnake8
        '
        Me.imgsnake8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake8.Image = CType(resources.GetObject("imgsnake8.Image"), System.Drawing.Image)
        Me.imgsnake8.Location = New System.Drawing.Point(132, 100)
        Me.imgsnake8.Name = "imgsnake8"
        Me.imgsnake8.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake8.TabIndex = 167
        Me.imgsnake8.TabStop = False
        '
        'imgsnake7
        '
        Me.imgsnake7.BackColor = System.Drawing.Color.Lime
        Me.imgsnake7.Image = CType(resources.GetObject("imgsnake7.Image"), System.Drawing.Image)
        Me.imgsnake7.Location = New System.Drawing.Point(148, 100)
        Me.imgsnake7.Name = "imgsnake7"
        Me.imgsnake7.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake7.TabIndex = 166
        Me.imgsnake7.TabStop = False
        '
        'imgsnake6
        '
        Me.imgsnake6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake6.Image = CType(resources.GetObject("imgsnake6.Image"), System.Drawing.Image)
        Me.imgsnake6.Location = New System.Drawing.Point(164, 100)
        Me.imgsnake6.Name = "imgsnake6"
        Me.imgsnake6.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake6.TabIndex = 155
        Me.imgsnake6.TabStop = False
        '
        'imgsnake5
        '
        Me.imgsnake5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake5.Image = CType(resources.GetObject("imgsnake5.Image"), System.Drawing.Image)
        Me.imgsnake5.Location = New System.Drawing.Point(180, 100)
        Me.imgsnake5.Name = "imgsnake5"
        Me.imgsnake5.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake5.TabIndex = 154
        Me.imgsnake5.TabStop = False
        '
        'imgsnake4
        '
        Me.imgsnake4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake4.Image = CType(resources.GetObject("imgsnake4.Image"), System.Drawing.Image)
        Me.imgsnake4.Location = New System.Drawing.Point(196, 100)
        Me.imgsnake4.Name = "imgsnake4"
        Me.imgsnake4.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake4.TabIndex = 153
        Me.imgsnake4.TabStop = False
        '
        'imgsnake3
        '
        Me.imgsnake3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake3.Image = CType(resources.GetObject("imgsnake3.Image"), System.Drawing.Image)
        Me.imgsnake3.Location = New System.Drawing.Point(212, 100)
        Me.imgsnake3.Name = "imgsnake3"
        Me.imgsnake3.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake3.TabIndex = 152
        Me.imgsnake3.TabStop = False
        '
        'imgsnake2
        '
        Me.imgsnake2.BackColor = System.Drawing.Color.Lime
        Me.imgsnake2.Image = CType(resources.GetObject("imgsnake2.Image"), System.Drawing.Image)
        Me.imgsnake2.Location = New System.Drawing.Point(228, 100)
        Me.imgsnake2.Name = "imgsnake2"
        Me.imgsnake2.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake2.TabIndex = 151
        Me.imgsnake2.TabStop = False
        '
        'leftwall
        '
        Me.leftwall.BackColor = System.Drawing.Color.Red
        Me.leftwall.Location = New System.Drawing.Point(0, 22)
        Me.leftwall.Name = "leftwall"
        Me.leftwall.Size = New System.Drawing.Size(1, 473)
        Me.leftwall.TabIndex = 149
        Me.leftwall.TabStop = False
        '
        'bottomwall
        '
        Me.bottomwall.BackColor = System.Drawing.Color.Red
        Me.bottomwall.Location = New System.Drawing.Point(0, 494)
        Me.bottomwall.Name = "bottomwall"
        Me.bottomwall.Size = New System.Drawing.Size(558, 1)
        Me.bottomwall.TabIndex = 148
        Me.bottomwall.TabStop = False
        '
        'rightwall
        '
        Me.rightwall.BackColor = System.Drawing.Color.Red
        Me.rightwall.Location = New System.Drawing.Point(558, 21)
        Me.rightwall.Name = "rightwall"
        Me.rightwall.Size = New System.Drawing.Size(1, 474)
        Me.rightwall.TabIndex = 147
        Me.rightwall.TabStop = False
        '
        'topwall
        '
        Me.topwall.BackColor = System.Drawing.Color.Red
        Me.topwall.Location = New System.Drawing.Point(0, 21)
        Me.topwall.Name = "topwall"
        Me.topwall.Size = New System.Drawing.Size(559, 1)
        Me.topwall.TabIndex = 146
        Me.topwall.TabStop = False
        '
        'Apple
        '
        Me.Apple.BackColor = System.Drawing.Color.Transparent
        Me.Apple.BackgroundImage = CType(resources.GetObject("Apple.BackgroundImage"), System.Drawing.Image)
        Me.Apple.Location = New System.Drawing.Point(385, 103)
        Me.Apple.Name = "Apple"
        Me.Apple.Size = New System.Drawing.Size(20, 20)
        Me.Apple.TabIndex = 145
        Me.Apple.TabStop = False
        '
        'imgsnake
        '
        Me.imgsnake.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgsnake.Location = New System.Drawing.Point(244, 100)
        Me.imgsnake.Name = "imgsnake"
        Me.imgsnake.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake.TabIndex = 144
        Me.imgsnake.TabStop = False
        '
        'Foodarea
        '
        Me.Foodarea.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Foodarea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Foodarea.Location = New System.Drawing.Point(35, 51)
        Me.Foodarea.Name = "Foodarea"
        Me.Foodarea.Size = New System.Drawing.Size(481, 408)
        Me.Foodarea.TabIndex = 150
        Me.Foodarea.TabStop = False
        '
        'background
        '
        Me.background.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.background.Location = New System.Drawing.Point(1, 21)
        Me.background.Name = "background"
        Me.background.Size = New System.Drawing.Size(558, 474)
        Me.background.TabIndex = 174
        Me.background.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(605, 236)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 672
        Me.Label17.Text = "Controls:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(648, 346)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 671
        Me.Label11.Text = "Left: Left Arrow Key"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(648, 327)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 13)
        Me.Label2.TabIndex = 670
        Me.Label2.Text = "Right: Right Arrow Key"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(648, 306)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 13)
        Me.Label9.TabIndex = 669
        Me.Label9.Text = "Down: Down Arrow Key"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(648, 287)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 668
        Me.Label8.Text = "Up: Up Arrow Key"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(684, 266)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 667
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(700, 266)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 666
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Lime
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(716, 266)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox8.TabIndex = 665
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Location = New System.Drawing.Point(669, 266)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 664
        Me.PictureBox9.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(624, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 663
        Me.Label3.Text = "Player:"
        '
        'SnakeX_Single_Player
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(960, 496)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateLastPlayedlbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Rock)
        Me.Controls.Add(Me.Banana)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.MinimiseBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Strawberries)
        Me.Controls.Add(Me.Redgrapes)
        Me.Controls.Add(Me.Watermelon)
        Me.Controls.Add(Me.Orange)
        Me.Controls.Add(Me.numhighscore)
        Me.Controls.Add(Me.highscorelbl)
        Me.Controls.Add(Me.imgsnake52)
        Me.Controls.Add(Me.imgsnake51)
        Me.Controls.Add(Me.imgsnake50)
        Me.Controls.Add(Me.imgsnake49)
        Me.Controls.Add(Me.imgsnake48)
        Me.Controls.Add(Me.imgsnake47)
        Me.Controls.Add(Me.imgsnake46)
        Me.Controls.Add(Me.imgsnake45)
        Me.Controls.Add(Me.imgsnake44)
        Me.Controls.Add(Me.imgsnake43)
        Me.Controls.Add(Me.imgsnake42)
        Me.Controls.Add(Me.imgsnake41)
        Me.Controls.Add(Me.imgsnake40)
        Me.Controls.Add(Me.imgsnake39)
        Me.Controls.Add(Me.imgsnake38)
        Me.Controls.Add(Me.imgsnake37)
        Me.Controls.Add(Me.imgsnake36)
        Me.Controls.Add(Me.imgsnake35)
        Me.Controls.Add(Me.imgsnake34)
        Me.Controls.Add(Me.imgsnake33)
        Me.Controls.Add(Me.imgsnake32)
        Me.Controls.Add(Me.imgsnake31)
        Me.Controls.Add(Me.imgsnake30)
        Me.Controls.Add(Me.imgsnake29)
        Me.Controls.Add(Me.imgsnake28)
        Me.Controls.Add(Me.imgsnake27)
        Me.Controls.Add(Me.imgsnake26)
        Me.Controls.Add(Me.imgsnake25)
        Me.Controls.Add(Me.imgsnake24)
        Me.Controls.Add(Me.imgsnake23)
        Me.Controls.Add(Me.imgsnake22)
        Me.Controls.Add(Me.imgsnake21)
        Me.Controls.Add(Me.imgsnake20)
        Me.Controls.Add(Me.imgsnake19)
        Me.Controls.Add(Me.imgsnake18)
        Me.Controls.Add(Me.imgsnake17)
        Me.Controls.Add(Me.imgsnake16)
        Me.Controls.Add(Me.imgsnake15)
        Me.Controls.Add(Me.imgsnake14)
        Me.Controls.Add(Me.imgsnake13)
        Me.Controls.Add(Me.imgsnake12)
        Me.Controls.Add(Me.imgsnake11)
        Me.Controls.Add(Me.imgsnake10)
        Me.Controls.Add(Me.imgsnake9)
        Me.Controls.Add(Me.imgsnake8)
        Me.Controls.Add(Me.imgsnake7)
        Me.Controls.Add(Me.UserNamelbl)
        Me.Controls.Add(Me.numtotscore)
        Me.Controls.Add(Me.totscore)
        Me.Controls.Add(Me.numprevscore)
        Me.Controls.Add(Me.prevscore)
        Me.Controls.Add(Me.curscore)
        Me.Controls.Add(Me.numcurscore)
        Me.Controls.Add(Me.Datelbl)
        Me.Controls.Add(Me.Timelbl)
        Me.Controls.Add(Me.LocalNameInsertlbl)
        Me.Controls.Add(Me.imgsnake6)
        Me.Controls.Add(Me.imgsnake5)
        Me.Controls.Add(Me.imgsnake4)
        Me.Controls.Add(Me.imgsnake3)
        Me.Controls.Add(Me.imgsnake2)
        Me.Controls.Add(Me.leftwall)
        Me.Controls.Add(Me.bottomwall)
        Me.Controls.Add(Me.rightwall)
        Me.Controls.Add(Me.topwall)
        Me.Controls.Add(Me.Apple)
        Me.Controls.Add(Me.imgsnake)
        Me.Controls.Add(Me.Foodarea)
        Me.Controls.Add(Me.background)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SnakeX_Single_Player"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SnakeX: Single Player"
        CType(Me.Rock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Banana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Strawberries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Redgrapes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Watermelon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftwall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bottomwall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rightwall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.topwall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Foodarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.background, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents P1movement As System.Windows.Forms.Timer
    Friend WithEvents imgsnake As System.Windows.Forms.PictureBox
    Friend WithEvents Apple As System.Windows.Forms.PictureBox
    Friend WithEvents topwall As System.Windows.Forms.PictureBox
    Friend WithEvents rightwall As System.Windows.Forms.PictureBox
    Friend WithEvents bottomwall As System.Windows.Forms.PictureBox
    Friend WithEvents leftwall As System.Windows.Forms.PictureBox
    Friend WithEvents Foodarea As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake6 As System.Windows.Forms.PictureBox
    Friend WithEvents LocalNameInsertlbl As System.Windows.Forms.Label
    Friend WithEvents Timelbl As System.Windows.Forms.Label
    Friend WithEvents Datelbl As System.Windows.Forms.Label
    Friend WithEvents RefreshLocalClock As System.Windows.Forms.Timer
    Friend WithEvents numcurscore As System.Windows.Forms.Label
    Friend WithEvents curscore As System.Windows.Forms.Label
    Friend WithEvents prevscore As System.Windows.Forms.Label
    Friend WithEvents numprevscore As System.Windows.Forms.Label
    Friend WithEvents totscore As System.Windows.Forms.Label
    Friend WithEvents numtotscore As System.Windows.Forms.Label
    Friend WithEvents UserNamelbl As System.Windows.Forms.Label
    Friend WithEvents imgsnake11 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake10 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake9 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake7 As System.Windows.Forms.PictureBox
    Friend WithEvents Basic_Score As System.Windows.Forms.Timer
    Friend WithEvents background As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake21 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake20 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake19 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake18 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake17 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake16 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake15 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake14 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake13 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake12 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake31 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake30 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake29 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake28 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake27 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake26 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake25 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake24 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake23 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake22 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake41 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake40 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake39 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake38 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake37 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake36 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake35 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake34 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake33 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake32 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake51 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake50 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake49 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake48 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake47 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake46 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake45 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake44 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake43 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake42 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake52 As System.Windows.Forms.PictureBox
    Friend WithEvents highscorelbl As System.Windows.Forms.Label
    Friend WithEvents numhighscore As System.Windows.Forms.Label
    Friend WithEvents Banana As System.Windows.Forms.PictureBox
    Friend WithEvents Orange As System.Windows.Forms.PictureBox
    Friend WithEvents Watermelon As System.Windows.Forms.PictureBox
    Friend WithEvents Redgrapes As System.Windows.Forms.PictureBox
    Friend WithEvents Strawberries As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MinimiseBtn As System.Windows.Forms.PictureBox
    Friend WithEvents CloseBtn As System.Windows.Forms.PictureBox
    Friend WithEvents Rock As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateLastPlayedlbl As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
