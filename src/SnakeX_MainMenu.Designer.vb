<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SnakeX_MainMenu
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
        Me.SinglePlayerBtn = New System.Windows.Forms.Button()
        Me.SinglePlayerClassicBtn = New System.Windows.Forms.Button()
        Me.TwoPlayerBattleBtn = New System.Windows.Forms.Button()
        Me.TwoPlayerCoopBtn = New System.Windows.Forms.Button()
        Me.BackToMainMenuBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(110, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 25)
        Me.Label1.Text = "Welcome to SnakeX"
        '
        'SinglePlayerBtn
        '
        Me.SinglePlayerBtn.Location = New System.Drawing.Point(120, 90)
        Me.SinglePlayerBtn.Name = "SinglePlayerBtn"
        Me.SinglePlayerBtn.Size = New System.Drawing.Size(200, 30)
        Me.SinglePlayerBtn.TabIndex = 0
        Me.SinglePlayerBtn.Text = "Single Player"
        '
        'SinglePlayerClassicBtn
        '
        Me.SinglePlayerClassicBtn.Location = New System.Drawing.Point(120, 130)
        Me.SinglePlayerClassicBtn.Name = "SinglePlayerClassicBtn"
        Me.SinglePlayerClassicBtn.Size = New System.Drawing.Size(200, 30)
        Me.SinglePlayerClassicBtn.TabIndex = 1
        Me.SinglePlayerClassicBtn.Text = "Single Player Classic"
        '
        'TwoPlayerBattleBtn
        '
        Me.TwoPlayerBattleBtn.Location = New System.Drawing.Point(120, 170)
        Me.TwoPlayerBattleBtn.Name = "TwoPlayerBattleBtn"
        Me.TwoPlayerBattleBtn.Size = New System.Drawing.Size(200, 30)
        Me.TwoPlayerBattleBtn.TabIndex = 2
        Me.TwoPlayerBattleBtn.Text = "Two Player Battle"
        '
        'TwoPlayerCoopBtn
        '
        Me.TwoPlayerCoopBtn.Location = New System.Drawing.Point(120, 210)
        Me.TwoPlayerCoopBtn.Name = "TwoPlayerCoopBtn"
        Me.TwoPlayerCoopBtn.Size = New System.Drawing.Size(200, 30)
        Me.TwoPlayerCoopBtn.TabIndex = 3
        Me.TwoPlayerCoopBtn.Text = "Two Player Co-op"
        '
        'BackToMainMenuBtn
        '
        Me.BackToMainMenuBtn.Location = New System.Drawing.Point(0, 0)
        Me.BackToMainMenuBtn.Name = "BackToMainMenuBtn"
        Me.BackToMainMenuBtn.Size = New System.Drawing.Size(116, 25)
        Me.BackToMainMenuBtn.TabIndex = 4
        Me.BackToMainMenuBtn.Text = "Back to Main Menu"
        '
        'SnakeX_MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(440, 270)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SinglePlayerBtn)
        Me.Controls.Add(Me.SinglePlayerClassicBtn)
        Me.Controls.Add(Me.TwoPlayerBattleBtn)
        Me.Controls.Add(Me.TwoPlayerCoopBtn)
        Me.Controls.Add(Me.BackToMainMenuBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SnakeX_MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SnakeX"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SinglePlayerBtn As System.Windows.Forms.Button
    Friend WithEvents SinglePlayerClassicBtn As System.Windows.Forms.Button
    Friend WithEvents TwoPlayerBattleBtn As System.Windows.Forms.Button
    Friend WithEvents TwoPlayerCoopBtn As System.Windows.Forms.Button
    Friend WithEvents BackToMainMenuBtn As System.Windows.Forms.Button

End Class
