Partial Class SnakeX_Two_Player_Coop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SnakeX_Two_Player_Coop))
        Me.Strawberries = New System.Windows.Forms.PictureBox
        Me.Redgrapes = New System.Windows.Forms.PictureBox
        Me.Watermelon = New System.Windows.Forms.PictureBox
        Me.Orange = New System.Windows.Forms.PictureBox
        Me.Banana = New System.Windows.Forms.PictureBox
        Me.numP1HS = New System.Windows.Forms.Label
        Me.highscorelbl = New System.Windows.Forms.Label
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
        Me.P1movement = New System.Windows.Forms.Timer(Me.components)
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
        Me.RefreshLocalClock = New System.Windows.Forms.Timer(Me.components)
        Me.imgsnake12 = New System.Windows.Forms.PictureBox
        Me.imgsnake14 = New System.Windows.Forms.PictureBox
        Me.imgsnake13 = New System.Windows.Forms.PictureBox
        Me.imgsnake11 = New System.Windows.Forms.PictureBox
        Me.imgsnake10 = New System.Windows.Forms.PictureBox
        Me.imgsnake9 = New System.Windows.Forms.PictureBox
        Me.imgsnake8 = New System.Windows.Forms.PictureBox
        Me.imgsnake7 = New System.Windows.Forms.PictureBox
        Me.numcoopscore = New System.Windows.Forms.Label
        Me.numP1prevscore = New System.Windows.Forms.Label
        Me.P1prevscore = New System.Windows.Forms.Label
        Me.P1curscore = New System.Windows.Forms.Label
        Me.numP1CS = New System.Windows.Forms.Label
        Me.P1_basic_score = New System.Windows.Forms.Timer(Me.components)
        Me.Timelbl = New System.Windows.Forms.Label
        Me.Datelbl = New System.Windows.Forms.Label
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
        Me.background = New System.Windows.Forms.PictureBox
        Me.foodarea = New System.Windows.Forms.PictureBox
        Me.P2imgsnake = New System.Windows.Forms.PictureBox
        Me.P2imgsnake2 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake3 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake4 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake5 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake6 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake7 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake8 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake9 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake10 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake11 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake12 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake13 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake14 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake15 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake16 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake17 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake18 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake19 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake20 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake21 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake22 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake23 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake24 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake25 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake26 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake28 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake27 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake29 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake30 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake31 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake32 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake33 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake34 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake35 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake36 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake37 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake38 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake39 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake40 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake41 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake42 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake43 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake44 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake45 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake46 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake47 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake48 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake50 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake49 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake51 = New System.Windows.Forms.PictureBox
        Me.P2imgsnake52 = New System.Windows.Forms.PictureBox
        Me.P2CS = New System.Windows.Forms.Label
        Me.P2HS = New System.Windows.Forms.Label
        Me.numP2CS = New System.Windows.Forms.Label
        Me.numP2HS = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.numcoopHS = New System.Windows.Forms.Label
        Me.P2prevscore = New System.Windows.Forms.Label
        Me.CoopPrevScore = New System.Windows.Forms.Label
        Me.numP2prevscore = New System.Windows.Forms.Label
        Me.numPrevCoopScore = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.P2_basic_score = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.CloseBtn = New System.Windows.Forms.PictureBox
        Me.MinimiseBtn = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Rock = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateLastPlayedlbl = New System.Windows.Forms.Label
        Me.P2movement = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        CType(Me.Strawberries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Redgrapes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Watermelon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Banana, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Apple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgsnake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.background, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foodarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2imgsnake52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Strawberries
        '
        Me.Strawberries.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Strawberries.BackgroundImage = CType(resources.GetObject("Strawberries.BackgroundImage"), System.Drawing.Image)
        Me.Strawberries.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Strawberries.Location = New System.Drawing.Point(768, 740)
        Me.Strawberries.Name = "Strawberries"
        Me.Strawberries.Size = New System.Drawing.Size(25, 23)
        Me.Strawberries.TabIndex = 299
        Me.Strawberries.TabStop = False
        '
        'Redgrapes
        '
        Me.Redgrapes.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Redgrapes.BackgroundImage = CType(resources.GetObject("Redgrapes.BackgroundImage"), System.Drawing.Image)
        Me.Redgrapes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Redgrapes.Location = New System.Drawing.Point(51, 661)
        Me.Redgrapes.Name = "Redgrapes"
        Me.Redgrapes.Size = New System.Drawing.Size(25, 29)
        Me.Redgrapes.TabIndex = 298
        Me.Redgrapes.TabStop = False
        '
        'Watermelon
        '
        Me.Watermelon.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Watermelon.BackgroundImage = CType(resources.GetObject("Watermelon.BackgroundImage"), System.Drawing.Image)
        Me.Watermelon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Watermelon.Location = New System.Drawing.Point(872, 77)
        Me.Watermelon.Name = "Watermelon"
        Me.Watermelon.Size = New System.Drawing.Size(34, 23)
        Me.Watermelon.TabIndex = 297
        Me.Watermelon.TabStop = False
        '
        'Orange
        '
        Me.Orange.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Orange.BackgroundImage = CType(resources.GetObject("Orange.BackgroundImage"), System.Drawing.Image)
        Me.Orange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Orange.Location = New System.Drawing.Point(562, 464)
        Me.Orange.Name = "Orange"
        Me.Orange.Size = New System.Drawing.Size(25, 24)
        Me.Orange.TabIndex = 296
        Me.Orange.TabStop = False
        '
        'Banana
        '
        Me.Banana.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Banana.BackgroundImage = CType(resources.GetObject("Banana.BackgroundImage"), System.Drawing.Image)
        Me.Banana.Location = New System.Drawing.Point(97, 311)
        Me.Banana.Name = "Banana"
        Me.Banana.Size = New System.Drawing.Size(34, 24)
        Me.Banana.TabIndex = 295
        Me.Banana.TabStop = False
        '
        'numP1HS
        '
        Me.numP1HS.AutoSize = True
        Me.numP1HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP1HS.ForeColor = System.Drawing.Color.Brown
        Me.numP1HS.Location = New System.Drawing.Point(1158, 78)
        Me.numP1HS.Name = "numP1HS"
        Me.numP1HS.Size = New System.Drawing.Size(26, 29)
        Me.numP1HS.TabIndex = 294
        Me.numP1HS.Text = "0"
        '
        'highscorelbl
        '
        Me.highscorelbl.AutoSize = True
        Me.highscorelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.highscorelbl.ForeColor = System.Drawing.Color.Indigo
        Me.highscorelbl.Location = New System.Drawing.Point(977, 78)
        Me.highscorelbl.Name = "highscorelbl"
        Me.highscorelbl.Size = New System.Drawing.Size(156, 20)
        Me.highscorelbl.TabIndex = 293
        Me.highscorelbl.Text = "Player 1: High Score:"
        '
        'imgsnake52
        '
        Me.imgsnake52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake52.Image = CType(resources.GetObject("imgsnake52.Image"), System.Drawing.Image)
        Me.imgsnake52.Location = New System.Drawing.Point(90, 154)
        Me.imgsnake52.Name = "imgsnake52"
        Me.imgsnake52.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake52.TabIndex = 292
        Me.imgsnake52.TabStop = False
        '
        'imgsnake51
        '
        Me.imgsnake51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake51.Image = CType(resources.GetObject("imgsnake51.Image"), System.Drawing.Image)
        Me.imgsnake51.Location = New System.Drawing.Point(106, 154)
        Me.imgsnake51.Name = "imgsnake51"
        Me.imgsnake51.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake51.TabIndex = 291
        Me.imgsnake51.TabStop = False
        '
        'imgsnake50
        '
        Me.imgsnake50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake50.Image = CType(resources.GetObject("imgsnake50.Image"), System.Drawing.Image)
        Me.imgsnake50.Location = New System.Drawing.Point(122, 154)
        Me.imgsnake50.Name = "imgsnake50"
        Me.imgsnake50.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake50.TabIndex = 290
        Me.imgsnake50.TabStop = False
        '
        'imgsnake49
        '
        Me.imgsnake49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake49.Image = CType(resources.GetObject("imgsnake49.Image"), System.Drawing.Image)
        Me.imgsnake49.Location = New System.Drawing.Point(138, 154)
        Me.imgsnake49.Name = "imgsnake49"
        Me.imgsnake49.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake49.TabIndex = 289
        Me.imgsnake49.TabStop = False
        '
        'imgsnake48
        '
        Me.imgsnake48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake48.Image = CType(resources.GetObject("imgsnake48.Image"), System.Drawing.Image)
        Me.imgsnake48.Location = New System.Drawing.Point(154, 154)
        Me.imgsnake48.Name = "imgsnake48"
        Me.imgsnake48.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake48.TabIndex = 288
        Me.imgsnake48.TabStop = False
        '
        'imgsnake47
        '
        Me.imgsnake47.BackColor = System.Drawing.Color.Lime
        Me.imgsnake47.Image = CType(resources.GetObject("imgsnake47.Image"), System.Drawing.Image)
        Me.imgsnake47.Location = New System.Drawing.Point(170, 154)
        Me.imgsnake47.Name = "imgsnake47"
        Me.imgsnake47.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake47.TabIndex = 287
        Me.imgsnake47.TabStop = False
        '
        'imgsnake46
        '
        Me.imgsnake46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake46.Image = CType(resources.GetObject("imgsnake46.Image"), System.Drawing.Image)
        Me.imgsnake46.Location = New System.Drawing.Point(186, 154)
        Me.imgsnake46.Name = "imgsnake46"
        Me.imgsnake46.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake46.TabIndex = 286
        Me.imgsnake46.TabStop = False
        '
        'imgsnake45
        '
        Me.imgsnake45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake45.Image = CType(resources.GetObject("imgsnake45.Image"), System.Drawing.Image)
        Me.imgsnake45.Location = New System.Drawing.Point(202, 154)
        Me.imgsnake45.Name = "imgsnake45"
        Me.imgsnake45.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake45.TabIndex = 285
        Me.imgsnake45.TabStop = False
        '
        'imgsnake44
        '
        Me.imgsnake44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake44.Image = CType(resources.GetObject("imgsnake44.Image"), System.Drawing.Image)
        Me.imgsnake44.Location = New System.Drawing.Point(218, 154)
        Me.imgsnake44.Name = "imgsnake44"
        Me.imgsnake44.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake44.TabIndex = 284
        Me.imgsnake44.TabStop = False
        '
        'imgsnake43
        '
        Me.imgsnake43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake43.Image = CType(resources.GetObject("imgsnake43.Image"), System.Drawing.Image)
        Me.imgsnake43.Location = New System.Drawing.Point(234, 154)
        Me.imgsnake43.Name = "imgsnake43"
        Me.imgsnake43.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake43.TabIndex = 283
        Me.imgsnake43.TabStop = False
        '
        'imgsnake42
        '
        Me.imgsnake42.BackColor = System.Drawing.Color.Lime
        Me.imgsnake42.Image = CType(resources.GetObject("imgsnake42.Image"), System.Drawing.Image)
        Me.imgsnake42.Location = New System.Drawing.Point(250, 154)
        Me.imgsnake42.Name = "imgsnake42"
        Me.imgsnake42.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake42.TabIndex = 282
        Me.imgsnake42.TabStop = False
        '
        'imgsnake41
        '
        Me.imgsnake41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake41.Image = CType(resources.GetObject("imgsnake41.Image"), System.Drawing.Image)
        Me.imgsnake41.Location = New System.Drawing.Point(106, 138)
        Me.imgsnake41.Name = "imgsnake41"
        Me.imgsnake41.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake41.TabIndex = 281
        Me.imgsnake41.TabStop = False
        '
        'imgsnake40
        '
        Me.imgsnake40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake40.Image = CType(resources.GetObject("imgsnake40.Image"), System.Drawing.Image)
        Me.imgsnake40.Location = New System.Drawing.Point(122, 138)
        Me.imgsnake40.Name = "imgsnake40"
        Me.imgsnake40.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake40.TabIndex = 280
        Me.imgsnake40.TabStop = False
        '
        'imgsnake39
        '
        Me.imgsnake39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake39.Image = CType(resources.GetObject("imgsnake39.Image"), System.Drawing.Image)
        Me.imgsnake39.Location = New System.Drawing.Point(138, 138)
        Me.imgsnake39.Name = "imgsnake39"
        Me.imgsnake39.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake39.TabIndex = 279
        Me.imgsnake39.TabStop = False
        '
        'imgsnake38
        '
        Me.imgsnake38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake38.Image = CType(resources.GetObject("imgsnake38.Image"), System.Drawing.Image)
        Me.imgsnake38.Location = New System.Drawing.Point(154, 138)
        Me.imgsnake38.Name = "imgsnake38"
        Me.imgsnake38.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake38.TabIndex = 278
        Me.imgsnake38.TabStop = False
        '
        'imgsnake37
        '
        Me.imgsnake37.BackColor = System.Drawing.Color.Lime
        Me.imgsnake37.Image = CType(resources.GetObject("imgsnake37.Image"), System.Drawing.Image)
        Me.imgsnake37.Location = New System.Drawing.Point(170, 138)
        Me.imgsnake37.Name = "imgsnake37"
        Me.imgsnake37.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake37.TabIndex = 277
        Me.imgsnake37.TabStop = False
        '
        'imgsnake36
        '
        Me.imgsnake36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake36.Image = CType(resources.GetObject("imgsnake36.Image"), System.Drawing.Image)
        Me.imgsnake36.Location = New System.Drawing.Point(186, 138)
        Me.imgsnake36.Name = "imgsnake36"
        Me.imgsnake36.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake36.TabIndex = 276
        Me.imgsnake36.TabStop = False
        '
        'imgsnake35
        '
        Me.imgsnake35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake35.Image = CType(resources.GetObject("imgsnake35.Image"), System.Drawing.Image)
        Me.imgsnake35.Location = New System.Drawing.Point(202, 138)
        Me.imgsnake35.Name = "imgsnake35"
        Me.imgsnake35.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake35.TabIndex = 275
        Me.imgsnake35.TabStop = False
        '
        'imgsnake34
        '
        Me.imgsnake34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake34.Image = CType(resources.GetObject("imgsnake34.Image"), System.Drawing.Image)
        Me.imgsnake34.Location = New System.Drawing.Point(218, 138)
        Me.imgsnake34.Name = "imgsnake34"
        Me.imgsnake34.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake34.TabIndex = 274
        Me.imgsnake34.TabStop = False
        '
        'P1movement
        '
        '
        'imgsnake33
        '
        Me.imgsnake33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake33.Image = CType(resources.GetObject("imgsnake33.Image"), System.Drawing.Image)
        Me.imgsnake33.Location = New System.Drawing.Point(234, 138)
        Me.imgsnake33.Name = "imgsnake33"
        Me.imgsnake33.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake33.TabIndex = 273
        Me.imgsnake33.TabStop = False
        '
        'imgsnake32
        '
        Me.imgsnake32.BackColor = System.Drawing.Color.Lime
        Me.imgsnake32.Image = CType(resources.GetObject("imgsnake32.Image"), System.Drawing.Image)
        Me.imgsnake32.Location = New System.Drawing.Point(250, 138)
        Me.imgsnake32.Name = "imgsnake32"
        Me.imgsnake32.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake32.TabIndex = 272
        Me.imgsnake32.TabStop = False
        '
        'imgsnake31
        '
        Me.imgsnake31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake31.Image = CType(resources.GetObject("imgsnake31.Image"), System.Drawing.Image)
        Me.imgsnake31.Location = New System.Drawing.Point(106, 122)
        Me.imgsnake31.Name = "imgsnake31"
        Me.imgsnake31.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake31.TabIndex = 271
        Me.imgsnake31.TabStop = False
        '
        'imgsnake30
        '
        Me.imgsnake30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake30.Image = CType(resources.GetObject("imgsnake30.Image"), System.Drawing.Image)
        Me.imgsnake30.Location = New System.Drawing.Point(122, 122)
        Me.imgsnake30.Name = "imgsnake30"
        Me.imgsnake30.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake30.TabIndex = 270
        Me.imgsnake30.TabStop = False
        '
        'imgsnake29
        '
        Me.imgsnake29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake29.Image = CType(resources.GetObject("imgsnake29.Image"), System.Drawing.Image)
        Me.imgsnake29.Location = New System.Drawing.Point(138, 122)
        Me.imgsnake29.Name = "imgsnake29"
        Me.imgsnake29.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake29.TabIndex = 269
        Me.imgsnake29.TabStop = False
        '
        'imgsnake28
        '
        Me.imgsnake28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake28.Image = CType(resources.GetObject("imgsnake28.Image"), System.Drawing.Image)
        Me.imgsnake28.Location = New System.Drawing.Point(154, 122)
        Me.imgsnake28.Name = "imgsnake28"
        Me.imgsnake28.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake28.TabIndex = 268
        Me.imgsnake28.TabStop = False
        '
        'imgsnake27
        '
        Me.imgsnake27.BackColor = System.Drawing.Color.Lime
        Me.imgsnake27.Image = CType(resources.GetObject("imgsnake27.Image"), System.Drawing.Image)
        Me.imgsnake27.Location = New System.Drawing.Point(170, 122)
        Me.imgsnake27.Name = "imgsnake27"
        Me.imgsnake27.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake27.TabIndex = 267
        Me.imgsnake27.TabStop = False
        '
        'imgsnake26
        '
        Me.imgsnake26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake26.Image = CType(resources.GetObject("imgsnake26.Image"), System.Drawing.Image)
        Me.imgsnake26.Location = New System.Drawing.Point(186, 122)
        Me.imgsnake26.Name = "imgsnake26"
        Me.imgsnake26.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake26.TabIndex = 266
        Me.imgsnake26.TabStop = False
        '
        'imgsnake25
        '
        Me.imgsnake25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake25.Image = CType(resources.GetObject("imgsnake25.Image"), System.Drawing.Image)
        Me.imgsnake25.Location = New System.Drawing.Point(202, 122)
        Me.imgsnake25.Name = "imgsnake25"
        Me.imgsnake25.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake25.TabIndex = 265
        Me.imgsnake25.TabStop = False
        '
        'imgsnake24
        '
        Me.imgsnake24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake24.Image = CType(resources.GetObject("imgsnake24.Image"), System.Drawing.Image)
        Me.imgsnake24.Location = New System.Drawing.Point(218, 122)
        Me.imgsnake24.Name = "imgsnake24"
        Me.imgsnake24.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake24.TabIndex = 264
        Me.imgsnake24.TabStop = False
        '
        'imgsnake23
        '
        Me.imgsnake23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake23.Image = CType(resources.GetObject("imgsnake23.Image"), System.Drawing.Image)
        Me.imgsnake23.Location = New System.Drawing.Point(234, 122)
        Me.imgsnake23.Name = "imgsnake23"
        Me.imgsnake23.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake23.TabIndex = 263
        Me.imgsnake23.TabStop = False
        '
        'imgsnake22
        '
        Me.imgsnake22.BackColor = System.Drawing.Color.Lime
        Me.imgsnake22.Image = CType(resources.GetObject("imgsnake22.Image"), System.Drawing.Image)
        Me.imgsnake22.Location = New System.Drawing.Point(250, 122)
        Me.imgsnake22.Name = "imgsnake22"
        Me.imgsnake22.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake22.TabIndex = 262
        Me.imgsnake22.TabStop = False
        '
        'imgsnake21
        '
        Me.imgsnake21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake21.Image = CType(resources.GetObject("imgsnake21.Image"), System.Drawing.Image)
        Me.imgsnake21.Location = New System.Drawing.Point(106, 106)
        Me.imgsnake21.Name = "imgsnake21"
        Me.imgsnake21.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake21.TabIndex = 261
        Me.imgsnake21.TabStop = False
        '
        'imgsnake20
        '
        Me.imgsnake20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake20.Image = CType(resources.GetObject("imgsnake20.Image"), System.Drawing.Image)
        Me.imgsnake20.Location = New System.Drawing.Point(122, 106)
        Me.imgsnake20.Name = "imgsnake20"
        Me.imgsnake20.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake20.TabIndex = 260
        Me.imgsnake20.TabStop = False
        '
        'imgsnake19
        '
        Me.imgsnake19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake19.Image = CType(resources.GetObject("imgsnake19.Image"), System.Drawing.Image)
        Me.imgsnake19.Location = New System.Drawing.Point(138, 106)
        Me.imgsnake19.Name = "imgsnake19"
        Me.imgsnake19.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake19.TabIndex = 259
        Me.imgsnake19.TabStop = False
        '
        'imgsnake18
        '
        Me.imgsnake18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake18.Image = CType(resources.GetObject("imgsnake18.Image"), System.Drawing.Image)
        Me.imgsnake18.Location = New System.Drawing.Point(154, 106)
        Me.imgsnake18.Name = "imgsnake18"
        Me.imgsnake18.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake18.TabIndex = 258
        Me.imgsnake18.TabStop = False
        '
        'imgsnake17
        '
        Me.imgsnake17.BackColor = System.Drawing.Color.Lime
        Me.imgsnake17.Image = CType(resources.GetObject("imgsnake17.Image"), System.Drawing.Image)
        Me.imgsnake17.Location = New System.Drawing.Point(170, 106)
        Me.imgsnake17.Name = "imgsnake17"
        Me.imgsnake17.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake17.TabIndex = 257
        Me.imgsnake17.TabStop = False
        '
        'imgsnake16
        '
        Me.imgsnake16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake16.Image = CType(resources.GetObject("imgsnake16.Image"), System.Drawing.Image)
        Me.imgsnake16.Location = New System.Drawing.Point(186, 106)
        Me.imgsnake16.Name = "imgsnake16"
        Me.imgsnake16.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake16.TabIndex = 256
        Me.imgsnake16.TabStop = False
        '
        'imgsnake15
        '
        Me.imgsnake15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake15.Image = CType(resources.GetObject("imgsnake15.Image"), System.Drawing.Image)
        Me.imgsnake15.Location = New System.Drawing.Point(202, 106)
        Me.imgsnake15.Name = "imgsnake15"
        Me.imgsnake15.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake15.TabIndex = 255
        Me.imgsnake15.TabStop = False
        '
        'RefreshLocalClock
        '
        '
        'imgsnake12
        '
        Me.imgsnake12.BackColor = System.Drawing.Color.Lime
        Me.imgsnake12.Image = CType(resources.GetObject("imgsnake12.Image"), System.Drawing.Image)
        Me.imgsnake12.Location = New System.Drawing.Point(250, 106)
        Me.imgsnake12.Name = "imgsnake12"
        Me.imgsnake12.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake12.TabIndex = 252
        Me.imgsnake12.TabStop = False
        '
        'imgsnake14
        '
        Me.imgsnake14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake14.Image = CType(resources.GetObject("imgsnake14.Image"), System.Drawing.Image)
        Me.imgsnake14.Location = New System.Drawing.Point(218, 106)
        Me.imgsnake14.Name = "imgsnake14"
        Me.imgsnake14.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake14.TabIndex = 254
        Me.imgsnake14.TabStop = False
        '
        'imgsnake13
        '
        Me.imgsnake13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake13.Image = CType(resources.GetObject("imgsnake13.Image"), System.Drawing.Image)
        Me.imgsnake13.Location = New System.Drawing.Point(234, 106)
        Me.imgsnake13.Name = "imgsnake13"
        Me.imgsnake13.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake13.TabIndex = 253
        Me.imgsnake13.TabStop = False
        '
        'imgsnake11
        '
        Me.imgsnake11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake11.Image = CType(resources.GetObject("imgsnake11.Image"), System.Drawing.Image)
        Me.imgsnake11.Location = New System.Drawing.Point(80, 77)
        Me.imgsnake11.Name = "imgsnake11"
        Me.imgsnake11.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake11.TabIndex = 249
        Me.imgsnake11.TabStop = False
        '
        'imgsnake10
        '
        Me.imgsnake10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake10.Image = CType(resources.GetObject("imgsnake10.Image"), System.Drawing.Image)
        Me.imgsnake10.Location = New System.Drawing.Point(96, 77)
        Me.imgsnake10.Name = "imgsnake10"
        Me.imgsnake10.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake10.TabIndex = 248
        Me.imgsnake10.TabStop = False
        '
        'imgsnake9
        '
        Me.imgsnake9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake9.Image = CType(resources.GetObject("imgsnake9.Image"), System.Drawing.Image)
        Me.imgsnake9.Location = New System.Drawing.Point(112, 77)
        Me.imgsnake9.Name = "imgsnake9"
        Me.imgsnake9.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake9.TabIndex = 247
        Me.imgsnake9.TabStop = False
        '
        'imgsnake8
        '
        Me.imgsnake8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake8.Image = CType(resources.GetObject("imgsnake8.Image"), System.Drawing.Image)
        Me.imgsnake8.Location = New System.Drawing.Point(128, 77)
        Me.imgsnake8.Name = "imgsnake8"
        Me.imgsnake8.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake8.TabIndex = 246
        Me.imgsnake8.TabStop = False
        '
        'imgsnake7
        '
        Me.imgsnake7.BackColor = System.Drawing.Color.Lime
        Me.imgsnake7.Image = CType(resources.GetObject("imgsnake7.Image"), System.Drawing.Image)
        Me.imgsnake7.Location = New System.Drawing.Point(144, 77)
        Me.imgsnake7.Name = "imgsnake7"
        Me.imgsnake7.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake7.TabIndex = 245
        Me.imgsnake7.TabStop = False
        '
        'numcoopscore
        '
        Me.numcoopscore.AutoSize = True
        Me.numcoopscore.Font = New System.Drawing.Font("Papyrus", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numcoopscore.Location = New System.Drawing.Point(1164, 278)
        Me.numcoopscore.Name = "numcoopscore"
        Me.numcoopscore.Size = New System.Drawing.Size(31, 38)
        Me.numcoopscore.TabIndex = 242
        Me.numcoopscore.Text = "0"
        '
        'numP1prevscore
        '
        Me.numP1prevscore.AutoSize = True
        Me.numP1prevscore.Font = New System.Drawing.Font("Papyrus", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP1prevscore.Location = New System.Drawing.Point(1127, 114)
        Me.numP1prevscore.Name = "numP1prevscore"
        Me.numP1prevscore.Size = New System.Drawing.Size(27, 33)
        Me.numP1prevscore.TabIndex = 241
        Me.numP1prevscore.Text = "0"
        '
        'P1prevscore
        '
        Me.P1prevscore.AutoSize = True
        Me.P1prevscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1prevscore.ForeColor = System.Drawing.Color.Gray
        Me.P1prevscore.Location = New System.Drawing.Point(981, 115)
        Me.P1prevscore.Name = "P1prevscore"
        Me.P1prevscore.Size = New System.Drawing.Size(146, 20)
        Me.P1prevscore.TabIndex = 240
        Me.P1prevscore.Text = "P1: Previous Score:"
        '
        'P1curscore
        '
        Me.P1curscore.AutoSize = True
        Me.P1curscore.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1curscore.Location = New System.Drawing.Point(977, 41)
        Me.P1curscore.Name = "P1curscore"
        Me.P1curscore.Size = New System.Drawing.Size(159, 20)
        Me.P1curscore.TabIndex = 239
        Me.P1curscore.Text = "Player 1: Current Score:"
        '
        'numP1CS
        '
        Me.numP1CS.AutoSize = True
        Me.numP1CS.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP1CS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numP1CS.Location = New System.Drawing.Point(1157, 30)
        Me.numP1CS.Name = "numP1CS"
        Me.numP1CS.Size = New System.Drawing.Size(32, 33)
        Me.numP1CS.TabIndex = 238
        Me.numP1CS.Text = "0"
        '
        'P1_basic_score
        '
        Me.P1_basic_score.Interval = 2000
        '
        'Timelbl
        '
        Me.Timelbl.AutoSize = True
        Me.Timelbl.Font = New System.Drawing.Font("OCR A Extended", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timelbl.Location = New System.Drawing.Point(1168, 740)
        Me.Timelbl.Name = "Timelbl"
        Me.Timelbl.Size = New System.Drawing.Size(61, 14)
        Me.Timelbl.TabIndex = 236
        Me.Timelbl.Text = "Label2"
        '
        'Datelbl
        '
        Me.Datelbl.AutoSize = True
        Me.Datelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datelbl.ForeColor = System.Drawing.Color.Blue
        Me.Datelbl.Location = New System.Drawing.Point(974, 740)
        Me.Datelbl.Name = "Datelbl"
        Me.Datelbl.Size = New System.Drawing.Size(51, 18)
        Me.Datelbl.TabIndex = 237
        Me.Datelbl.Text = "Label3"
        '
        'imgsnake6
        '
        Me.imgsnake6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake6.Image = CType(resources.GetObject("imgsnake6.Image"), System.Drawing.Image)
        Me.imgsnake6.Location = New System.Drawing.Point(160, 77)
        Me.imgsnake6.Name = "imgsnake6"
        Me.imgsnake6.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake6.TabIndex = 234
        Me.imgsnake6.TabStop = False
        '
        'imgsnake5
        '
        Me.imgsnake5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake5.Image = CType(resources.GetObject("imgsnake5.Image"), System.Drawing.Image)
        Me.imgsnake5.Location = New System.Drawing.Point(176, 77)
        Me.imgsnake5.Name = "imgsnake5"
        Me.imgsnake5.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake5.TabIndex = 233
        Me.imgsnake5.TabStop = False
        '
        'imgsnake4
        '
        Me.imgsnake4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake4.Image = CType(resources.GetObject("imgsnake4.Image"), System.Drawing.Image)
        Me.imgsnake4.Location = New System.Drawing.Point(192, 77)
        Me.imgsnake4.Name = "imgsnake4"
        Me.imgsnake4.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake4.TabIndex = 232
        Me.imgsnake4.TabStop = False
        '
        'imgsnake3
        '
        Me.imgsnake3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake3.Image = CType(resources.GetObject("imgsnake3.Image"), System.Drawing.Image)
        Me.imgsnake3.Location = New System.Drawing.Point(208, 77)
        Me.imgsnake3.Name = "imgsnake3"
        Me.imgsnake3.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake3.TabIndex = 231
        Me.imgsnake3.TabStop = False
        '
        'imgsnake2
        '
        Me.imgsnake2.BackColor = System.Drawing.Color.Lime
        Me.imgsnake2.Image = CType(resources.GetObject("imgsnake2.Image"), System.Drawing.Image)
        Me.imgsnake2.Location = New System.Drawing.Point(224, 77)
        Me.imgsnake2.Name = "imgsnake2"
        Me.imgsnake2.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake2.TabIndex = 230
        Me.imgsnake2.TabStop = False
        '
        'leftwall
        '
        Me.leftwall.BackColor = System.Drawing.Color.Blue
        Me.leftwall.Location = New System.Drawing.Point(-6, 29)
        Me.leftwall.Name = "leftwall"
        Me.leftwall.Size = New System.Drawing.Size(10, 744)
        Me.leftwall.TabIndex = 228
        Me.leftwall.TabStop = False
        '
        'bottomwall
        '
        Me.bottomwall.BackColor = System.Drawing.Color.Blue
        Me.bottomwall.Location = New System.Drawing.Point(1, 769)
        Me.bottomwall.Name = "bottomwall"
        Me.bottomwall.Size = New System.Drawing.Size(962, 10)
        Me.bottomwall.TabIndex = 227
        Me.bottomwall.TabStop = False
        '
        'rightwall
        '
        Me.rightwall.BackColor = System.Drawing.Color.Blue
        Me.rightwall.Location = New System.Drawing.Point(953, 22)
        Me.rightwall.Name = "rightwall"
        Me.rightwall.Size = New System.Drawing.Size(10, 752)
        Me.rightwall.TabIndex = 226
        Me.rightwall.TabStop = False
        '
        'topwall
        '
        Me.topwall.BackColor = System.Drawing.Color.Blue
        Me.topwall.Location = New System.Drawing.Point(0, 22)
        Me.topwall.Name = "topwall"
        Me.topwall.Size = New System.Drawing.Size(958, 10)
        Me.topwall.TabIndex = 225
        Me.topwall.TabStop = False
        '
        'Apple
        '
        Me.Apple.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Apple.BackgroundImage = CType(resources.GetObject("Apple.BackgroundImage"), System.Drawing.Image)
        Me.Apple.Location = New System.Drawing.Point(414, 127)
        Me.Apple.Name = "Apple"
        Me.Apple.Size = New System.Drawing.Size(20, 20)
        Me.Apple.TabIndex = 224
        Me.Apple.TabStop = False
        '
        'imgsnake
        '
        Me.imgsnake.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.imgsnake.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgsnake.Location = New System.Drawing.Point(240, 77)
        Me.imgsnake.Name = "imgsnake"
        Me.imgsnake.Size = New System.Drawing.Size(10, 10)
        Me.imgsnake.TabIndex = 223
        Me.imgsnake.TabStop = False
        '
        'background
        '
        Me.background.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.background.Location = New System.Drawing.Point(1, 30)
        Me.background.Name = "background"
        Me.background.Size = New System.Drawing.Size(955, 744)
        Me.background.TabIndex = 251
        Me.background.TabStop = False
        '
        'foodarea
        '
        Me.foodarea.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.foodarea.Location = New System.Drawing.Point(35, 64)
        Me.foodarea.Name = "foodarea"
        Me.foodarea.Size = New System.Drawing.Size(887, 674)
        Me.foodarea.TabIndex = 300
        Me.foodarea.TabStop = False
        '
        'P2imgsnake
        '
        Me.P2imgsnake.BackColor = System.Drawing.Color.Cyan
        Me.P2imgsnake.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P2imgsnake.InitialImage = CType(resources.GetObject("P2imgsnake.InitialImage"), System.Drawing.Image)
        Me.P2imgsnake.Location = New System.Drawing.Point(611, 389)
        Me.P2imgsnake.Name = "P2imgsnake"
        Me.P2imgsnake.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake.TabIndex = 301
        Me.P2imgsnake.TabStop = False
        '
        'P2imgsnake2
        '
        Me.P2imgsnake2.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake2.Image = CType(resources.GetObject("P2imgsnake2.Image"), System.Drawing.Image)
        Me.P2imgsnake2.Location = New System.Drawing.Point(627, 405)
        Me.P2imgsnake2.Name = "P2imgsnake2"
        Me.P2imgsnake2.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake2.TabIndex = 302
        Me.P2imgsnake2.TabStop = False
        '
        'P2imgsnake3
        '
        Me.P2imgsnake3.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake3.Image = CType(resources.GetObject("P2imgsnake3.Image"), System.Drawing.Image)
        Me.P2imgsnake3.Location = New System.Drawing.Point(640, 416)
        Me.P2imgsnake3.Name = "P2imgsnake3"
        Me.P2imgsnake3.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake3.TabIndex = 303
        Me.P2imgsnake3.TabStop = False
        '
        'P2imgsnake4
        '
        Me.P2imgsnake4.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake4.Image = CType(resources.GetObject("P2imgsnake4.Image"), System.Drawing.Image)
        Me.P2imgsnake4.Location = New System.Drawing.Point(648, 424)
        Me.P2imgsnake4.Name = "P2imgsnake4"
        Me.P2imgsnake4.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake4.TabIndex = 304
        Me.P2imgsnake4.TabStop = False
        '
        'P2imgsnake5
        '
        Me.P2imgsnake5.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake5.Image = CType(resources.GetObject("P2imgsnake5.Image"), System.Drawing.Image)
        Me.P2imgsnake5.Location = New System.Drawing.Point(656, 432)
        Me.P2imgsnake5.Name = "P2imgsnake5"
        Me.P2imgsnake5.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake5.TabIndex = 305
        Me.P2imgsnake5.TabStop = False
        '
        'P2imgsnake6
        '
        Me.P2imgsnake6.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake6.Image = CType(resources.GetObject("P2imgsnake6.Image"), System.Drawing.Image)
        Me.P2imgsnake6.Location = New System.Drawing.Point(664, 440)
        Me.P2imgsnake6.Name = "P2imgsnake6"
        Me.P2imgsnake6.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake6.TabIndex = 306
        Me.P2imgsnake6.TabStop = False
        '
        'P2imgsnake7
        '
        Me.P2imgsnake7.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake7.Image = CType(resources.GetObject("P2imgsnake7.Image"), System.Drawing.Image)
        Me.P2imgsnake7.Location = New System.Drawing.Point(672, 448)
        Me.P2imgsnake7.Name = "P2imgsnake7"
        Me.P2imgsnake7.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake7.TabIndex = 307
        Me.P2imgsnake7.TabStop = False
        '
        'P2imgsnake8
        '
        Me.P2imgsnake8.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake8.Image = CType(resources.GetObject("P2imgsnake8.Image"), System.Drawing.Image)
        Me.P2imgsnake8.Location = New System.Drawing.Point(680, 456)
        Me.P2imgsnake8.Name = "P2imgsnake8"
        Me.P2imgsnake8.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake8.TabIndex = 308
        Me.P2imgsnake8.TabStop = False
        '
        'P2imgsnake9
        '
        Me.P2imgsnake9.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake9.Image = CType(resources.GetObject("P2imgsnake9.Image"), System.Drawing.Image)
        Me.P2imgsnake9.Location = New System.Drawing.Point(688, 464)
        Me.P2imgsnake9.Name = "P2imgsnake9"
        Me.P2imgsnake9.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake9.TabIndex = 309
        Me.P2imgsnake9.TabStop = False
        '
        'P2imgsnake10
        '
        Me.P2imgsnake10.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake10.Image = CType(resources.GetObject("P2imgsnake10.Image"), System.Drawing.Image)
        Me.P2imgsnake10.Location = New System.Drawing.Point(696, 472)
        Me.P2imgsnake10.Name = "P2imgsnake10"
        Me.P2imgsnake10.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake10.TabIndex = 310
        Me.P2imgsnake10.TabStop = False
        '
        'P2imgsnake11
        '
        Me.P2imgsnake11.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake11.Image = CType(resources.GetObject("P2imgsnake11.Image"), System.Drawing.Image)
        Me.P2imgsnake11.Location = New System.Drawing.Point(704, 480)
        Me.P2imgsnake11.Name = "P2imgsnake11"
        Me.P2imgsnake11.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake11.TabIndex = 311
        Me.P2imgsnake11.TabStop = False
        '
        'P2imgsnake12
        '
        Me.P2imgsnake12.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake12.Image = CType(resources.GetObject("P2imgsnake12.Image"), System.Drawing.Image)
        Me.P2imgsnake12.Location = New System.Drawing.Point(712, 488)
        Me.P2imgsnake12.Name = "P2imgsnake12"
        Me.P2imgsnake12.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake12.TabIndex = 312
        Me.P2imgsnake12.TabStop = False
        '
        'P2imgsnake13
        '
        Me.P2imgsnake13.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake13.Image = CType(resources.GetObject("P2imgsnake13.Image"), System.Drawing.Image)
        Me.P2imgsnake13.Location = New System.Drawing.Point(720, 496)
        Me.P2imgsnake13.Name = "P2imgsnake13"
        Me.P2imgsnake13.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake13.TabIndex = 313
        Me.P2imgsnake13.TabStop = False
        '
        'P2imgsnake14
        '
        Me.P2imgsnake14.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake14.Image = CType(resources.GetObject("P2imgsnake14.Image"), System.Drawing.Image)
        Me.P2imgsnake14.Location = New System.Drawing.Point(728, 504)
        Me.P2imgsnake14.Name = "P2imgsnake14"
        Me.P2imgsnake14.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake14.TabIndex = 314
        Me.P2imgsnake14.TabStop = False
        '
        'P2imgsnake15
        '
        Me.P2imgsnake15.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake15.Image = CType(resources.GetObject("P2imgsnake15.Image"), System.Drawing.Image)
        Me.P2imgsnake15.Location = New System.Drawing.Point(736, 512)
        Me.P2imgsnake15.Name = "P2imgsnake15"
        Me.P2imgsnake15.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake15.TabIndex = 315
        Me.P2imgsnake15.TabStop = False
        '
        'P2imgsnake16
        '
        Me.P2imgsnake16.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake16.Image = CType(resources.GetObject("P2imgsnake16.Image"), System.Drawing.Image)
        Me.P2imgsnake16.Location = New System.Drawing.Point(744, 520)
        Me.P2imgsnake16.Name = "P2imgsnake16"
        Me.P2imgsnake16.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake16.TabIndex = 316
        Me.P2imgsnake16.TabStop = False
        '
        'P2imgsnake17
        '
        Me.P2imgsnake17.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake17.Image = CType(resources.GetObject("P2imgsnake17.Image"), System.Drawing.Image)
        Me.P2imgsnake17.Location = New System.Drawing.Point(752, 528)
        Me.P2imgsnake17.Name = "P2imgsnake17"
        Me.P2imgsnake17.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake17.TabIndex = 317
        Me.P2imgsnake17.TabStop = False
        '
        'P2imgsnake18
        '
        Me.P2imgsnake18.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake18.Image = CType(resources.GetObject("P2imgsnake18.Image"), System.Drawing.Image)
        Me.P2imgsnake18.Location = New System.Drawing.Point(760, 536)
        Me.P2imgsnake18.Name = "P2imgsnake18"
        Me.P2imgsnake18.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake18.TabIndex = 318
        Me.P2imgsnake18.TabStop = False
        '
        'P2imgsnake19
        '
        Me.P2imgsnake19.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake19.Image = CType(resources.GetObject("P2imgsnake19.Image"), System.Drawing.Image)
        Me.P2imgsnake19.Location = New System.Drawing.Point(768, 544)
        Me.P2imgsnake19.Name = "P2imgsnake19"
        Me.P2imgsnake19.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake19.TabIndex = 319
        Me.P2imgsnake19.TabStop = False
        '
        'P2imgsnake20
        '
        Me.P2imgsnake20.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake20.Image = CType(resources.GetObject("P2imgsnake20.Image"), System.Drawing.Image)
        Me.P2imgsnake20.Location = New System.Drawing.Point(776, 552)
        Me.P2imgsnake20.Name = "P2imgsnake20"
        Me.P2imgsnake20.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake20.TabIndex = 320
        Me.P2imgsnake20.TabStop = False
        '
        'P2imgsnake21
        '
        Me.P2imgsnake21.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake21.Image = CType(resources.GetObject("P2imgsnake21.Image"), System.Drawing.Image)
        Me.P2imgsnake21.Location = New System.Drawing.Point(784, 560)
        Me.P2imgsnake21.Name = "P2imgsnake21"
        Me.P2imgsnake21.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake21.TabIndex = 321
        Me.P2imgsnake21.TabStop = False
        '
        'P2imgsnake22
        '
        Me.P2imgsnake22.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake22.Image = CType(resources.GetObject("P2imgsnake22.Image"), System.Drawing.Image)
        Me.P2imgsnake22.Location = New System.Drawing.Point(792, 568)
        Me.P2imgsnake22.Name = "P2imgsnake22"
        Me.P2imgsnake22.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake22.TabIndex = 322
        Me.P2imgsnake22.TabStop = False
        '
        'P2imgsnake23
        '
        Me.P2imgsnake23.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake23.Image = CType(resources.GetObject("P2imgsnake23.Image"), System.Drawing.Image)
        Me.P2imgsnake23.Location = New System.Drawing.Point(800, 576)
        Me.P2imgsnake23.Name = "P2imgsnake23"
        Me.P2imgsnake23.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake23.TabIndex = 323
        Me.P2imgsnake23.TabStop = False
        '
        'P2imgsnake24
        '
        Me.P2imgsnake24.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake24.Image = CType(resources.GetObject("P2imgsnake24.Image"), System.Drawing.Image)
        Me.P2imgsnake24.Location = New System.Drawing.Point(808, 584)
        Me.P2imgsnake24.Name = "P2imgsnake24"
        Me.P2imgsnake24.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake24.TabIndex = 324
        Me.P2imgsnake24.TabStop = False
        '
        'P2imgsnake25
        '
        Me.P2imgsnake25.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake25.Image = CType(resources.GetObject("P2imgsnake25.Image"), System.Drawing.Image)
        Me.P2imgsnake25.Location = New System.Drawing.Point(816, 592)
        Me.P2imgsnake25.Name = "P2imgsnake25"
        Me.P2imgsnake25.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake25.TabIndex = 325
        Me.P2imgsnake25.TabStop = False
        '
        'P2imgsnake26
        '
        Me.P2imgsnake26.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake26.Image = CType(resources.GetObject("P2imgsnake26.Image"), System.Drawing.Image)
        Me.P2imgsnake26.Location = New System.Drawing.Point(824, 600)
        Me.P2imgsnake26.Name = "P2imgsnake26"
        Me.P2imgsnake26.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake26.TabIndex = 326
        Me.P2imgsnake26.TabStop = False
        '
        'P2imgsnake28
        '
        Me.P2imgsnake28.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake28.Image = CType(resources.GetObject("P2imgsnake28.Image"), System.Drawing.Image)
        Me.P2imgsnake28.Location = New System.Drawing.Point(840, 616)
        Me.P2imgsnake28.Name = "P2imgsnake28"
        Me.P2imgsnake28.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake28.TabIndex = 328
        Me.P2imgsnake28.TabStop = False
        '
        'P2imgsnake27
        '
        Me.P2imgsnake27.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake27.Image = CType(resources.GetObject("P2imgsnake27.Image"), System.Drawing.Image)
        Me.P2imgsnake27.Location = New System.Drawing.Point(848, 624)
        Me.P2imgsnake27.Name = "P2imgsnake27"
        Me.P2imgsnake27.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake27.TabIndex = 329
        Me.P2imgsnake27.TabStop = False
        '
        'P2imgsnake29
        '
        Me.P2imgsnake29.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake29.Image = CType(resources.GetObject("P2imgsnake29.Image"), System.Drawing.Image)
        Me.P2imgsnake29.Location = New System.Drawing.Point(856, 632)
        Me.P2imgsnake29.Name = "P2imgsnake29"
        Me.P2imgsnake29.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake29.TabIndex = 330
        Me.P2imgsnake29.TabStop = False
        '
        'P2imgsnake30
        '
        Me.P2imgsnake30.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake30.Image = CType(resources.GetObject("P2imgsnake30.Image"), System.Drawing.Image)
        Me.P2imgsnake30.Location = New System.Drawing.Point(864, 640)
        Me.P2imgsnake30.Name = "P2imgsnake30"
        Me.P2imgsnake30.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake30.TabIndex = 331
        Me.P2imgsnake30.TabStop = False
        '
        'P2imgsnake31
        '
        Me.P2imgsnake31.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake31.Image = CType(resources.GetObject("P2imgsnake31.Image"), System.Drawing.Image)
        Me.P2imgsnake31.Location = New System.Drawing.Point(872, 648)
        Me.P2imgsnake31.Name = "P2imgsnake31"
        Me.P2imgsnake31.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake31.TabIndex = 332
        Me.P2imgsnake31.TabStop = False
        '
        'P2imgsnake32
        '
        Me.P2imgsnake32.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake32.Image = CType(resources.GetObject("P2imgsnake32.Image"), System.Drawing.Image)
        Me.P2imgsnake32.Location = New System.Drawing.Point(880, 656)
        Me.P2imgsnake32.Name = "P2imgsnake32"
        Me.P2imgsnake32.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake32.TabIndex = 333
        Me.P2imgsnake32.TabStop = False
        '
        'P2imgsnake33
        '
        Me.P2imgsnake33.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake33.Image = CType(resources.GetObject("P2imgsnake33.Image"), System.Drawing.Image)
        Me.P2imgsnake33.Location = New System.Drawing.Point(888, 664)
        Me.P2imgsnake33.Name = "P2imgsnake33"
        Me.P2imgsnake33.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake33.TabIndex = 334
        Me.P2imgsnake33.TabStop = False
        '
        'P2imgsnake34
        '
        Me.P2imgsnake34.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake34.Image = CType(resources.GetObject("P2imgsnake34.Image"), System.Drawing.Image)
        Me.P2imgsnake34.Location = New System.Drawing.Point(896, 672)
        Me.P2imgsnake34.Name = "P2imgsnake34"
        Me.P2imgsnake34.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake34.TabIndex = 335
        Me.P2imgsnake34.TabStop = False
        '
        'P2imgsnake35
        '
        Me.P2imgsnake35.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake35.Image = CType(resources.GetObject("P2imgsnake35.Image"), System.Drawing.Image)
        Me.P2imgsnake35.Location = New System.Drawing.Point(904, 680)
        Me.P2imgsnake35.Name = "P2imgsnake35"
        Me.P2imgsnake35.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake35.TabIndex = 336
        Me.P2imgsnake35.TabStop = False
        '
        'P2imgsnake36
        '
        Me.P2imgsnake36.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake36.Image = CType(resources.GetObject("P2imgsnake36.Image"), System.Drawing.Image)
        Me.P2imgsnake36.Location = New System.Drawing.Point(912, 688)
        Me.P2imgsnake36.Name = "P2imgsnake36"
        Me.P2imgsnake36.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake36.TabIndex = 337
        Me.P2imgsnake36.TabStop = False
        '
        'P2imgsnake37
        '
        Me.P2imgsnake37.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake37.Image = CType(resources.GetObject("P2imgsnake37.Image"), System.Drawing.Image)
        Me.P2imgsnake37.Location = New System.Drawing.Point(920, 696)
        Me.P2imgsnake37.Name = "P2imgsnake37"
        Me.P2imgsnake37.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake37.TabIndex = 338
        Me.P2imgsnake37.TabStop = False
        '
        'P2imgsnake38
        '
        Me.P2imgsnake38.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake38.Image = CType(resources.GetObject("P2imgsnake38.Image"), System.Drawing.Image)
        Me.P2imgsnake38.Location = New System.Drawing.Point(928, 704)
        Me.P2imgsnake38.Name = "P2imgsnake38"
        Me.P2imgsnake38.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake38.TabIndex = 339
        Me.P2imgsnake38.TabStop = False
        '
        'P2imgsnake39
        '
        Me.P2imgsnake39.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake39.Image = CType(resources.GetObject("P2imgsnake39.Image"), System.Drawing.Image)
        Me.P2imgsnake39.Location = New System.Drawing.Point(936, 712)
        Me.P2imgsnake39.Name = "P2imgsnake39"
        Me.P2imgsnake39.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake39.TabIndex = 340
        Me.P2imgsnake39.TabStop = False
        '
        'P2imgsnake40
        '
        Me.P2imgsnake40.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake40.Image = CType(resources.GetObject("P2imgsnake40.Image"), System.Drawing.Image)
        Me.P2imgsnake40.Location = New System.Drawing.Point(832, 664)
        Me.P2imgsnake40.Name = "P2imgsnake40"
        Me.P2imgsnake40.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake40.TabIndex = 341
        Me.P2imgsnake40.TabStop = False
        '
        'P2imgsnake41
        '
        Me.P2imgsnake41.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake41.Image = CType(resources.GetObject("P2imgsnake41.Image"), System.Drawing.Image)
        Me.P2imgsnake41.Location = New System.Drawing.Point(840, 672)
        Me.P2imgsnake41.Name = "P2imgsnake41"
        Me.P2imgsnake41.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake41.TabIndex = 342
        Me.P2imgsnake41.TabStop = False
        '
        'P2imgsnake42
        '
        Me.P2imgsnake42.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake42.Image = CType(resources.GetObject("P2imgsnake42.Image"), System.Drawing.Image)
        Me.P2imgsnake42.Location = New System.Drawing.Point(848, 680)
        Me.P2imgsnake42.Name = "P2imgsnake42"
        Me.P2imgsnake42.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake42.TabIndex = 343
        Me.P2imgsnake42.TabStop = False
        '
        'P2imgsnake43
        '
        Me.P2imgsnake43.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake43.Image = CType(resources.GetObject("P2imgsnake43.Image"), System.Drawing.Image)
        Me.P2imgsnake43.Location = New System.Drawing.Point(856, 688)
        Me.P2imgsnake43.Name = "P2imgsnake43"
        Me.P2imgsnake43.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake43.TabIndex = 344
        Me.P2imgsnake43.TabStop = False
        '
        'P2imgsnake44
        '
        Me.P2imgsnake44.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake44.Image = CType(resources.GetObject("P2imgsnake44.Image"), System.Drawing.Image)
        Me.P2imgsnake44.Location = New System.Drawing.Point(864, 696)
        Me.P2imgsnake44.Name = "P2imgsnake44"
        Me.P2imgsnake44.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake44.TabIndex = 345
        Me.P2imgsnake44.TabStop = False
        '
        'P2imgsnake45
        '
        Me.P2imgsnake45.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake45.Image = CType(resources.GetObject("P2imgsnake45.Image"), System.Drawing.Image)
        Me.P2imgsnake45.Location = New System.Drawing.Point(872, 704)
        Me.P2imgsnake45.Name = "P2imgsnake45"
        Me.P2imgsnake45.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake45.TabIndex = 346
        Me.P2imgsnake45.TabStop = False
        '
        'P2imgsnake46
        '
        Me.P2imgsnake46.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake46.Image = CType(resources.GetObject("P2imgsnake46.Image"), System.Drawing.Image)
        Me.P2imgsnake46.Location = New System.Drawing.Point(880, 712)
        Me.P2imgsnake46.Name = "P2imgsnake46"
        Me.P2imgsnake46.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake46.TabIndex = 347
        Me.P2imgsnake46.TabStop = False
        '
        'P2imgsnake47
        '
        Me.P2imgsnake47.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake47.Image = CType(resources.GetObject("P2imgsnake47.Image"), System.Drawing.Image)
        Me.P2imgsnake47.Location = New System.Drawing.Point(888, 720)
        Me.P2imgsnake47.Name = "P2imgsnake47"
        Me.P2imgsnake47.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake47.TabIndex = 348
        Me.P2imgsnake47.TabStop = False
        '
        'P2imgsnake48
        '
        Me.P2imgsnake48.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake48.Image = CType(resources.GetObject("P2imgsnake48.Image"), System.Drawing.Image)
        Me.P2imgsnake48.Location = New System.Drawing.Point(896, 728)
        Me.P2imgsnake48.Name = "P2imgsnake48"
        Me.P2imgsnake48.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake48.TabIndex = 349
        Me.P2imgsnake48.TabStop = False
        '
        'P2imgsnake50
        '
        Me.P2imgsnake50.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake50.Image = CType(resources.GetObject("P2imgsnake50.Image"), System.Drawing.Image)
        Me.P2imgsnake50.Location = New System.Drawing.Point(912, 740)
        Me.P2imgsnake50.Name = "P2imgsnake50"
        Me.P2imgsnake50.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake50.TabIndex = 350
        Me.P2imgsnake50.TabStop = False
        '
        'P2imgsnake49
        '
        Me.P2imgsnake49.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake49.Image = CType(resources.GetObject("P2imgsnake49.Image"), System.Drawing.Image)
        Me.P2imgsnake49.Location = New System.Drawing.Point(904, 736)
        Me.P2imgsnake49.Name = "P2imgsnake49"
        Me.P2imgsnake49.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake49.TabIndex = 351
        Me.P2imgsnake49.TabStop = False
        '
        'P2imgsnake51
        '
        Me.P2imgsnake51.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake51.Image = CType(resources.GetObject("P2imgsnake51.Image"), System.Drawing.Image)
        Me.P2imgsnake51.Location = New System.Drawing.Point(816, 672)
        Me.P2imgsnake51.Name = "P2imgsnake51"
        Me.P2imgsnake51.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake51.TabIndex = 352
        Me.P2imgsnake51.TabStop = False
        '
        'P2imgsnake52
        '
        Me.P2imgsnake52.BackColor = System.Drawing.Color.Lime
        Me.P2imgsnake52.Image = CType(resources.GetObject("P2imgsnake52.Image"), System.Drawing.Image)
        Me.P2imgsnake52.Location = New System.Drawing.Point(824, 680)
        Me.P2imgsnake52.Name = "P2imgsnake52"
        Me.P2imgsnake52.Size = New System.Drawing.Size(10, 10)
        Me.P2imgsnake52.TabIndex = 353
        Me.P2imgsnake52.TabStop = False
        '
        'P2CS
        '
        Me.P2CS.AutoSize = True
        Me.P2CS.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2CS.Location = New System.Drawing.Point(977, 166)
        Me.P2CS.Name = "P2CS"
        Me.P2CS.Size = New System.Drawing.Size(161, 20)
        Me.P2CS.TabIndex = 354
        Me.P2CS.Text = "Player 2: Current Score:"
        '
        'P2HS
        '
        Me.P2HS.AutoSize = True
        Me.P2HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2HS.ForeColor = System.Drawing.Color.Indigo
        Me.P2HS.Location = New System.Drawing.Point(979, 203)
        Me.P2HS.Name = "P2HS"
        Me.P2HS.Size = New System.Drawing.Size(156, 20)
        Me.P2HS.TabIndex = 355
        Me.P2HS.Text = "Player 2: High Score:"
        '
        'numP2CS
        '
        Me.numP2CS.AutoSize = True
        Me.numP2CS.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP2CS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numP2CS.Location = New System.Drawing.Point(1157, 160)
        Me.numP2CS.Name = "numP2CS"
        Me.numP2CS.Size = New System.Drawing.Size(32, 33)
        Me.numP2CS.TabIndex = 356
        Me.numP2CS.Text = "0"
        '
        'numP2HS
        '
        Me.numP2HS.AutoSize = True
        Me.numP2HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP2HS.ForeColor = System.Drawing.Color.Brown
        Me.numP2HS.Location = New System.Drawing.Point(1158, 203)
        Me.numP2HS.Name = "numP2HS"
        Me.numP2HS.Size = New System.Drawing.Size(26, 29)
        Me.numP2HS.TabIndex = 357
        Me.numP2HS.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Indigo
        Me.Label7.Location = New System.Drawing.Point(985, 334)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 20)
        Me.Label7.TabIndex = 358
        Me.Label7.Text = "Co-Op: High Score:"
        '
        'numcoopHS
        '
        Me.numcoopHS.AutoSize = True
        Me.numcoopHS.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numcoopHS.ForeColor = System.Drawing.Color.Brown
        Me.numcoopHS.Location = New System.Drawing.Point(1128, 327)
        Me.numcoopHS.Name = "numcoopHS"
        Me.numcoopHS.Size = New System.Drawing.Size(26, 29)
        Me.numcoopHS.TabIndex = 359
        Me.numcoopHS.Text = "0"
        '
        'P2prevscore
        '
        Me.P2prevscore.AutoSize = True
        Me.P2prevscore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2prevscore.ForeColor = System.Drawing.Color.Gray
        Me.P2prevscore.Location = New System.Drawing.Point(982, 237)
        Me.P2prevscore.Name = "P2prevscore"
        Me.P2prevscore.Size = New System.Drawing.Size(146, 20)
        Me.P2prevscore.TabIndex = 360
        Me.P2prevscore.Text = "P2: Previous Score:"
        '
        'CoopPrevScore
        '
        Me.CoopPrevScore.AutoSize = True
        Me.CoopPrevScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoopPrevScore.ForeColor = System.Drawing.Color.Gray
        Me.CoopPrevScore.Location = New System.Drawing.Point(985, 379)
        Me.CoopPrevScore.Name = "CoopPrevScore"
        Me.CoopPrevScore.Size = New System.Drawing.Size(169, 20)
        Me.CoopPrevScore.TabIndex = 361
        Me.CoopPrevScore.Text = "Co-Op Previous Score:"
        '
        'numP2prevscore
        '
        Me.numP2prevscore.AutoSize = True
        Me.numP2prevscore.Font = New System.Drawing.Font("Papyrus", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numP2prevscore.Location = New System.Drawing.Point(1132, 237)
        Me.numP2prevscore.Name = "numP2prevscore"
        Me.numP2prevscore.Size = New System.Drawing.Size(27, 33)
        Me.numP2prevscore.TabIndex = 362
        Me.numP2prevscore.Text = "0"
        '
        'numPrevCoopScore
        '
        Me.numPrevCoopScore.AutoSize = True
        Me.numPrevCoopScore.Font = New System.Drawing.Font("Papyrus", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrevCoopScore.Location = New System.Drawing.Point(1157, 373)
        Me.numPrevCoopScore.Name = "numPrevCoopScore"
        Me.numPrevCoopScore.Size = New System.Drawing.Size(27, 33)
        Me.numPrevCoopScore.TabIndex = 363
        Me.numPrevCoopScore.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Bradley Hand ITC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(964, 285)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 26)
        Me.Label1.TabIndex = 364
        Me.Label1.Text = "Current Co op Score"
        '
        'P2_basic_score
        '
        Me.P2_basic_score.Interval = 2000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(199, 19)
        Me.Label4.TabIndex = 368
        Me.Label4.Text = "SnakeX: Two Player: Co - op"
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloseBtn.Image = CType(resources.GetObject("CloseBtn.Image"), System.Drawing.Image)
        Me.CloseBtn.Location = New System.Drawing.Point(1235, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(30, 15)
        Me.CloseBtn.TabIndex = 366
        Me.CloseBtn.TabStop = False
        '
        'MinimiseBtn
        '
        Me.MinimiseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinimiseBtn.Image = CType(resources.GetObject("MinimiseBtn.Image"), System.Drawing.Image)
        Me.MinimiseBtn.Location = New System.Drawing.Point(1199, 0)
        Me.MinimiseBtn.Name = "MinimiseBtn"
        Me.MinimiseBtn.Size = New System.Drawing.Size(30, 15)
        Me.MinimiseBtn.TabIndex = 367
        Me.MinimiseBtn.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Teal
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1276, 23)
        Me.PictureBox1.TabIndex = 365
        Me.PictureBox1.TabStop = False
        '
        'Rock
        '
        Me.Rock.BackColor = System.Drawing.Color.Transparent
        Me.Rock.BackgroundImage = CType(resources.GetObject("Rock.BackgroundImage"), System.Drawing.Image)
        Me.Rock.Image = CType(resources.GetObject("Rock.Image"), System.Drawing.Image)
        Me.Rock.Location = New System.Drawing.Point(520, 343)
        Me.Rock.Name = "Rock"
        Me.Rock.Size = New System.Drawing.Size(20, 20)
        Me.Rock.TabIndex = 369
        Me.Rock.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(974, 688)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 18)
        Me.Label2.TabIndex = 370
        Me.Label2.Text = "Date Last Played:"
        '
        'DateLastPlayedlbl
        '
        Me.DateLastPlayedlbl.AutoSize = True
        Me.DateLastPlayedlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLastPlayedlbl.ForeColor = System.Drawing.Color.Blue
        Me.DateLastPlayedlbl.Location = New System.Drawing.Point(1054, 706)
        Me.DateLastPlayedlbl.Name = "DateLastPlayedlbl"
        Me.DateLastPlayedlbl.Size = New System.Drawing.Size(51, 18)
        Me.DateLastPlayedlbl.TabIndex = 371
        Me.DateLastPlayedlbl.Text = "Label3"
        '
        'P2movement
        '
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Cyan
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1042, 568)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.TabIndex = 372
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(988, 565)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 373
        Me.Label3.Text = "Player 2:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Lime
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(1058, 568)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 374
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Lime
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(1074, 568)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 375
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Lime
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(1090, 568)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox5.TabIndex = 376
        Me.PictureBox5.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(988, 440)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 377
        Me.Label5.Text = "Player 1:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(1057, 440)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 381
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(1073, 440)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 380
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Lime
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(1089, 440)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox8.TabIndex = 379
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Location = New System.Drawing.Point(1042, 440)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 378
        Me.PictureBox9.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1004, 461)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 382
        Me.Label6.Text = "P1 Controls:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1071, 461)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 383
        Me.Label8.Text = "Up: Up Arrow Key"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1071, 480)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 13)
        Me.Label9.TabIndex = 384
        Me.Label9.Text = "Down: Down Arrow Key"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1071, 501)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 13)
        Me.Label10.TabIndex = 385
        Me.Label10.Text = "Right: Right Arrow Key"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1071, 520)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 386
        Me.Label11.Text = "Left: Left Arrow Key"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1071, 648)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 391
        Me.Label12.Text = "Left: A"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(1071, 629)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 390
        Me.Label13.Text = "Right: D"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1071, 608)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 389
        Me.Label14.Text = "Down: S"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1071, 589)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 388
        Me.Label15.Text = "Up: W"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1004, 589)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 387
        Me.Label16.Text = "P2 Controls:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(969, 413)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 542
        Me.Label17.Text = "Controls:"
        '
        'SnakeX_Two_Player_Coop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1276, 774)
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
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.rightwall)
        Me.Controls.Add(Me.topwall)
        Me.Controls.Add(Me.DateLastPlayedlbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Rock)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.MinimiseBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numPrevCoopScore)
        Me.Controls.Add(Me.numP2prevscore)
        Me.Controls.Add(Me.CoopPrevScore)
        Me.Controls.Add(Me.P2prevscore)
        Me.Controls.Add(Me.numcoopHS)
        Me.Controls.Add(Me.Label7)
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
        Me.Controls.Add(Me.Strawberries)
        Me.Controls.Add(Me.Redgrapes)
        Me.Controls.Add(Me.Watermelon)
        Me.Controls.Add(Me.Orange)
        Me.Controls.Add(Me.Banana)
        Me.Controls.Add(Me.numP1HS)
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
        Me.Controls.Add(Me.imgsnake12)
        Me.Controls.Add(Me.imgsnake14)
        Me.Controls.Add(Me.imgsnake13)
        Me.Controls.Add(Me.imgsnake11)
        Me.Controls.Add(Me.imgsnake10)
        Me.Controls.Add(Me.imgsnake9)
        Me.Controls.Add(Me.imgsnake8)
        Me.Controls.Add(Me.imgsnake7)
        Me.Controls.Add(Me.numcoopscore)
        Me.Controls.Add(Me.numP1prevscore)
        Me.Controls.Add(Me.P1prevscore)
        Me.Controls.Add(Me.P1curscore)
        Me.Controls.Add(Me.numP1CS)
        Me.Controls.Add(Me.Timelbl)
        Me.Controls.Add(Me.Datelbl)
        Me.Controls.Add(Me.imgsnake6)
        Me.Controls.Add(Me.imgsnake5)
        Me.Controls.Add(Me.imgsnake4)
        Me.Controls.Add(Me.imgsnake3)
        Me.Controls.Add(Me.imgsnake2)
        Me.Controls.Add(Me.leftwall)
        Me.Controls.Add(Me.bottomwall)
        Me.Controls.Add(Me.Apple)
        Me.Controls.Add(Me.imgsnake)
        Me.Controls.Add(Me.foodarea)
        Me.Controls.Add(Me.background)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SnakeX_Two_Player_Coop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SnakeX: Two Player - Co-op"
        CType(Me.Strawberries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Redgrapes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Watermelon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Banana, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Apple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgsnake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.background, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foodarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2imgsnake52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
