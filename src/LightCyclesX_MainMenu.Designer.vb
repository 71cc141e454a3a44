<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LightCyclesX_MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LightCyclesX_MainMenu))
        Me.PlayNowBtn = New System.Windows.Forms.Button
        Me.label1 = New System.Windows.Forms.Label
        Me.Minimisebtn = New System.Windows.Forms.Button
        Me.Closebtn = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.HelpBtn = New System.Windows.Forms.Button
        Me.HighscoresBtn = New System.Windows.Forms.Button
        Me.BackToMainMenuBtn = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PlayNowBtn
        '
        Me.PlayNowBtn.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PlayNowBtn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PlayNowBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayNowBtn.Font = New System.Drawing.Font("Motorwerk", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayNowBtn.Location = New System.Drawing.Point(416, 401)
        Me.PlayNowBtn.Name = "PlayNowBtn"
        Me.PlayNowBtn.Size = New System.Drawing.Size(142, 34)
        Me.PlayNowBtn.TabIndex = 0
        Me.PlayNowBtn.Text = "Play Now!"
        Me.PlayNowBtn.UseVisualStyleBackColor = False
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.BackColor = System.Drawing.Color.Transparent
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.label1.Location = New System.Drawing.Point(362, 24)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(275, 25)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Welcome to Light CycleX"
        '
        'Minimisebtn
        '
        Me.Minimisebtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Minimisebtn.BackgroundImage = CType(resources.GetObject("Minimisebtn.BackgroundImage"), System.Drawing.Image)
        Me.Minimisebtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Minimisebtn.Location = New System.Drawing.Point(816, 0)
        Me.Minimisebtn.Name = "Minimisebtn"
        Me.Minimisebtn.Size = New System.Drawing.Size(30, 15)
        Me.Minimisebtn.TabIndex = 18
        Me.Minimisebtn.UseVisualStyleBackColor = False
        '
        'Closebtn
        '
        Me.Closebtn.BackColor = System.Drawing.Color.Red
        Me.Closebtn.BackgroundImage = My.Resources.Resources.closebtn
        Me.Closebtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Closebtn.Location = New System.Drawing.Point(852, 0)
        Me.Closebtn.Name = "Closebtn"
        Me.Closebtn.Size = New System.Drawing.Size(30, 15)
        Me.Closebtn.TabIndex = 17
        Me.Closebtn.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(891, 20)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'HelpBtn
        '
        Me.HelpBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HelpBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpBtn.ForeColor = System.Drawing.Color.Black
        Me.HelpBtn.Location = New System.Drawing.Point(791, 26)
        Me.HelpBtn.Name = "HelpBtn"
        Me.HelpBtn.Size = New System.Drawing.Size(88, 34)
        Me.HelpBtn.TabIndex = 19
        Me.HelpBtn.Text = "Help"
        Me.HelpBtn.UseVisualStyleBackColor = False
        '
        'HighscoresBtn
        '
        Me.HighscoresBtn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.HighscoresBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HighscoresBtn.Font = New System.Drawing.Font("Motorwerk", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HighscoresBtn.Location = New System.Drawing.Point(742, 401)
        Me.HighscoresBtn.Name = "HighscoresBtn"
        Me.HighscoresBtn.Size = New System.Drawing.Size(137, 34)
        Me.HighscoresBtn.TabIndex = 20
        Me.HighscoresBtn.Text = "Highscores"
        Me.HighscoresBtn.UseVisualStyleBackColor = False
        '
        'BackToMainMenuBtn
        '
        Me.BackToMainMenuBtn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackToMainMenuBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackToMainMenuBtn.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackToMainMenuBtn.Location = New System.Drawing.Point(0, 24)
        Me.BackToMainMenuBtn.Name = "BackToMainMenuBtn"
        Me.BackToMainMenuBtn.Size = New System.Drawing.Size(116, 25)
        Me.BackToMainMenuBtn.TabIndex = 21
        Me.BackToMainMenuBtn.Text = "Back to Main Menu"
        Me.BackToMainMenuBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BackToMainMenuBtn.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(177, 19)
        Me.Label4.TabIndex = 228
        Me.Label4.Text = "Welcome to Light CycleX"
        '
        'LightCyclesX_MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.light_cycle_MainMenu_img
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(891, 447)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BackToMainMenuBtn)
        Me.Controls.Add(Me.HighscoresBtn)
        Me.Controls.Add(Me.HelpBtn)
        Me.Controls.Add(Me.Minimisebtn)
        Me.Controls.Add(Me.Closebtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.PlayNowBtn)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LightCyclesX_MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LightCycleX"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PlayNowBtn As System.Windows.Forms.Button
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents Minimisebtn As System.Windows.Forms.Button
    Friend WithEvents Closebtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents HelpBtn As System.Windows.Forms.Button
    Friend WithEvents HighscoresBtn As System.Windows.Forms.Button
    Friend WithEvents BackToMainMenuBtn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
