<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TheBigGame_Cover_Menu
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SnakeXBtn = New System.Windows.Forms.Button()
        Me.SpaceInvadeXBtn = New System.Windows.Forms.Button()
        Me.LightCycleXBtn = New System.Windows.Forms.Button()
        Me.HelpBtn = New System.Windows.Forms.Button()
        Me.AboutBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(150, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 31)
        Me.Label1.Text = "TheBigGame"
        '
        'SnakeXBtn
        '
        Me.SnakeXBtn.Location = New System.Drawing.Point(30, 250)
        Me.SnakeXBtn.Name = "SnakeXBtn"
        Me.SnakeXBtn.Size = New System.Drawing.Size(130, 34)
        Me.SnakeXBtn.TabIndex = 0
        Me.SnakeXBtn.Text = "SnakeX"
        '
        'SpaceInvadeXBtn
        '
        Me.SpaceInvadeXBtn.Location = New System.Drawing.Point(185, 250)
        Me.SpaceInvadeXBtn.Name = "SpaceInvadeXBtn"
        Me.SpaceInvadeXBtn.Size = New System.Drawing.Size(130, 34)
        Me.SpaceInvadeXBtn.TabIndex = 1
        Me.SpaceInvadeXBtn.Text = "SpaceInvadeX"
        '
        'LightCycleXBtn
        '
        Me.LightCycleXBtn.Location = New System.Drawing.Point(340, 250)
        Me.LightCycleXBtn.Name = "LightCycleXBtn"
        Me.LightCycleXBtn.Size = New System.Drawing.Size(130, 34)
        Me.LightCycleXBtn.TabIndex = 2
        Me.LightCycleXBtn.Text = "LightCycleX"
        '
        'HelpBtn
        '
        Me.HelpBtn.Location = New System.Drawing.Point(12, 12)
        Me.HelpBtn.Name = "HelpBtn"
        Me.HelpBtn.Size = New System.Drawing.Size(75, 25)
        Me.HelpBtn.TabIndex = 3
        Me.HelpBtn.Text = "Help"
        '
        'AboutBtn
        '
        Me.AboutBtn.Location = New System.Drawing.Point(93, 12)
        Me.AboutBtn.Name = "AboutBtn"
        Me.AboutBtn.Size = New System.Drawing.Size(75, 25)
        Me.AboutBtn.TabIndex = 4
        Me.AboutBtn.Text = "About"
        '
        'TheBigGame_Cover_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(500, 310)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SnakeXBtn)
        Me.Controls.Add(Me.SpaceInvadeXBtn)
        Me.Controls.Add(Me.LightCycleXBtn)
        Me.Controls.Add(Me.HelpBtn)
        Me.Controls.Add(Me.AboutBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "TheBigGame_Cover_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TheBigGame"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SnakeXBtn As System.Windows.Forms.Button
    Friend WithEvents SpaceInvadeXBtn As System.Windows.Forms.Button
    Friend WithEvents LightCycleXBtn As System.Windows.Forms.Button
    Friend WithEvents HelpBtn As System.Windows.Forms.Button
    Friend WithEvents AboutBtn As System.Windows.Forms.Button

End Class
