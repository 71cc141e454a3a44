<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LightCycleX_Help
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BacktoMainMenuBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(174, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Text = "Light CycleX Help"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(460, 190)
        Me.Label2.Text = "Controls:" & vbCrLf & _
            "Player 1 steers with the ARROW KEYS." & vbCrLf & _
            "Player 2 steers with W (up), A (left), S (down) and D (right)." & vbCrLf & _
            "Each light cycle starts when its player presses a first key." & vbCrLf & vbCrLf & _
            "Rules:" & vbCrLf & _
            "Hitting a wall or a trail loses the round." & vbCrLf & _
            "A head-on crash between the two cycles is a draw." & vbCrLf & _
            "Both scores rise while both cycles run; beat your highscore!"
        '
        'BacktoMainMenuBtn
        '
        Me.BacktoMainMenuBtn.Location = New System.Drawing.Point(200, 255)
        Me.BacktoMainMenuBtn.Name = "BacktoMainMenuBtn"
        Me.BacktoMainMenuBtn.Size = New System.Drawing.Size(110, 25)
        Me.BacktoMainMenuBtn.TabIndex = 0
        Me.BacktoMainMenuBtn.Text = "Back"
        '
        'LightCycleX_Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 295)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BacktoMainMenuBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LightCycleX_Help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LightCycleX Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BacktoMainMenuBtn As System.Windows.Forms.Button

End Class
