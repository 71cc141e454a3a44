<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LightCycleX_NEWHighscores_Dialog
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
        Me.ContinueBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numP1Highscorelbl = New System.Windows.Forms.Label()
        Me.numP2Highscorelbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ContinueBtn
        '
        Me.ContinueBtn.Location = New System.Drawing.Point(180, 101)
        Me.ContinueBtn.Name = "ContinueBtn"
        Me.ContinueBtn.Size = New System.Drawing.Size(75, 23)
        Me.ContinueBtn.TabIndex = 0
        Me.ContinueBtn.Text = "Continue"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(150, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "New Highscore(s)!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Player 1 Highscore:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(301, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Player 2 Highscore:"
        '
        'numP1Highscorelbl
        '
        Me.numP1Highscorelbl.AutoSize = True
        Me.numP1Highscorelbl.Location = New System.Drawing.Point(38, 75)
        Me.numP1Highscorelbl.Name = "numP1Highscorelbl"
        '
        'numP2Highscorelbl
        '
        Me.numP2Highscorelbl.AutoSize = True
        Me.numP2Highscorelbl.Location = New System.Drawing.Point(301, 75)
        Me.numP2Highscorelbl.Name = "numP2Highscorelbl"
        '
        'LightCycleX_NEWHighscores_Dialog
        '
        Me.AcceptButton = Me.ContinueBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 136)
        Me.Controls.Add(Me.ContinueBtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numP1Highscorelbl)
        Me.Controls.Add(Me.numP2Highscorelbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LightCycleX_NEWHighscores_Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LightCycleX New Highscore(s)!"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContinueBtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numP1Highscorelbl As System.Windows.Forms.Label
    Friend WithEvents numP2Highscorelbl As System.Windows.Forms.Label

End Class
