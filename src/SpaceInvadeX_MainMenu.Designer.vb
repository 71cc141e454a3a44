<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpaceInvadeX_MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpaceInvadeX_MainMenu))
        Me.Label1 = New System.Windows.Forms.Label
        Me.PlayNowBtn = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.CloseBtn = New System.Windows.Forms.PictureBox
        Me.MinimiseBtn = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.HelpBtn = New System.Windows.Forms.Button
        Me.BackToMainMenuBtn = New System.Windows.Forms.Button
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("OCR A Extended", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(322, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome to Space InvadeX"
        '
        'PlayNowBtn
        '
        Me.PlayNowBtn.BackColor = System.Drawing.Color.Purple
        Me.PlayNowBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayNowBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayNowBtn.ForeColor = System.Drawing.Color.Transparent
        Me.PlayNowBtn.Location = New System.Drawing.Point(385, 386)
        Me.PlayNowBtn.Name = "PlayNowBtn"
        Me.PlayNowBtn.Size = New System.Drawing.Size(125, 34)
        Me.PlayNowBtn.TabIndex = 1
        Me.PlayNowBtn.Text = "Play Now!"
        Me.PlayNowBtn.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.DarkMagenta
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(194, 19)
        Me.Label4.TabIndex = 233
        Me.Label4.Text = "Welcome to Space InvadeX"
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloseBtn.Image = CType(resources.GetObject("CloseBtn.Image"), System.Drawing.Image)
        Me.CloseBtn.Location = New System.Drawing.Point(827, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(30, 15)
        Me.CloseBtn.TabIndex = 231
        Me.CloseBtn.TabStop = False
        '
        'MinimiseBtn
        '
        Me.MinimiseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinimiseBtn.Image = CType(resources.GetObject("MinimiseBtn.Image"), System.Drawing.Image)
        Me.MinimiseBtn.Location = New System.Drawing.Point(791, 0)
        Me.MinimiseBtn.Name = "MinimiseBtn"
        Me.MinimiseBtn.Size = New System.Drawing.Size(30, 15)
        Me.MinimiseBtn.TabIndex = 232
        Me.MinimiseBtn.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Purple
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(869, 21)
        Me.PictureBox1.TabIndex = 230
        Me.PictureBox1.TabStop = False
        '
        'HelpBtn
        '
        Me.HelpBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpBtn.ForeColor = System.Drawing.Color.Transparent
        Me.HelpBtn.Location = New System.Drawing.Point(752, 27)
        Me.HelpBtn.Name = "HelpBtn"
        Me.HelpBtn.Size = New System.Drawing.Size(105, 34)
        Me.HelpBtn.TabIndex = 234
        Me.HelpBtn.Text = "Help"
        Me.HelpBtn.UseVisualStyleBackColor = False
        '
        'BackToMainMenuBtn
        '
        Me.BackToMainMenuBtn.BackColor = System.Drawing.Color.Purple
        Me.BackToMainMenuBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackToMainMenuBtn.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackToMainMenuBtn.ForeColor = System.Drawing.Color.White
        Me.BackToMainMenuBtn.Location = New System.Drawing.Point(0, 27)
        Me.BackToMainMenuBtn.Name = "BackToMainMenuBtn"
        Me.BackToMainMenuBtn.Size = New System.Drawing.Size(116, 25)
        Me.BackToMainMenuBtn.TabIndex = 235
        Me.BackToMainMenuBtn.Text = "Back to Main Menu"
        Me.BackToMainMenuBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BackToMainMenuBtn.UseVisualStyleBackColor = False
        '
        'SpaceInvadeX_MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.SpaceInvadeX_MainMenu_img
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(869, 432)
        Me.Controls.Add(Me.BackToMainMenuBtn)
        Me.Controls.Add(Me.HelpBtn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.MinimiseBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PlayNowBtn)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SpaceInvadeX_MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SpaceInvadeX: MainMenu"
        CType(Me.CloseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimiseBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PlayNowBtn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CloseBtn As System.Windows.Forms.PictureBox
    Friend WithEvents MinimiseBtn As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents HelpBtn As System.Windows.Forms.Button
    Friend WithEvents BackToMainMenuBtn As System.Windows.Forms.Button
End Class
