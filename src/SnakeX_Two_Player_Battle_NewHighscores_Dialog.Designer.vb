<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SnakeX_Two_Player_Battle_NewHighscores_Dialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SnakeX_Two_Player_Battle_NewHighscores_Dialog))
        Me.ContinueBtn = New System.Windows.Forms.Button()
        Me.numP1Highscorelbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numP2Highscorelbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ContinueBtn
        '
        Me.ContinueBtn.Location = New System.Drawing.Point(180, 101)
        Me.ContinueBtn.Name = "ContinueBtn"
        Me.ContinueBtn.Size = New System.Drawing.Size(75, 23)
        Me.ContinueBtn.TabIndex = 21
        Me.ContinueBtn.Text = "Continue"
        Me.ContinueBtn.UseVisualStyleBackColor = True
        '
        'numP1Highscorelbl
        '
        Me.numP1Highscorelbl.AutoSize = True
        Me.numP1Highscorelbl.Location = New System.Drawing.Point(38, 75)
        Me.numP1Highscorelbl.Name = "numP1Highscorelbl"
        Me.numP1Highscorelbl.Size = New System.Drawing.Size(0, 13)
        Me.numP1Highscorelbl.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(301, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Player 2 Highscore:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Player 1 Highscore:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(150, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "New Highscore(s)!"
        '
        'numP2Highscorelbl
        '
        Me.numP2Highscorelbl.AutoSize = True
        Me.numP2Highscorelbl.Location = New System.Drawing.Point(301, 75)
        Me.numP2Highscorelbl.Name = "numP2Highscorelbl"
        Me.numP2Highscorelbl.Size = New System.Drawing.Size(0, 13)
        Me.numP2Highscorelbl.TabIndex = 20
        '
        'SnakeX_Two_Player_Battle_NewHighscores_Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 136)
        Me.Controls.Add(Me.ContinueBtn)
        Me.Controls.Add(Me.numP2Highscorelbl)
        Me.Controls.Add(Me.numP1Highscorelbl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SnakeX_Two_Player_Battle_NewHighscores_Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SnakeX: Two Player Battle New Highscore(s)!"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContinueBtn As System.Windows.Forms.Button
    Friend WithEvents numP1Highscorelbl As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numP2Highscorelbl As System.Windows.Forms.Label

End Class
