<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LightCycleX_P1win_Dialog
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.YesButton = New System.Windows.Forms.Button
        Me.NoButton = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ResetAllScoresBtn = New System.Windows.Forms.Button
        Me.HighscoresBtn = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.YesButton, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NoButton, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 274)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'YesButton
        '
        Me.YesButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.YesButton.BackColor = System.Drawing.Color.Transparent
        Me.YesButton.Location = New System.Drawing.Point(3, 3)
        Me.YesButton.Name = "YesButton"
        Me.YesButton.Size = New System.Drawing.Size(67, 23)
        Me.YesButton.TabIndex = 0
        Me.YesButton.Text = "Yes"
        Me.YesButton.UseVisualStyleBackColor = False
        '
        'NoButton
        '
        Me.NoButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NoButton.BackColor = System.Drawing.Color.Transparent
        Me.NoButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.NoButton.Location = New System.Drawing.Point(76, 3)
        Me.NoButton.Name = "NoButton"
        Me.NoButton.Size = New System.Drawing.Size(67, 23)
        Me.NoButton.TabIndex = 1
        Me.NoButton.Text = "No"
        Me.NoButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(168, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Player 1 WON"
        '
        'ResetAllScoresBtn
        '
        Me.ResetAllScoresBtn.Location = New System.Drawing.Point(12, 274)
        Me.ResetAllScoresBtn.Name = "ResetAllScoresBtn"
        Me.ResetAllScoresBtn.Size = New System.Drawing.Size(101, 23)
        Me.ResetAllScoresBtn.TabIndex = 10
        Me.ResetAllScoresBtn.Text = "Reset ALL scores"
        Me.ResetAllScoresBtn.UseVisualStyleBackColor = True
        '
        'HighscoresBtn
        '
        Me.HighscoresBtn.Location = New System.Drawing.Point(161, 126)
        Me.HighscoresBtn.Name = "HighscoresBtn"
        Me.HighscoresBtn.Size = New System.Drawing.Size(99, 23)
        Me.HighscoresBtn.TabIndex = 9
        Me.HighscoresBtn.Text = "View Highscores"
        Me.HighscoresBtn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(185, 235)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(219, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Game Over, wish to play again Light CycleX?"
        '
        'LightCycleX_P1win_Dialog
        '
        Me.AcceptButton = Me.YesButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CancelButton = Me.NoButton
        Me.ClientSize = New System.Drawing.Size(435, 315)
        Me.Controls.Add(Me.ResetAllScoresBtn)
        Me.Controls.Add(Me.HighscoresBtn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LightCycleX_P1win_Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Light CycleX: Player 1 Wins!"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents YesButton As System.Windows.Forms.Button
    Friend WithEvents NoButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ResetAllScoresBtn As System.Windows.Forms.Button
    Friend WithEvents HighscoresBtn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
