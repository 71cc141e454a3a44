Partial Class SnakeX_Two_Player_Battle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SnakeX_Two_Player_Battle))
        Me.numP2prevscore = New System.Windows.Forms.Label
        Me.P2prevscore = New System.Windows.Forms.Label
        Me.numP2HS = New System.Windows.Forms.Label
        Me.numP2CS = New System.Windows.Forms.Label
        Me.P2HS = New System.Windows.Forms.Label
        Me.P2CS = New System.Windows.Forms.Label
        Me.numP1HS = New System.Windows.Forms.Label
        Me.P1HS = New System.Windows.Forms.Label
        Me.numP1CS = New System.Windows.Forms.Label
        Me.numP1prevscore = New System.Windows.Forms.Label
        Me.P1prevscore = New System.Windows.Forms.Label
        Me.P1CS = New System.Windows.Forms.Label
        Me.Timelbl = New System.Windows.Forms.Label
        Me.Datelbl = New System.Windows.Forms.Label
        Me.P2_basic_score = New System.Windows.Forms.Timer(Me.components)
        Me.P1movement = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshLocalClock = New System.Windows.Forms.Timer(Me.components)
        Me.P1_basic_score = New System.Windows.Forms.Timer(Me.components)
        Me.P2movement = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateLastPlayedlbl = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.P2Rock = New System.Windows.Forms.PictureBox
        Me.P1Rock = New System.Windows.Forms.PictureBox
        Me.Closebtn = New System.Windows.Forms.PictureBox
        Me.MinimiseBtn = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.P2strawberries = New System.Windows.Forms.PictureBox
        Me.P2redgrapes = New System.Windows.Forms.PictureBox
        Me.P2watermelon = New System.Windows.Forms.PictureBox
        Me.P2Orange = New System.Windows.Forms.PictureBox
        Me.P2banana = New System.Windows.Forms.PictureBox
        Me.P2Apple = New System.Windows.Forms.PictureBox
        Me.P2imgsnake = New System.Windows.Forms.PictureBox
        Me.P2imgsnake52 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake51 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake49 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake50 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake48 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake47 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake46 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake45 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake44 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake43 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake42 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake41 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake40 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake39 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake38 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake37 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake36 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake35 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake34 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake33 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake32 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake31 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake30 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake29 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake27 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake28 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake26 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake25 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake24 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake23 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake22 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake21 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake20 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake19 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake18 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake17 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake16 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake15 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake14 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake13 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake12 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake11 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake10 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake9 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake8 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake7 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake6 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake5 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake4 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake3 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake2 = New System.Windows.Forms.PictureBox
        Me.P1Strawberries = New System.Windows.Forms.PictureBox
        Me.P1Redgrapes = New System.Windows.Forms.PictureBox
        Me.P1Watermelon = New System.Windows.Forms.PictureBox
        Me.P1Orange = New System.Windows.Forms.PictureBox
        Me.P1Banana = New System.Windows.Forms.PictureBox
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
        Me.imgsnake12 = New System.Windows.Forms.PictureBox
        Me.imgsnake14 = New System.Windows.Forms.PictureBox
        Me.imgsnake13 = New System.Windows.Forms.PictureBox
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
        Me.P1Apple = New System.Windows.Forms.PictureBox
        Me.imgsnake = New System.Windows.Forms.PictureBox
        Me.SplitWall = New System.Windows.Forms.PictureBox
        Me.P2Foodarea = New System.Windows.Forms.PictureBox
        Me.P2background = New System.Windows.Forms.PictureBox
        Me.P2Gameover = New System.Windows.Forms.PictureBox
        Me.P1Foodarea = New System.Windows.Forms.PictureBox
        Me.P1background = New System.Windows.Forms.PictureBox
        Me.P1Gameover = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.P1GameoverPicBox = New System.Windows.Forms.PictureBox
        Me.P2GameoverPicBox = New System.Windows.Forms.PictureBox
        CType(Me.P2Rock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Rock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Closebtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2strawberries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2redgrapes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2watermelon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2banana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2Apple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Strawberries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Redgrapes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Watermelon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Banana, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.imgsnake12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake13, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.P1Apple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitWall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2Foodarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2background, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2Gameover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Foodarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1background, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Gameover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1GameoverPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2GameoverPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numP2prevscore
        '
        Me.numP2prevscore.AutoSize = True
        Me.numP2prevscore.Font = New System.Drawing.Font("Papyrus", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP2prevscore.Location = New System.Drawing.Point(1137, 244)
        Me.numP2prevscore.Name = "numP2prevscore"
        Me.numP2prevscore.Size = New System.Drawing.Size(27, 33)
        Me.numP2prevscore.TabIndex = 499
        Me.numP2prevscore.Text = "0"
        '
        'P2prevscore
        '
        Me.P2prevscore.AutoSize = True
        Me.P2prevscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2prevscore.ForeColor = System.Drawing.Color.Gray
        Me.P2prevscore.Location = New System.Drawing.Point(988, 250)
        Me.P2prevscore.Name = "P2prevscore"
        Me.P2prevscore.Size = New System.Drawing.Size(146, 20)
        Me.P2prevscore.TabIndex = 497
        Me.P2prevscore.Text = "P2: Previous Score:"
        '
        'numP2HS
        '
        Me.numP2HS.AutoSize = True
        Me.numP2HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP2HS.ForeColor = System.Drawing.Color.Brown
        Me.numP2HS.Location = New System.Drawing.Point(1159, 209)
        Me.numP2HS.Name = "numP2HS"
        Me.numP2HS.Size = New System.Drawing.Size(26, 29)
        Me.numP2HS.TabIndex = 494
        Me.numP2HS.Text = "0"
        '
        'numP2CS
        '
        Me.numP2CS.AutoSize = True
        Me.numP2CS.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP2CS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numP2CS.Location = New System.Drawing.Point(1153, 166)
        Me.numP2CS.Name = "numP2CS"
        Me.numP2CS.Size = New System.Drawing.Size(32, 33)
        Me.numP2CS.TabIndex = 493
        Me.numP2CS.Text = "0"
        '
        'P2HS
        '
        Me.P2HS.AutoSize = True
        Me.P2HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2HS.ForeColor = System.Drawing.Color.Indigo
        Me.P2HS.Location = New System.Drawing.Point(988, 209)
        Me.P2HS.Name = "P2HS"
        Me.P2HS.Size = New System.Drawing.Size(156, 20)
        Me.P2HS.TabIndex = 492
        Me.P2HS.Text = "Player 2: High Score:"
        '
        'P2CS
        '
        Me.P2CS.AutoSize = True
        Me.P2CS.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2CS.Location = New System.Drawing.Point(986, 172)
        Me.P2CS.Name = "P2CS"
        Me.P2CS.Size = New System.Drawing.Size(161, 20)
        Me.P2CS.TabIndex = 491
        Me.P2CS.Text = "Player 2: Current Score:"
        '
        'numP1HS
        '
        Me.numP1HS.AutoSize = True
        Me.numP1HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP1HS.ForeColor = System.Drawing.Color.Brown
        Me.numP1HS.Location = New System.Drawing.Point(1149, 85)
        Me.numP1HS.Name = "numP1HS"
        Me.numP1HS.Size = New System.Drawing.Size(26, 29)
        Me.numP1HS.TabIndex = 432
        Me.numP1HS.Text = "0"
        '
        'P1HS
        '
        Me.P1HS.AutoSize = True
        Me.P1HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1HS.ForeColor = System.Drawing.Color.Indigo
        Me.P1HS.Location = New System.Drawing.Point(983, 85)
        Me.P1HS.Name = "P1HS"
        Me.P1HS.Size = New System.Drawing.Size(156, 20)
        Me.P1HS.TabIndex = 431
        Me.P1HS.Text = "Player 1: High Score:"
        '
        'numP1CS
        '
        Me.numP1CS.AutoSize = True
        Me.numP1CS.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP1CS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numP1CS.Location = New System.Drawing.Point(1148, 37)
        Me.numP1CS.Name = "numP1CS"
        Me.numP1CS.Size = New System.Drawing.Size(32, 33)
        Me.numP1CS.TabIndex = 378
        Me.numP1CS.Text = "0"
        '
        'numP1prevscore
        '
        Me.numP1prevscore.AutoSize = True
        Me.numP1prevscore.Font = New System.Drawing.Font("Papyrus", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP1prevscore.Location = New System.Drawing.Point(1138, 121)
        Me.numP1prevscore.Name = "numP1prevscore"
        Me.numP1prevscore.Size = New System.Drawing.Size(27, 33)
        Me.numP1prevscore.TabIndex = 381
        Me.numP1prevscore.Text = "0"
        '
        'P1prevscore
        '
        Me.P1prevscore.AutoSize = True
        Me.P1prevscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1prevscore.ForeColor = System.Drawing.Color.Gray
        Me.P1prevscore.Location = New System.Drawing.Point(986, 124)
        Me.P1prevscore.Name = "P1prevscore"
        Me.P1prevscore.Size = New System.Drawing.Size(146, 20)
        Me.P1prevscore.TabIndex = 380
        Me.P1prevscore.Text = "P1: Previous Score:"
        '
        'P1CS
        '
        Me.P1CS.AutoSize = True
        Me.P1CS.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1CS.Location = New System.Drawing.Point(983, 48)
        Me.P1CS.Name = "P1CS"
        Me.P1CS.Size = New System.Drawing.Size(159, 20)
        Me.P1CS.TabIndex = 379
        Me.P1CS.Text = "Player 1: Current Score:"
        '
        'Timelbl
        '
        Me.Timelbl.AutoSize = True
        Me.Timelbl.Font = New System.Drawing.Font("OCR A Extended", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timelbl.Location = New System.Drawing.Point(1161, 735)
        Me.Timelbl.Name = "Timelbl"
        Me.Timelbl.Size = New System.Drawing.Size(61, 14)
        Me.Timelbl.TabIndex = 376
        Me.Timelbl.Text = "Label2"
        '
        'Datelbl
        '
        Me.Datelbl.AutoSize = True
        Me.Datelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datelbl.ForeColor = System.Drawing.Color.Blue
        Me.Datelbl.Location = New System.Drawing.Point(973, 731)
        Me.Datelbl.Name = "Datelbl"
        Me.Datelbl.Size = New System.Drawing.Size(51, 18)
        Me.Datelbl.TabIndex = 377
        Me.Datelbl.Text = "Label3"
        '
        'P2_basic_score
        '
        Me.P2_basic_score.Interval = 2000
        '
        'P1movement
        '
        '
        'RefreshLocalClock
        '
        '
        'P1_basic_score
        '
        Me.P1_basic_score.Interval = 2000
        '
        'P2movement
        '
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, -1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 19)
        Me.Label4.TabIndex = 516
        Me.Label4.Text = "SnakeX: Two Player: Battle"
        '
        'DateLastPlayedlbl
        '
        Me.DateLastPlayedlbl.AutoSize = True
        Me.DateLastPlayedlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLastPlayedlbl.ForeColor = System.Drawing.Color.Blue
        Me.DateLastPlayedlbl.Location = New System.Drawing.Point(1096, 683)
        Me.DateLastPlayedlbl.Name = "DateLastPlayedlbl"
        Me.DateLastPlayedlbl.Size = New System.Drawing.Size(51, 18)
        Me.DateLastPlayedlbl.TabIndex = 518
        Me.DateLastPlayedlbl.Text = "Label3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(973, 683)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 18)
        Me.Label1.TabIndex = 517
        Me.Label1.Text = "Date Last Played:"
        '
        'P2Rock
        '
        Me.P2Rock.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2Rock.BackgroundImage = CType(resources.GetObject("P2Rock.BackgroundImage"), System.Drawing.Image)
        Me.P2Rock.Image = CType(resources.GetObject("P2Rock.Image"), System.Drawing.Image)
        Me.P2Rock.Location = New System.Drawing.Point(590, 473)
        Me.P2Rock.Name = "P2Rock"
        Me.P2Rock.Size = New System.Drawing.Size(20, 20)
        Me.P2Rock.TabIndex = 520
        Me.P2Rock.TabStop = False
        '
        'P1Rock
        '
        Me.P1Rock.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Rock.BackgroundImage = CType(resources.GetObject("P1Rock.BackgroundImage"), System.Drawing.Image)
        Me.P1Rock.Image = CType(resources.GetObject("P1Rock.Image"), System.Drawing.Image)
        Me.P1Rock.Location = New System.Drawing.Point(648, 261)
        Me.P1Rock.Name = "P1Rock"
        Me.P1Rock.Size = New System.Drawing.Size(20, 20)
        Me.P1Rock.TabIndex = 519
        Me.P1Rock.TabStop = False
        '
        'Closebtn
        '
        Me.Closebtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Closebtn.Image = CType(resources.GetObject("Closebtn.Image"), System.Drawing.Image)
        Me.Closebtn.Location = New System.Drawing.Point(1234, 0)
        Me.Closebtn.Name = "Closebtn"
        Me.Closebtn.Size = New System.Drawing.Size(30, 15)
        Me.Closebtn.TabIndex = 514
        Me.Closebtn.TabStop = False
        '
        'MinimiseBtn
        '
        Me.MinimiseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinimiseBtn.Image = CType(resources.GetObject("MinimiseBtn.Image"), System.Drawing.Image)
        Me.MinimiseBtn.Location = New System.Drawing.Point(1198, 0)
        Me.MinimiseBtn.Name = "MinimiseBtn"
        Me.MinimiseBtn.Size = New System.Drawing.Size(30, 15)
        Me.MinimiseBtn.TabIndex = 515
        Me.MinimiseBtn.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Teal
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1276, 19)
        Me.PictureBox1.TabIndex = 513
        Me.PictureBox1.TabStop = False
        '
        'P2strawberries
        '
        Me.P2strawberries.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2strawberries.BackgroundImage = CType(resources.GetObject("P2strawberries.BackgroundImage"), System.Drawing.Image)
        Me.P2strawberries.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P2strawberries.Location = New System.Drawing.Point(520, 626)
        Me.P2strawberries.Name = "P2strawberries"
        Me.P2strawberries.Size = New System.Drawing.Size(25, 23)
        Me.P2strawberries.TabIndex = 510
        Me.P2strawberries.TabStop = False
        '
        'P2redgrapes
        '
        Me.P2redgrapes.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2redgrapes.BackgroundImage = CType(resources.GetObject("P2redgrapes.BackgroundImage"), System.Drawing.Image)
        Me.P2redgrapes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P2redgrapes.Location = New System.Drawing.Point(329, 683)
        Me.P2redgrapes.Name = "P2redgrapes"
        Me.P2redgrapes.Size = New System.Drawing.Size(25, 29)
        Me.P2redgrapes.TabIndex = 509
        Me.P2redgrapes.TabStop = False
        '
        'P2watermelon
        '
        Me.P2watermelon.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2watermelon.BackgroundImage = CType(resources.GetObject("P2watermelon.BackgroundImage"), System.Drawing.Image)
        Me.P2watermelon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P2watermelon.Location = New System.Drawing.Point(837, 438)
        Me.P2watermelon.Name = "P2watermelon"
        Me.P2watermelon.Size = New System.Drawing.Size(34, 23)
        Me.P2watermelon.TabIndex = 508
        Me.P2watermelon.TabStop = False
        '
        'P2Orange
        '
        Me.P2Orange.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2Orange.BackgroundImage = CType(resources.GetObject("P2Orange.BackgroundImage"), System.Drawing.Image)
        Me.P2Orange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P2Orange.Location = New System.Drawing.Point(602, 605)
        Me.P2Orange.Name = "P2Orange"
        Me.P2Orange.Size = New System.Drawing.Size(25, 24)
        Me.P2Orange.TabIndex = 507
        Me.P2Orange.TabStop = False
        '
        'P2banana
        '
        Me.P2banana.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2banana.BackgroundImage = CType(resources.GetObject("P2banana.BackgroundImage"), System.Drawing.Image)
        Me.P2banana.Location = New System.Drawing.Point(155, 637)
        Me.P2banana.Name = "P2banana"
        Me.P2banana.Size = New System.Drawing.Size(34, 24)
        Me.P2banana.TabIndex = 506
        Me.P2banana.TabStop = False
        '
        'P2Apple
        '
        Me.P2Apple.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2Apple.BackgroundImage = CType(resources.GetObject("P2Apple.BackgroundImage"), System.Drawing.Image)
        Me.P2Apple.Location = New System.Drawing.Point(464, 457)
        Me.P2Apple.Name = "P2Apple"
        Me.P2Apple.Size = New System.Drawing.Size(20, 20)
        Me.P2Apple.TabIndex = 505
        Me.P2Apple.TabStop = False
        '
        'P2imgsnake
        '
        Me.P2imgsnake.BackColor = System.Drawing.Color.Cyan
        Me.P2imgsnake.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P2imgsnake.InitialImage = CType(resources.GetObject("P2imgsnake.InitialImage"), System.Drawing.Image)
        Me.P2imgsnake.Location = New System.Drawing.Point(249, 467)
        Me.P2imgsnake.Name = "P2imgsnake"
        Me.P2imgsnake.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake.TabIndex = 439
        Me.P2imgsnake.TabStop = False
        '
        'P2imgsnake52
        '
        Me.P2imgsnake52.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake52.Image = CType(resources.GetObject("P2imgsnake52.Image"), System.Drawing.Image)
        Me.P2imgsnake52.Location = New System.Drawing.Point(861, 675)
        Me.P2imgsnake52.Name = "P2imgsnake52"
        Me.P2imgsnake52.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake52.TabIndex = 490
        Me.P2imgsnake52.TabStop = False
        '
        'P2imgsnake51
        '
        Me.P2imgsnake51.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake51.Image = CType(resources.GetObject("P2imgsnake51.Image"), System.Drawing.Image)
        Me.P2imgsnake51.Location = New System.Drawing.Point(853, 667)
        Me.P2imgsnake51.Name = "P2imgsnake51"
        Me.P2imgsnake51.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake51.TabIndex = 489
        Me.P2imgsnake51.TabStop = False
        '
        'P2imgsnake49
        '
        Me.P2imgsnake49.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake49.Image = CType(resources.GetObject("P2imgsnake49.Image"), System.Drawing.Image)
        Me.P2imgsnake49.Location = New System.Drawing.Point(818, 683)
        Me.P2imgsnake49.Name = "P2imgsnake49"
        Me.P2imgsnake49.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake49.TabIndex = 488
        Me.P2imgsnake49.TabStop = False
        '
        'P2imgsnake50
        '
        Me.P2imgsnake50.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake50.Image = CType(resources.GetObject("P2imgsnake50.Image"), System.Drawing.Image)
        Me.P2imgsnake50.Location = New System.Drawing.Point(802, 651)
        Me.P2imgsnake50.Name = "P2imgsnake50"
        Me.P2imgsnake50.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake50.TabIndex = 487
        Me.P2imgsnake50.TabStop = False
        '
        'P2imgsnake48
        '
        Me.P2imgsnake48.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake48.Image = CType(resources.GetObject("P2imgsnake48.Image"), System.Drawing.Image)
        Me.P2imgsnake48.Location = New System.Drawing.Point(850, 699)
        Me.P2imgsnake48.Name = "P2imgsnake48"
        Me.P2imgsnake48.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake48.TabIndex = 486
        Me.P2imgsnake48.TabStop = False
        '
        'P2imgsnake47
        '
        Me.P2imgsnake47.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake47.Image = CType(resources.GetObject("P2imgsnake47.Image"), System.Drawing.Image)
        Me.P2imgsnake47.Location = New System.Drawing.Point(925, 715)
        Me.P2imgsnake47.Name = "P2imgsnake47"
        Me.P2imgsnake47.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake47.TabIndex = 485
        Me.P2imgsnake47.TabStop = False
        '
        'P2imgsnake46
        '
        Me.P2imgsnake46.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake46.Image = CType(resources.GetObject("P2imgsnake46.Image"), System.Drawing.Image)
        Me.P2imgsnake46.Location = New System.Drawing.Point(917, 707)
        Me.P2imgsnake46.Name = "P2imgsnake46"
        Me.P2imgsnake46.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake46.TabIndex = 484
        Me.P2imgsnake46.TabStop = False
        '
        'P2imgsnake45
        '
        Me.P2imgsnake45.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake45.Image = CType(resources.GetObject("P2imgsnake45.Image"), System.Drawing.Image)
        Me.P2imgsnake45.Location = New System.Drawing.Point(909, 699)
        Me.P2imgsnake45.Name = "P2imgsnake45"
        Me.P2imgsnake45.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake45.TabIndex = 483
        Me.P2imgsnake45.TabStop = False
        '
        'P2imgsnake44
        '
        Me.P2imgsnake44.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake44.Image = CType(resources.GetObject("P2imgsnake44.Image"), System.Drawing.Image)
        Me.P2imgsnake44.Location = New System.Drawing.Point(901, 691)
        Me.P2imgsnake44.Name = "P2imgsnake44"
        Me.P2imgsnake44.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake44.TabIndex = 482
        Me.P2imgsnake44.TabStop = False
        '
        'P2imgsnake43
        '
        Me.P2imgsnake43.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake43.Image = CType(resources.GetObject("P2imgsnake43.Image"), System.Drawing.Image)
        Me.P2imgsnake43.Location = New System.Drawing.Point(893, 683)
        Me.P2imgsnake43.Name = "P2imgsnake43"
        Me.P2imgsnake43.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake43.TabIndex = 481
        Me.P2imgsnake43.TabStop = False
        '
        'P2imgsnake42
        '
        Me.P2imgsnake42.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake42.Image = CType(resources.GetObject("P2imgsnake42.Image"), System.Drawing.Image)
        Me.P2imgsnake42.Location = New System.Drawing.Point(885, 675)
        Me.P2imgsnake42.Name = "P2imgsnake42"
        Me.P2imgsnake42.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake42.TabIndex = 480
        Me.P2imgsnake42.TabStop = False
        '
        'P2imgsnake41
        '
        Me.P2imgsnake41.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake41.Image = CType(resources.GetObject("P2imgsnake41.Image"), System.Drawing.Image)
        Me.P2imgsnake41.Location = New System.Drawing.Point(877, 667)
        Me.P2imgsnake41.Name = "P2imgsnake41"
        Me.P2imgsnake41.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake41.TabIndex = 479
        Me.P2imgsnake41.TabStop = False
        '
        'P2imgsnake40
        '
        Me.P2imgsnake40.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake40.Image = CType(resources.GetObject("P2imgsnake40.Image"), System.Drawing.Image)
        Me.P2imgsnake40.Location = New System.Drawing.Point(869, 659)
        Me.P2imgsnake40.Name = "P2imgsnake40"
        Me.P2imgsnake40.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake40.TabIndex = 478
        Me.P2imgsnake40.TabStop = False
        '
        'P2imgsnake39
        '
        Me.P2imgsnake39.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake39.Image = CType(resources.GetObject("P2imgsnake39.Image"), System.Drawing.Image)
        Me.P2imgsnake39.Location = New System.Drawing.Point(901, 587)
        Me.P2imgsnake39.Name = "P2imgsnake39"
        Me.P2imgsnake39.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake39.TabIndex = 477
        Me.P2imgsnake39.TabStop = False
        '
        'P2imgsnake38
        '
        Me.P2imgsnake38.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake38.Image = CType(resources.GetObject("P2imgsnake38.Image"), System.Drawing.Image)
        Me.P2imgsnake38.Location = New System.Drawing.Point(893, 579)
        Me.P2imgsnake38.Name = "P2imgsnake38"
        Me.P2imgsnake38.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake38.TabIndex = 476
        Me.P2imgsnake38.TabStop = False
        '
        'P2imgsnake37
        '
        Me.P2imgsnake37.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake37.Image = CType(resources.GetObject("P2imgsnake37.Image"), System.Drawing.Image)
        Me.P2imgsnake37.Location = New System.Drawing.Point(877, 571)
        Me.P2imgsnake37.Name = "P2imgsnake37"
        Me.P2imgsnake37.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake37.TabIndex = 475
        Me.P2imgsnake37.TabStop = False
        '
        'P2imgsnake36
        '
        Me.P2imgsnake36.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake36.Image = CType(resources.GetObject("P2imgsnake36.Image"), System.Drawing.Image)
        Me.P2imgsnake36.Location = New System.Drawing.Point(869, 563)
        Me.P2imgsnake36.Name = "P2imgsnake36"
        Me.P2imgsnake36.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake36.TabIndex = 474
        Me.P2imgsnake36.TabStop = False
        '
        'P2imgsnake35
        '
        Me.P2imgsnake35.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake35.Image = CType(resources.GetObject("P2imgsnake35.Image"), System.Drawing.Image)
        Me.P2imgsnake35.Location = New System.Drawing.Point(941, 675)
        Me.P2imgsnake35.Name = "P2imgsnake35"
        Me.P2imgsnake35.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake35.TabIndex = 473
        Me.P2imgsnake35.TabStop = False
        '
        'P2imgsnake34
        '
        Me.P2imgsnake34.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake34.Image = CType(resources.GetObject("P2imgsnake34.Image"), System.Drawing.Image)
        Me.P2imgsnake34.Location = New System.Drawing.Point(933, 667)
        Me.P2imgsnake34.Name = "P2imgsnake34"
        Me.P2imgsnake34.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake34.TabIndex = 472
        Me.P2imgsnake34.TabStop = False
        '
        'P2imgsnake33
        '
        Me.P2imgsnake33.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake33.Image = CType(resources.GetObject("P2imgsnake33.Image"), System.Drawing.Image)
        Me.P2imgsnake33.Location = New System.Drawing.Point(925, 659)
        Me.P2imgsnake33.Name = "P2imgsnake33"
        Me.P2imgsnake33.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake33.TabIndex = 471
        Me.P2imgsnake33.TabStop = False
        '
        'P2imgsnake32
        '
        Me.P2imgsnake32.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake32.Image = CType(resources.GetObject("P2imgsnake32.Image"), System.Drawing.Image)
        Me.P2imgsnake32.Location = New System.Drawing.Point(917, 651)
        Me.P2imgsnake32.Name = "P2imgsnake32"
        Me.P2imgsnake32.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake32.TabIndex = 470
        Me.P2imgsnake32.TabStop = False
        '
        'P2imgsnake31
        '
        Me.P2imgsnake31.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake31.Image = CType(resources.GetObject("P2imgsnake31.Image"), System.Drawing.Image)
        Me.P2imgsnake31.Location = New System.Drawing.Point(909, 643)
        Me.P2imgsnake31.Name = "P2imgsnake31"
        Me.P2imgsnake31.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake31.TabIndex = 469
        Me.P2imgsnake31.TabStop = False
        '
        'P2imgsnake30
        '
        Me.P2imgsnake30.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake30.Image = CType(resources.GetObject("P2imgsnake30.Image"), System.Drawing.Image)
        Me.P2imgsnake30.Location = New System.Drawing.Point(901, 635)
        Me.P2imgsnake30.Name = "P2imgsnake30"
        Me.P2imgsnake30.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake30.TabIndex = 468
        Me.P2imgsnake30.TabStop = False
        '
        'P2imgsnake29
        '
        Me.P2imgsnake29.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake29.Image = CType(resources.GetObject("P2imgsnake29.Image"), System.Drawing.Image)
        Me.P2imgsnake29.Location = New System.Drawing.Point(893, 627)
        Me.P2imgsnake29.Name = "P2imgsnake29"
        Me.P2imgsnake29.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake29.TabIndex = 467
        Me.P2imgsnake29.TabStop = False
        '
        'P2imgsnake27
        '
        Me.P2imgsnake27.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake27.Image = CType(resources.GetObject("P2imgsnake27.Image"), System.Drawing.Image)
        Me.P2imgsnake27.Location = New System.Drawing.Point(850, 619)
        Me.P2imgsnake27.Name = "P2imgsnake27"
        Me.P2imgsnake27.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake27.TabIndex = 466
        Me.P2imgsnake27.TabStop = False
        '
        'P2imgsnake28
        '
        Me.P2imgsnake28.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake28.Image = CType(resources.GetObject("P2imgsnake28.Image"), System.Drawing.Image)
        Me.P2imgsnake28.Location = New System.Drawing.Point(842, 611)
        Me.P2imgsnake28.Name = "P2imgsnake28"
        Me.P2imgsnake28.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake28.TabIndex = 465
        Me.P2imgsnake28.TabStop = False
        '
        'P2imgsnake26
        '
        Me.P2imgsnake26.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake26.Image = CType(resources.GetObject("P2imgsnake26.Image"), System.Drawing.Image)
        Me.P2imgsnake26.Location = New System.Drawing.Point(826, 595)
        Me.P2imgsnake26.Name = "P2imgsnake26"
        Me.P2imgsnake26.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake26.TabIndex = 464
        Me.P2imgsnake26.TabStop = False
        '
        'P2imgsnake25
        '
        Me.P2imgsnake25.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake25.Image = CType(resources.GetObject("P2imgsnake25.Image"), System.Drawing.Image)
        Me.P2imgsnake25.Location = New System.Drawing.Point(818, 587)
        Me.P2imgsnake25.Name = "P2imgsnake25"
        Me.P2imgsnake25.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake25.TabIndex = 463
        Me.P2imgsnake25.TabStop = False
        '
        'P2imgsnake24
        '
        Me.P2imgsnake24.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake24.Image = CType(resources.GetObject("P2imgsnake24.Image"), System.Drawing.Image)
        Me.P2imgsnake24.Location = New System.Drawing.Point(810, 579)
        Me.P2imgsnake24.Name = "P2imgsnake24"
        Me.P2imgsnake24.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake24.TabIndex = 462
        Me.P2imgsnake24.TabStop = False
        '
        'P2imgsnake23
        '
        Me.P2imgsnake23.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake23.Image = CType(resources.GetObject("P2imgsnake23.Image"), System.Drawing.Image)
        Me.P2imgsnake23.Location = New System.Drawing.Point(802, 571)
        Me.P2imgsnake23.Name = "P2imgsnake23"
        Me.P2imgsnake23.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake23.TabIndex = 461
        Me.P2imgsnake23.TabStop = False
        '
        'P2imgsnake22
        '
        Me.P2imgsnake22.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake22.Image = CType(resources.GetObject("P2imgsnake22.Image"), System.Drawing.Image)
        Me.P2imgsnake22.Location = New System.Drawing.Point(794, 563)
        Me.P2imgsnake22.Name = "P2imgsnake22"
        Me.P2imgsnake22.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake22.TabIndex = 460
        Me.P2imgsnake22.TabStop = False
        '
        'P2imgsnake21
        '
        Me.P2imgsnake21.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake21.Image = CType(resources.GetObject("P2imgsnake21.Image"), System.Drawing.Image)
        Me.P2imgsnake21.Location = New System.Drawing.Point(786, 555)
        Me.P2imgsnake21.Name = "P2imgsnake21"
        Me.P2imgsnake21.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake21.TabIndex = 459
        Me.P2imgsnake21.TabStop = False
        '
        'P2imgsnake20
        '
        Me.P2imgsnake20.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake20.Image = CType(resources.GetObject("P2imgsnake20.Image"), System.Drawing.Image)
        Me.P2imgsnake20.Location = New System.Drawing.Point(778, 547)
        Me.P2imgsnake20.Name = "P2imgsnake20"
        Me.P2imgsnake20.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake20.TabIndex = 458
        Me.P2imgsnake20.TabStop = False
        '
        'P2imgsnake19
        '
        Me.P2imgsnake19.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake19.Image = CType(resources.GetObject("P2imgsnake19.Image"), System.Drawing.Image)
        Me.P2imgsnake19.Location = New System.Drawing.Point(770, 539)
        Me.P2imgsnake19.Name = "P2imgsnake19"
        Me.P2imgsnake19.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake19.TabIndex = 457
        Me.P2imgsnake19.TabStop = False
        '
        'P2imgsnake18
        '
        Me.P2imgsnake18.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake18.Image = CType(resources.GetObject("P2imgsnake18.Image"), System.Drawing.Image)
        Me.P2imgsnake18.Location = New System.Drawing.Point(762, 531)
        Me.P2imgsnake18.Name = "P2imgsnake18"
        Me.P2imgsnake18.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake18.TabIndex = 456
        Me.P2imgsnake18.TabStop = False
        '
        'P2imgsnake17
        '
        Me.P2imgsnake17.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake17.Image = CType(resources.GetObject("P2imgsnake17.Image"), System.Drawing.Image)
        Me.P2imgsnake17.Location = New System.Drawing.Point(754, 523)
        Me.P2imgsnake17.Name = "P2imgsnake17"
        Me.P2imgsnake17.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake17.TabIndex = 455
        Me.P2imgsnake17.TabStop = False
        '
        'P2imgsnake16
        '
        Me.P2imgsnake16.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake16.Image = CType(resources.GetObject("P2imgsnake16.Image"), System.Drawing.Image)
        Me.P2imgsnake16.Location = New System.Drawing.Point(746, 515)
        Me.P2imgsnake16.Name = "P2imgsnake16"
        Me.P2imgsnake16.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake16.TabIndex = 454
        Me.P2imgsnake16.TabStop = False
        '
        'P2imgsnake15
        '
        Me.P2imgsnake15.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake15.Image = CType(resources.GetObject("P2imgsnake15.Image"), System.Drawing.Image)
        Me.P2imgsnake15.Location = New System.Drawing.Point(738, 507)
        Me.P2imgsnake15.Name = "P2imgsnake15"
        Me.P2imgsnake15.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake15.TabIndex = 453
        Me.P2imgsnake15.TabStop = False
        '
        'P2imgsnake14
        '
        Me.P2imgsnake14.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake14.Image = CType(resources.GetObject("P2imgsnake14.Image"), System.Drawing.Image)
        Me.P2imgsnake14.Location = New System.Drawing.Point(730, 499)
        Me.P2imgsnake14.Name = "P2imgsnake14"
        Me.P2imgsnake14.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake14.TabIndex = 452
        Me.P2imgsnake14.TabStop = False
        '
        'P2imgsnake13
        '
        Me.P2imgsnake13.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake13.Image = CType(resources.GetObject("P2imgsnake13.Image"), System.Drawing.Image)
        Me.P2imgsnake13.Location = New System.Drawing.Point(722, 491)
        Me.P2imgsnake13.Name = "P2imgsnake13"
        Me.P2imgsnake13.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake13.TabIndex = 451
        Me.P2imgsnake13.TabStop = False
        '
        'P2imgsnake12
        '
        Me.P2imgsnake12.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake12.Image = CType(resources.GetObject("P2imgsnake12.Image"), System.Drawing.Image)
        Me.P2imgsnake12.Location = New System.Drawing.Point(714, 483)
        Me.P2imgsnake12.Name = "P2imgsnake12"
        Me.P2imgsnake12.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake12.TabIndex = 450
        Me.P2imgsnake12.TabStop = False
        '
        'P2imgsnake11
        '
        Me.P2imgsnake11.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake11.Image = CType(resources.GetObject("P2imgsnake11.Image"), System.Drawing.Image)
        Me.P2imgsnake11.Location = New System.Drawing.Point(706, 475)
        Me.P2imgsnake11.Name = "P2imgsnake11"
        Me.P2imgsnake11.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake11.TabIndex = 449
        Me.P2imgsnake11.TabStop = False
        '
        'P2imgsnake10
        '
        Me.P2imgsnake10.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake10.Image = CType(resources.GetObject("P2imgsnake10.Image"), System.Drawing.Image)
        Me.P2imgsnake10.Location = New System.Drawing.Point(698, 467)
        Me.P2imgsnake10.Name = "P2imgsnake10"
        Me.P2imgsnake10.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake10.TabIndex = 448
        Me.P2imgsnake10.TabStop = False
        '
        'P2imgsnake9
        '
        Me.P2imgsnake9.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake9.Image = CType(resources.GetObject("P2imgsnake9.Image"), System.Drawing.Image)
        Me.P2imgsnake9.Location = New System.Drawing.Point(690, 459)
        Me.P2imgsnake9.Name = "P2imgsnake9"
        Me.P2imgsnake9.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake9.TabIndex = 447
        Me.P2imgsnake9.TabStop = False
        '
        'P2imgsnake8
        '
        Me.P2imgsnake8.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake8.Image = CType(resources.GetObject("P2imgsnake8.Image"), System.Drawing.Image)
        Me.P2imgsnake8.Location = New System.Drawing.Point(682, 451)
        Me.P2imgsnake8.Name = "P2imgsnake8"
        Me.P2imgsnake8.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake8.TabIndex = 446
        Me.P2imgsnake8.TabStop = False
        '
        'P2imgsnake7
        '
        Me.P2imgsnake7.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake7.Image = CType(resources.GetObject("P2imgsnake7.Image"), System.Drawing.Image)
        Me.P2imgsnake7.Location = New System.Drawing.Point(674, 443)
        Me.P2imgsnake7.Name = "P2imgsnake7"
        Me.P2imgsnake7.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake7.TabIndex = 445
        Me.P2imgsnake7.TabStop = False
        '
        'P2imgsnake6
        '
        Me.P2imgsnake6.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake6.Image = CType(resources.GetObject("P2imgsnake6.Image"), System.Drawing.Image)
        Me.P2imgsnake6.Location = New System.Drawing.Point(666, 435)
        Me.P2imgsnake6.Name = "P2imgsnake6"
        Me.P2imgsnake6.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake6.TabIndex = 444
        Me.P2imgsnake6.TabStop = False
        '
        'P2imgsnake5
        '
        Me.P2imgsnake5.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake5.Image = CType(resources.GetObject("P2imgsnake5.Image"), System.Drawing.Image)
        Me.P2imgsnake5.Location = New System.Drawing.Point(658, 427)
        Me.P2imgsnake5.Name = "P2imgsnake5"
        Me.P2imgsnake5.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake5.TabIndex = 443
        Me.P2imgsnake5.TabStop = False
        '
        'P2imgsnake4
        '
        Me.P2imgsnake4.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake4.Image = CType(resources.GetObject("P2imgsnake4.Image"), System.Drawing.Image)
        Me.P2imgsnake4.Location = New System.Drawing.Point(650, 419)
        Me.P2imgsnake4.Name = "P2imgsnake4"
        Me.P2imgsnake4.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake4.TabIndex = 442
        Me.P2imgsnake4.TabStop = False
        '
        'P2imgsnake3
        '
        Me.P2imgsnake3.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake3.Image = CType(resources.GetObject("P2imgsnake3.Image"), System.Drawing.Image)
        Me.P2imgsnake3.Location = New System.Drawing.Point(633, 427)
        Me.P2imgsnake3.Name = "P2imgsnake3"
        Me.P2imgsnake3.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake3.TabIndex = 441
        Me.P2imgsnake3.TabStop = False
        '
        'P2imgsnake2
        '
        Me.P2imgsnake2.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake2.Image = CType(resources.GetObject("P2imgsnake2.Image"), System.Drawing.Image)
        Me.P2imgsnake2.Location = New System.Drawing.Point(617, 419)
        Me.P2imgsnake2.Name = "P2imgsnake2"
        Me.P2imgsnake2.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake2.TabIndex = 440
        Me.P2imgsnake2.TabStop = False
        '
        'P1Strawberries
        '
        Me.P1Strawberries.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Strawberries.BackgroundImage = CType(resources.GetObject("P1Strawberries.BackgroundImage"), System.Drawing.Image)
        Me.P1Strawberries.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1Strawberries.Location = New System.Drawing.Point(464, 295)
        Me.P1Strawberries.Name = "P1Strawberries"
        Me.P1Strawberries.Size = New System.Drawing.Size(25, 23)
        Me.P1Strawberries.TabIndex = 437
        Me.P1Strawberries.TabStop = False
        '
        'P1Redgrapes
        '
        Me.P1Redgrapes.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Redgrapes.BackgroundImage = CType(resources.GetObject("P1Redgrapes.BackgroundImage"), System.Drawing.Image)
        Me.P1Redgrapes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1Redgrapes.Location = New System.Drawing.Point(290, 301)
        Me.P1Redgrapes.Name = "P1Redgrapes"
        Me.P1Redgrapes.Size = New System.Drawing.Size(25, 29)
        Me.P1Redgrapes.TabIndex = 436
        Me.P1Redgrapes.TabStop = False
        '
        'P1Watermelon
        '
        Me.P1Watermelon.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Watermelon.BackgroundImage = CType(resources.GetObject("P1Watermelon.BackgroundImage"), System.Drawing.Image)
        Me.P1Watermelon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1Watermelon.Location = New System.Drawing.Point(890, 59)
        Me.P1Watermelon.Name = "P1Watermelon"
        Me.P1Watermelon.Size = New System.Drawing.Size(34, 23)
        Me.P1Watermelon.TabIndex = 435
        Me.P1Watermelon.TabStop = False
        '
        'P1Orange
        '
        Me.P1Orange.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Orange.BackgroundImage = CType(resources.GetObject("P1Orange.BackgroundImage"), System.Drawing.Image)
        Me.P1Orange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1Orange.Location = New System.Drawing.Point(546, 274)
        Me.P1Orange.Name = "P1Orange"
        Me.P1Orange.Size = New System.Drawing.Size(25, 24)
        Me.P1Orange.TabIndex = 434
        Me.P1Orange.TabStop = False
        '
        'P1Banana
        '
        Me.P1Banana.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Banana.BackgroundImage = CType(resources.GetObject("P1Banana.BackgroundImage"), System.Drawing.Image)
        Me.P1Banana.Location = New System.Drawing.Point(99, 306)
        Me.P1Banana.Name = "P1Banana"
        Me.P1Banana.Size = New System.Drawing.Size(34, 24)
        Me.P1Banana.TabIndex = 433
        Me.P1Banana.TabStop = False
        '
        'imgsnake52
        '
        Me.imgsnake52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake52.Image = CType(resources.GetObject("imgsnake52.Image"), System.Drawing.Image)
        Me.imgsnake52.Location = New System.Drawing.Point(99, 183)
        Me.imgsnake52.Name = "imgsnake52"
        Me.imgsnake52.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake52.TabIndex = 430
        Me.imgsnake52.TabStop = False
        '
        'imgsnake51
        '
        Me.imgsnake51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake51.Image = CType(resources.GetObject("imgsnake51.Image"), System.Drawing.Image)
        Me.imgsnake51.Location = New System.Drawing.Point(115, 183)
        Me.imgsnake51.Name = "imgsnake51"
        Me.imgsnake51.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake51.TabIndex = 429
        Me.imgsnake51.TabStop = False
        '
        'imgsnake50
        '
        Me.imgsnake50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake50.Image = CType(resources.GetObject("imgsnake50.Image"), System.Drawing.Image)
        Me.imgsnake50.Location = New System.Drawing.Point(131, 183)
        Me.imgsnake50.Name = "imgsnake50"
        Me.imgsnake50.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake50.TabIndex = 428
        Me.imgsnake50.TabStop = False
        '
        'imgsnake49
        '
        Me.imgsnake49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake49.Image = CType(resources.GetObject("imgsnake49.Image"), System.Drawing.Image)
        Me.imgsnake49.Location = New System.Drawing.Point(147, 183)
        Me.imgsnake49.Name = "imgsnake49"
        Me.imgsnake49.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake49.TabIndex = 427
        Me.imgsnake49.TabStop = False
        '
        'imgsnake48
        '
        Me.imgsnake48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake48.Image = CType(resources.GetObject("imgsnake48.Image"), System.Drawing.Image)
        Me.imgsnake48.Location = New System.Drawing.Point(163, 183)
        Me.imgsnake48.Name = "imgsnake48"
        Me.imgsnake48.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake48.TabIndex = 426
        Me.imgsnake48.TabStop = False
        '
        'imgsnake47
        '
        Me.imgsnake47.BackColor = System.Drawing.Color.Lime
        Me.imgsnake47.Image = CType(resources.GetObject("imgsnake47.Image"), System.Drawing.Image)
        Me.imgsnake47.Location = New System.Drawing.Point(179, 183)
        Me.imgsnake47.Name = "imgsnake47"
        Me.imgsnake47.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake47.TabIndex = 425
        Me.imgsnake47.TabStop = False
        '
        'imgsnake46
        '
        Me.imgsnake46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake46.Image = CType(resources.GetObject("imgsnake46.Image"), System.Drawing.Image)
        Me.imgsnake46.Location = New System.Drawing.Point(195, 183)
        Me.imgsnake46.Name = "imgsnake46"
        Me.imgsnake46.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake46.TabIndex = 424
        Me.imgsnake46.TabStop = False
        '
        'imgsnake45
        '
        Me.imgsnake45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake45.Image = CType(resources.GetObject("imgsnake45.Image"), System.Drawing.Image)
        Me.imgsnake45.Location = New System.Drawing.Point(211, 183)
        Me.imgsnake45.Name = "imgsnake45"
        Me.imgsnake45.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake45.TabIndex = 423
        Me.imgsnake45.TabStop = False
        '
        'imgsnake44
        '
        Me.imgsnake44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake44.Image = CType(resources.GetObject("imgsnake44.Image"), System.Drawing.Image)
        Me.imgsnake44.Location = New System.Drawing.Point(227, 183)
        Me.imgsnake44.Name = "imgsnake44"
        Me.imgsnake44.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake44.TabIndex = 422
        Me.imgsnake44.TabStop = False
        '
        'imgsnake43
        '
        Me.imgsnake43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake43.Image = CType(resources.GetObject("imgsnake43.Image"), System.Drawing.Image)
        Me.imgsnake43.Location = New System.Drawing.Point(243, 183)
        Me.imgsnake43.Name = "imgsnake43"
        Me.imgsnake43.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake43.TabIndex = 421
        Me.imgsnake43.TabStop = False
        '
        'imgsnake42
        '
        Me.imgsnake42.BackColor = System.Drawing.Color.Lime
        Me.imgsnake42.Image = CType(resources.GetObject("imgsnake42.Image"), System.Drawing.Image)
        Me.imgsnake42.Location = New System.Drawing.Point(259, 183)
        Me.imgsnake42.Name = "imgsnake42"
        Me.imgsnake42.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake42.TabIndex = 420
        Me.imgsnake42.TabStop = False
        '
        'imgsnake41
        '
        Me.imgsnake41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake41.Image = CType(resources.GetObject("imgsnake41.Image"), System.Drawing.Image)
        Me.imgsnake41.Location = New System.Drawing.Point(115, 167)
        Me.imgsnake41.Name = "imgsnake41"
        Me.imgsnake41.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake41.TabIndex = 419
        Me.imgsnake41.TabStop = False
        '
        'imgsnake40
        '
        Me.imgsnake40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake40.Image = CType(resources.GetObject("imgsnake40.Image"), System.Drawing.Image)
        Me.imgsnake40.Location = New System.Drawing.Point(131, 167)
        Me.imgsnake40.Name = "imgsnake40"
        Me.imgsnake40.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake40.TabIndex = 418
        Me.imgsnake40.TabStop = False
        '
        'imgsnake39
        '
        Me.imgsnake39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake39.Image = CType(resources.GetObject("imgsnake39.Image"), System.Drawing.Image)
        Me.imgsnake39.Location = New System.Drawing.Point(147, 167)
        Me.imgsnake39.Name = "imgsnake39"
        Me.imgsnake39.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake39.TabIndex = 417
        Me.imgsnake39.TabStop = False
        '
        'imgsnake38
        '
        Me.imgsnake38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake38.Image = CType(resources.GetObject("imgsnake38.Image"), System.Drawing.Image)
        Me.imgsnake38.Location = New System.Drawing.Point(163, 167)
        Me.imgsnake38.Name = "imgsnake38"
        Me.imgsnake38.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake38.TabIndex = 416
        Me.imgsnake38.TabStop = False
        '
        'imgsnake37
        '
        Me.imgsnake37.BackColor = System.Drawing.Color.Lime
        Me.imgsnake37.Image = CType(resources.GetObject("imgsnake37.Image"), System.Drawing.Image)
        Me.imgsnake37.Location = New System.Drawing.Point(179, 167)
        Me.imgsnake37.Name = "imgsnake37"
        Me.imgsnake37.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake37.TabIndex = 415
        Me.imgsnake37.TabStop = False
        '
        'imgsnake36
        '
        Me.imgsnake36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake36.Image = CType(resources.GetObject("imgsnake36.Image"), System.Drawing.Image)
        Me.imgsnake36.Location = New System.Drawing.Point(195, 167)
        Me.imgsnake36.Name = "imgsnake36"
        Me.imgsnake36.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake36.TabIndex = 414
        Me.imgsnake36.TabStop = False
        '
        'imgsnake35
        '
        Me.imgsnake35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake35.Image = CType(resources.GetObject("imgsnake35.Image"), System.Drawing.Image)
        Me.imgsnake35.Location = New System.Drawing.Point(211, 167)
        Me.imgsnake35.Name = "imgsnake35"
        Me.imgsnake35.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake35.TabIndex = 413
        Me.imgsnake35.TabStop = False
        '
        'imgsnake34
        '
        Me.imgsnake34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake34.Image = CType(resources.GetObject("imgsnake34.Image"), System.Drawing.Image)
        Me.imgsnake34.Location = New System.Drawing.Point(227, 167)
        Me.imgsnake34.Name = "imgsnake34"
        Me.imgsnake34.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake34.TabIndex = 412
        Me.imgsnake34.TabStop = False
        '
        'imgsnake33
        '
        Me.imgsnake33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake33.Image = CType(resources.GetObject("imgsnake33.Image"), System.Drawing.Image)
        Me.imgsnake33.Location = New System.Drawing.Point(243, 167)
        Me.imgsnake33.Name = "imgsnake33"
        Me.imgsnake33.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake33.TabIndex = 411
        Me.imgsnake33.TabStop = False
        '
        'imgsnake32
        '
        Me.imgsnake32.BackColor = System.Drawing.Color.Lime
        Me.imgsnake32.Image = CType(resources.GetObject("imgsnake32.Image"), System.Drawing.Image)
        Me.imgsnake32.Location = New System.Drawing.Point(259, 167)
        Me.imgsnake32.Name = "imgsnake32"
        Me.imgsnake32.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake32.TabIndex = 410
        Me.imgsnake32.TabStop = False
        '
        'imgsnake31
        '
        Me.imgsnake31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake31.Image = CType(resources.GetObject("imgsnake31.Image"), System.Drawing.Image)
        Me.imgsnake31.Location = New System.Drawing.Point(115, 151)
        Me.imgsnake31.Name = "imgsnake31"
        Me.imgsnake31.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake31.TabIndex = 409
        Me.imgsnake31.TabStop = False
        '
        'imgsnake30
        '
        Me.imgsnake30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake30.Image = CType(resources.GetObject("imgsnake30.Image"), System.Drawing.Image)
        Me.imgsnake30.Location = New System.Drawing.Point(131, 151)
        Me.imgsnake30.Name = "imgsnake30"
        Me.imgsnake30.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake30.TabIndex = 408
        Me.imgsnake30.TabStop = False
        '
        'imgsnake29
        '
        Me.imgsnake29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake29.Image = CType(resources.GetObject("imgsnake29.Image"), System.Drawing.Image)
        Me.imgsnake29.Location = New System.Drawing.Point(147, 151)
        Me.imgsnake29.Name = "imgsnake29"
        Me.imgsnake29.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake29.TabIndex = 407
        Me.imgsnake29.TabStop = False
        '
        'imgsnake28
        '
        Me.imgsnake28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake28.Image = CType(resources.GetObject("imgsnake28.Image"), System.Drawing.Image)
        Me.imgsnake28.Location = New System.Drawing.Point(163, 151)
        Me.imgsnake28.Name = "imgsnake28"
        Me.imgsnake28.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake28.TabIndex = 406
        Me.imgsnake28.TabStop = False
        '
        'imgsnake27
        '
        Me.imgsnake27.BackColor = System.Drawing.Color.Lime
        Me.imgsnake27.Image = CType(resources.GetObject("imgsnake27.Image"), System.Drawing.Image)
        Me.imgsnake27.Location = New System.Drawing.Point(179, 151)
        Me.imgsnake27.Name = "imgsnake27"
        Me.imgsnake27.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake27.TabIndex = 405
        Me.imgsnake27.TabStop = False
        '
        'imgsnake26
        '
        Me.imgsnake26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake26.Image = CType(resources.GetObject("imgsnake26.Image"), System.Drawing.Image)
        Me.imgsnake26.Location = New System.Drawing.Point(195, 151)
        Me.imgsnake26.Name = "imgsnake26"
        Me.imgsnake26.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake26.TabIndex = 404
        Me.imgsnake26.TabStop = False
        '
        'imgsnake25
        '
        Me.imgsnake25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake25.Image = CType(resources.GetObject("imgsnake25.Image"), System.Drawing.Image)
        Me.imgsnake25.Location = New System.Drawing.Point(211, 151)
        Me.imgsnake25.Name = "imgsnake25"
        Me.imgsnake25.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake25.TabIndex = 403
        Me.imgsnake25.TabStop = False
        '
        'imgsnake24
        '
        Me.imgsnake24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake24.Image = CType(resources.GetObject("imgsnake24.Image"), System.Drawing.Image)
        Me.imgsnake24.Location = New System.Drawing.Point(227, 151)
        Me.imgsnake24.Name = "imgsnake24"
        Me.imgsnake24.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake24.TabIndex = 402
        Me.imgsnake24.TabStop = False
        '
        'imgsnake23
        '
        Me.imgsnake23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake23.Image = CType(resources.GetObject("imgsnake23.Image"), System.Drawing.Image)
        Me.imgsnake23.Location = New System.Drawing.Point(243, 151)
        Me.imgsnake23.Name = "imgsnake23"
        Me.imgsnake23.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake23.TabIndex = 401
        Me.imgsnake23.TabStop = False
        '
        'imgsnake22
        '
        Me.imgsnake22.BackColor = System.Drawing.Color.Lime
        Me.imgsnake22.Image = CType(resources.GetObject("imgsnake22.Image"), System.Drawing.Image)
        Me.imgsnake22.Location = New System.Drawing.Point(259, 151)
        Me.imgsnake22.Name = "imgsnake22"
        Me.imgsnake22.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake22.TabIndex = 400
        Me.imgsnake22.TabStop = False
        '
        'imgsnake21
        '
        Me.imgsnake21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake21.Image = CType(resources.GetObject("imgsnake21.Image"), System.Drawing.Image)
        Me.imgsnake21.Location = New System.Drawing.Point(115, 135)
        Me.imgsnake21.Name = "imgsnake21"
        Me.imgsnake21.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake21.TabIndex = 399
        Me.imgsnake21.TabStop = False
        '
        'imgsnake20
        '
        Me.imgsnake20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake20.Image = CType(resources.GetObject("imgsnake20.Image"), System.Drawing.Image)
        Me.imgsnake20.Location = New System.Drawing.Point(131, 135)
        Me.imgsnake20.Name = "imgsnake20"
        Me.imgsnake20.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake20.TabIndex = 398
        Me.imgsnake20.TabStop = False
        '
        'imgsnake19
        '
        Me.imgsnake19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake19.Image = CType(resources.GetObject("imgsnake19.Image"), System.Drawing.Image)
        Me.imgsnake19.Location = New System.Drawing.Point(147, 135)
        Me.imgsnake19.Name = "imgsnake19"
        Me.imgsnake19.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake19.TabIndex = 397
        Me.imgsnake19.TabStop = False
        '
        'imgsnake18
        '
        Me.imgsnake18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake18.Image = CType(resources.GetObject("imgsnake18.Image"), System.Drawing.Image)
        Me.imgsnake18.Location = New System.Drawing.Point(163, 135)
        Me.imgsnake18.Name = "imgsnake18"
        Me.imgsnake18.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake18.TabIndex = 396
        Me.imgsnake18.TabStop = False
        '
        'imgsnake17
        '
        Me.imgsnake17.BackColor = System.Drawing.Color.Lime
        Me.imgsnake17.Image = CType(resources.GetObject("imgsnake17.Image"), System.Drawing.Image)
        Me.imgsnake17.Location = New System.Drawing.Point(179, 135)
        Me.imgsnake17.Name = "imgsnake17"
        Me.imgsnake17.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake17.TabIndex = 395
        Me.imgsnake17.TabStop = False
        '
        'imgsnake16
        '
        Me.imgsnake16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake16.Image = CType(resources.GetObject("imgsnake16.Image"), System.Drawing.Image)
        Me.imgsnake16.Location = New System.Drawing.Point(195, 135)
        Me.imgsnake16.Name = "imgsnake16"
        Me.imgsnake16.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake16.TabIndex = 394
        Me.imgsnake16.TabStop = False
        '
        'imgsnake15
        '
        Me.imgsnake15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake15.Image = CType(resources.GetObject("imgsnake15.Image"), System.Drawing.Image)
        Me.imgsnake15.Location = New System.Drawing.Point(211, 135)
        Me.imgsnake15.Name = "imgsnake15"
        Me.imgsnake15.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake15.TabIndex = 393
        Me.imgsnake15.TabStop = False
        '
        'imgsnake12
        '
        Me.imgsnake12.BackColor = System.Drawing.Color.Lime
        Me.imgsnake12.Image = CType(resources.GetObject("imgsnake12.Image"), System.Drawing.Image)
        Me.imgsnake12.Location = New System.Drawing.Point(259, 135)
        Me.imgsnake12.Name = "imgsnake12"
        Me.imgsnake12.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake12.TabIndex = 390
        Me.imgsnake12.TabStop = False
        '
        'imgsnake14
        '
        Me.imgsnake14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake14.Image = CType(resources.GetObject("imgsnake14.Image"), System.Drawing.Image)
        Me.imgsnake14.Location = New System.Drawing.Point(227, 135)
        Me.imgsnake14.Name = "imgsnake14"
        Me.imgsnake14.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake14.TabIndex = 392
        Me.imgsnake14.TabStop = False
        '
        'imgsnake13
        '
        Me.imgsnake13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake13.Image = CType(resources.GetObject("imgsnake13.Image"), System.Drawing.Image)
        Me.imgsnake13.Location = New System.Drawing.Point(243, 135)
        Me.imgsnake13.Name = "imgsnake13"
        Me.imgsnake13.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake13.TabIndex = 391
        Me.imgsnake13.TabStop = False
        '
        'imgsnake11
        '
        Me.imgsnake11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake11.Image = CType(resources.GetObject("imgsnake11.Image"), System.Drawing.Image)
        Me.imgsnake11.Location = New System.Drawing.Point(89, 106)
        Me.imgsnake11.Name = "imgsnake11"
        Me.imgsnake11.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake11.TabIndex = 387
        Me.imgsnake11.TabStop = False
        '
        'imgsnake10
        '
        Me.imgsnake10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake10.Image = CType(resources.GetObject("imgsnake10.Image"), System.Drawing.Image)
        Me.imgsnake10.Location = New System.Drawing.Point(105, 106)
        Me.imgsnake10.Name = "imgsnake10"
        Me.imgsnake10.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake10.TabIndex = 386
        Me.imgsnake10.TabStop = False
        '
        'imgsnake9
        '
        Me.imgsnake9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake9.Image = CType(resources.GetObject("imgsnake9.Image"), System.Drawing.Image)
        Me.imgsnake9.Location = New System.Drawing.Point(121, 106)
        Me.imgsnake9.Name = "imgsnake9"
        Me.imgsnake9.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake9.TabIndex = 385
        Me.imgsnake9.TabStop = False
        '
        'imgsnake8
        '
        Me.imgsnake8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake8.Image = CType(resources.GetObject("imgsnake8.Image"), System.Drawing.Image)
        Me.imgsnake8.Location = New System.Drawing.Point(137, 106)
        Me.imgsnake8.Name = "imgsnake8"
        Me.imgsnake8.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake8.TabIndex = 384
        Me.imgsnake8.TabStop = False
        '
        'imgsnake7
        '
        Me.imgsnake7.BackColor = System.Drawing.Color.Lime
        Me.imgsnake7.Image = CType(resources.GetObject("imgsnake7.Image"), System.Drawing.Image)
        Me.imgsnake7.Location = New System.Drawing.Point(153, 106)
        Me.imgsnake7.Name = "imgsnake7"
        Me.imgsnake7.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake7.TabIndex = 383
        Me.imgsnake7.TabStop = False
        '
        'imgsnake6
        '
        Me.imgsnake6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake6.Image = CType(resources.GetObject("imgsnake6.Image"), System.Drawing.Image)
        Me.imgsnake6.Location = New System.Drawing.Point(169, 106)
        Me.imgsnake6.Name = "imgsnake6"
        Me.imgsnake6.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake6.TabIndex = 375
        Me.imgsnake6.TabStop = False
        '
        'imgsnake5
        '
        Me.imgsnake5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake5.Image = CType(resources.GetObject("imgsnake5.Image"), System.Drawing.Image)
        Me.imgsnake5.Location = New System.Drawing.Point(185, 106)
        Me.imgsnake5.Name = "imgsnake5"
        Me.imgsnake5.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake5.TabIndex = 374
        Me.imgsnake5.TabStop = False
        '
        'imgsnake4
        '
        Me.imgsnake4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake4.Image = CType(resources.GetObject("imgsnake4.Image"), System.Drawing.Image)
        Me.imgsnake4.Location = New System.Drawing.Point(201, 106)
        Me.imgsnake4.Name = "imgsnake4"
        Me.imgsnake4.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake4.TabIndex = 373
        Me.imgsnake4.TabStop = False
        '
        'imgsnake3
        '
        Me.imgsnake3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake3.Image = CType(resources.GetObject("imgsnake3.Image"), System.Drawing.Image)
        Me.imgsnake3.Location = New System.Drawing.Point(217, 106)
        Me.imgsnake3.Name = "imgsnake3"
        Me.imgsnake3.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake3.TabIndex = 372
        Me.imgsnake3.TabStop = False
        '
        'imgsnake2
        '
        Me.imgsnake2.BackColor = System.Drawing.Color.Lime
        Me.imgsnake2.Image = CType(resources.GetObject("imgsnake2.Image"), System.Drawing.Image)
        Me.imgsnake2.Location = New System.Drawing.Point(233, 106)
        Me.imgsnake2.Name = "imgsnake2"
        Me.imgsnake2.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake2.TabIndex = 371
        Me.imgsnake2.TabStop = False
        '
        'leftwall
        '
        Me.leftwall.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.leftwall.Location = New System.Drawing.Point(0, 19)
        Me.leftwall.Name = "leftwall"
        Me.leftwall.Size = New System.Drawing.Size(10, 765)
        Me.leftwall.TabIndex = 370
        Me.leftwall.TabStop = False
        '
        'bottomwall
        '
        Me.bottomwall.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bottomwall.Location = New System.Drawing.Point(4, 774)
        Me.bottomwall.Name = "bottomwall"
        Me.bottomwall.Size = New System.Drawing.Size(963, 10)
        Me.bottomwall.TabIndex = 369
        Me.bottomwall.TabStop = False
        '
        'rightwall
        '
        Me.rightwall.BackColor = System.Drawing.Color.Red
        Me.rightwall.Location = New System.Drawing.Point(957, 29)
        Me.rightwall.Name = "rightwall"
        Me.rightwall.Size = New System.Drawing.Size(10, 755)
        Me.rightwall.TabIndex = 368
        Me.rightwall.TabStop = False
        '
        'topwall
        '
        Me.topwall.BackColor = System.Drawing.Color.Blue
        Me.topwall.Location = New System.Drawing.Point(3, 19)
        Me.topwall.Name = "topwall"
        Me.topwall.Size = New System.Drawing.Size(964, 10)
        Me.topwall.TabIndex = 367
        Me.topwall.TabStop = False
        '
        'P1Apple
        '
        Me.P1Apple.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Apple.BackgroundImage = CType(resources.GetObject("P1Apple.BackgroundImage"), System.Drawing.Image)
        Me.P1Apple.Location = New System.Drawing.Point(416, 122)
        Me.P1Apple.Name = "P1Apple"
        Me.P1Apple.Size = New System.Drawing.Size(20, 20)
        Me.P1Apple.TabIndex = 366
        Me.P1Apple.TabStop = False
        '
        'imgsnake
        '
        Me.imgsnake.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgsnake.Location = New System.Drawing.Point(249, 106)
        Me.imgsnake.Name = "imgsnake"
        Me.imgsnake.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake.TabIndex = 365
        Me.imgsnake.TabStop = False
        '
        'SplitWall
        '
        Me.SplitWall.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SplitWall.Location = New System.Drawing.Point(8, 394)
        Me.SplitWall.Name = "SplitWall"
        Me.SplitWall.Size = New System.Drawing.Size(951, 10)
        Me.SplitWall.TabIndex = 502
        Me.SplitWall.TabStop = False
        '
        'P2Foodarea
        '
        Me.P2Foodarea.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2Foodarea.Location = New System.Drawing.Point(37, 427)
        Me.P2Foodarea.Name = "P2Foodarea"
        Me.P2Foodarea.Size = New System.Drawing.Size(898, 322)
        Me.P2Foodarea.TabIndex = 438
        Me.P2Foodarea.TabStop = False
        '
        'P2background
        '
        Me.P2background.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2background.Location = New System.Drawing.Point(8, 394)
        Me.P2background.Name = "P2background"
        Me.P2background.Size = New System.Drawing.Size(951, 390)
        Me.P2background.TabIndex = 389
        Me.P2background.TabStop = False
        '
        'P2Gameover
        '
        Me.P2Gameover.BackColor = System.Drawing.Color.Maroon
        Me.P2Gameover.Image = My.Resources.Resources.P2_Gameover
        Me.P2Gameover.Location = New System.Drawing.Point(8, 400)
        Me.P2Gameover.Name = "P2Gameover"
        Me.P2Gameover.Size = New System.Drawing.Size(951, 374)
        Me.P2Gameover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P2Gameover.TabIndex = 512
        Me.P2Gameover.TabStop = False
        Me.P2Gameover.Visible = False
        '
        'P1Foodarea
        '
        Me.P1Foodarea.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1Foodarea.Location = New System.Drawing.Point(37, 48)
        Me.P1Foodarea.Name = "P1Foodarea"
        Me.P1Foodarea.Size = New System.Drawing.Size(898, 322)
        Me.P1Foodarea.TabIndex = 503
        Me.P1Foodarea.TabStop = False
        '
        'P1background
        '
        Me.P1background.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1background.Location = New System.Drawing.Point(8, 26)
        Me.P1background.Name = "P1background"
        Me.P1background.Size = New System.Drawing.Size(951, 368)
        Me.P1background.TabIndex = 504
        Me.P1background.TabStop = False
        '
        'P1Gameover
        '
        Me.P1Gameover.BackColor = System.Drawing.Color.DarkRed
        Me.P1Gameover.Image = My.Resources.Resources.P1_Gameover
        Me.P1Gameover.Location = New System.Drawing.Point(8, 29)
        Me.P1Gameover.Name = "P1Gameover"
        Me.P1Gameover.Size = New System.Drawing.Size(951, 365)
        Me.P1Gameover.TabIndex = 511
        Me.P1Gameover.TabStop = False
        Me.P1Gameover.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1100, 614)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 540
        Me.Label12.Text = "Left: A"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(1100, 595)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 539
        Me.Label13.Text = "Right: D"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1100, 574)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 538
        Me.Label14.Text = "Down: S"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1100, 555)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 537
        Me.Label15.Text = "Up: W"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1033, 555)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 536
        Me.Label16.Text = "P2 Controls:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1099, 475)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 535
        Me.Label11.Text = "Left: Left Arrow Key"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1099, 456)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 13)
        Me.Label10.TabIndex = 534
        Me.Label10.Text = "Right: Right Arrow Key"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1099, 435)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 13)
        Me.Label9.TabIndex = 533
        Me.Label9.Text = "Down: Down Arrow Key"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1099, 416)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 532
        Me.Label8.Text = "Up: Up Arrow Key"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1032, 416)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 531
        Me.Label6.Text = "P1 Controls:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(1086, 387)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 530
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(1102, 387)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 529
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Lime
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(1118, 387)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox8.TabIndex = 528
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Location = New System.Drawing.Point(1071, 387)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 527
        Me.PictureBox9.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1008, 387)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 526
        Me.Label5.Text = "Player 1:"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Lime
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(1119, 526)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox5.TabIndex = 525
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Lime
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(1103, 526)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 524
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Lime
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(1087, 526)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 523
        Me.PictureBox3.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1008, 523)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 522
        Me.Label7.Text = "Player 2:"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Cyan
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1071, 526)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.TabIndex = 521
        Me.PictureBox2.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(984, 357)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 541
        Me.Label17.Text = "Controls:"
        '
        'P1GameoverPicBox
        '
        Me.P1GameoverPicBox.BackColor = System.Drawing.Color.Transparent
        Me.P1GameoverPicBox.BackgroundImage = My.Resources.Resources.P1_Gameover
        Me.P1GameoverPicBox.Location = New System.Drawing.Point(12, 29)
        Me.P1GameoverPicBox.Name = "P1GameoverPicBox"
        Me.P1GameoverPicBox.Size = New System.Drawing.Size(947, 368)
        Me.P1GameoverPicBox.TabIndex = 542
        Me.P1GameoverPicBox.TabStop = False
        '
        'P2GameoverPicBox
        '
        Me.P2GameoverPicBox.BackColor = System.Drawing.Color.Transparent
        Me.P2GameoverPicBox.BackgroundImage = My.Resources.Resources.P2_Gameover
        Me.P2GameoverPicBox.Location = New System.Drawing.Point(12, 403)
        Me.P2GameoverPicBox.Name = "P2GameoverPicBox"
        Me.P2GameoverPicBox.Size = New System.Drawing.Size(947, 371)
        Me.P2GameoverPicBox.TabIndex = 543
        Me.P2GameoverPicBox.TabStop = False
        '
        'SnakeX_Two_Player_Battle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(1276, 785)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.P2Rock)
        Me.Controls.Add(Me.P1Rock)
        Me.Controls.Add(Me.DateLastPlayedlbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Closebtn)
        Me.Controls.Add(Me.MinimiseBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.P2strawberries)
        Me.Controls.Add(Me.P2redgrapes)
        Me.Controls.Add(Me.P2watermelon)
        Me.Controls.Add(Me.P2Orange)
        Me.Controls.Add(Me.P2banana)
        Me.Controls.Add(Me.P2Apple)
        Me.Controls.Add(Me.numP2prevscore)
        Me.Controls.Add(Me.P2prevscore)
        Me.Controls.Add(Me.numP2HS)
        Me.Controls.Add(Me.numP2CS)
        Me.Controls.Add(Me.P2HS)
        Me.Controls.Add(Me.P2CS)
        Me.Controls.Add(Me.P2imgsnake)
        Me.Controls.Add(Me.P2imgsnake52)
        Me.Controls.Add(Me.P2imgsnake51)
        Me.Controls.Add(Me.P2imgsnake49)
        Me.Controls.Add(Me.P2imgsnake50)
        Me.Controls.Add(Me.P2imgsnake48)
        Me.Controls.Add(Me.P2imgsnake47)
        Me.Controls.Add(Me.P2imgsnake46)
        Me.Controls.Add(Me.P2imgsnake45)
        Me.Controls.Add(Me.P2imgsnake44)
        Me.Controls.Add(Me.P2imgsnake43)
        Me.Controls.Add(Me.P2imgsnake42)
        Me.Controls.Add(Me.P2imgsnake41)
        Me.Controls.Add(Me.P2imgsnake40)
        Me.Controls.Add(Me.P2imgsnake39)
        Me.Controls.Add(Me.P2imgsnake38)
        Me.Controls.Add(Me.P2imgsnake37)
        Me.Controls.Add(Me.P2imgsnake36)
        Me.Controls.Add(Me.P2imgsnake35)
        Me.Controls.Add(Me.P2imgsnake34)
        Me.Controls.Add(Me.P2imgsnake33)
        Me.Controls.Add(Me.P2imgsnake32)
        Me.Controls.Add(Me.P2imgsnake31)
        Me.Controls.Add(Me.P2imgsnake30)
        Me.Controls.Add(Me.P2imgsnake29)
        Me.Controls.Add(Me.P2imgsnake27)
        Me.Controls.Add(Me.P2imgsnake28)
        Me.Controls.Add(Me.P2imgsnake26)
        Me.Controls.Add(Me.P2imgsnake25)
        Me.Controls.Add(Me.P2imgsnake24)
        Me.Controls.Add(Me.P2imgsnake23)
        Me.Controls.Add(Me.P2imgsnake22)
        Me.Controls.Add(Me.P2imgsnake21)
        Me.Controls.Add(Me.P2imgsnake20)
        Me.Controls.Add(Me.P2imgsnake19)
        Me.Controls.Add(Me.P2imgsnake18)
        Me.Controls.Add(Me.P2imgsnake17)
        Me.Controls.Add(Me.P2imgsnake16)
        Me.Controls.Add(Me.P2imgsnake15)
        Me.Controls.Add(Me.P2imgsnake14)
        Me.Controls.Add(Me.P2imgsnake13)
        Me.Controls.Add(Me.P2imgsnake12)
        Me.Controls.Add(Me.P2imgsnake11)
        Me.Controls.Add(Me.P2imgsnake10)
        Me.Controls.Add(Me.P2imgsnake9)
        Me.Controls.Add(Me.P2imgsnake8)
        Me.Controls.Add(Me.P2imgsnake7)
        Me.Controls.Add(Me.P2imgsnake6)
        Me.Controls.Add(Me.P2imgsnake5)
        Me.Controls.Add(Me.P2imgsnake4)
        Me.Controls.Add(Me.P2imgsnake3)
        Me.Controls.Add(Me.P2imgsnake2)
        Me.Controls.Add(Me.P1Strawberries)
        Me.Controls.Add(Me.P1Redgrapes)
        Me.Controls.Add(Me.P1Watermelon)
        Me.Controls.Add(Me.P1Orange)
        Me.Controls.Add(Me.P1Banana)
        Me.Controls.Add(Me.numP1HS)
        Me.Controls.Add(Me.P1HS)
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
        Me.Controls.Add(Me.numP1CS)
        Me.Controls.Add(Me.imgsnake21)
        Me.Controls.Add(Me.imgsnake20)
        Me.Controls.Add(Me.imgsnake19)
        Me.Controls.Add(Me.imgsnake18)
        Me.Controls.Add(Me.imgsnake17)
        Me.Controls.Add(Me.imgsnake16)
        Me.Controls.Add(Me.imgsnake15)
        Me.Controls.Add(Me.imgsnake12)
        Me.Controls.Add(Me.imgsnake14)
        Me.Controls.Add(Me.imgsnake13)
        Me.Controls.Add(Me.imgsnake11)
        Me.Controls.Add(Me.imgsnake10)
        Me.Controls.Add(Me.imgsnake9)
        Me.Controls.Add(Me.imgsnake8)
        Me.Controls.Add(Me.imgsnake7)
        Me.Controls.Add(Me.numP1prevscore)
        Me.Controls.Add(Me.P1prevscore)
        Me.Controls.Add(Me.P1CS)
        Me.Controls.Add(Me.Timelbl)
        Me.Controls.Add(Me.Datelbl)
        Me.Controls.Add(Me.imgsnake6)
        Me.Controls.Add(Me.imgsnake5)
        Me.Controls.Add(Me.imgsnake4)
        Me.Controls.Add(Me.imgsnake3)
        Me.Controls.Add(Me.imgsnake2)
        Me.Controls.Add(Me.leftwall)
        Me.Controls.Add(Me.bottomwall)
        Me.Controls.Add(Me.rightwall)
        Me.Controls.Add(Me.topwall)
        Me.Controls.Add(Me.P1Apple)
        Me.Controls.Add(Me.imgsnake)
        Me.Controls.Add(Me.SplitWall)
        Me.Controls.Add(Me.P2Foodarea)
        Me.Controls.Add(Me.P1Foodarea)
        Me.Controls.Add(Me.P1background)
        Me.Controls.Add(Me.P2background)
        Me.Controls.Add(Me.P2Gameover)
        Me.Controls.Add(Me.P2GameoverPicBox)
        Me.Controls.Add(Me.P1Gameover)
        Me.Controls.Add(Me.P1GameoverPicBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SnakeX_Two_Player_Battle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Two_Player_Battle"
        CType(Me.P2Rock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Rock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Closebtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2strawberries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2redgrapes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2watermelon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2Orange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2banana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2Apple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Strawberries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Redgrapes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Watermelon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Orange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Banana, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.imgsnake12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake13, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.P1Apple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitWall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2Foodarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2background, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2Gameover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Foodarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1background, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1Gameover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1GameoverPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2GameoverPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
