<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SnakeX_Single_Player_Dialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SnakeX_Single_Player_Dialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.YesButton = New System.Windows.Forms.Button
        Me.NoButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.highscorebtn = New System.Windows.Forms.Button
        Me.ResetALLScoresbtn = New System.Windows.Forms.Button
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
        Me.YesButton.Location = New System.Drawing.Point(3, 3)
        Me.YesButton.Name = "YesButton"
        Me.YesButton.Size = New System.Drawing.Size(67, 23)
        Me.YesButton.TabIndex = 0
        Me.YesButton.Text = "Yes"
        '
        'NoButton
        '
        Me.NoButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NoButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.NoButton.Location = New System.Drawing.Point(76, 3)
        Me.NoButton.Name = "NoButton"
        Me.NoButton.Size = New System.Drawing.Size(67, 23)
        Me.NoButton.TabIndex = 1
        Me.NoButton.Text = "No"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(260, 249)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Do you want to play again?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(195, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "You lose!"
        '
        'highscorebtn
        '
        Me.highscorebtn.Location = New System.Drawing.Point(173, 135)
        Me.highscorebtn.Name = "highscorebtn"
        Me.highscorebtn.Size = New System.Drawing.Size(100, 23)
        Me.highscorebtn.TabIndex = 228
        Me.highscorebtn.Text = "View Highscore"
        Me.highscorebtn.UseVisualStyleBackColor = True
        '
        'ResetALLScoresbtn
        '
        Me.ResetALLScoresbtn.Location = New System.Drawing.Point(12, 280)
        Me.ResetALLScoresbtn.Name = "ResetALLScoresbtn"
        Me.ResetALLScoresbtn.Size = New System.Drawing.Size(100, 23)
        Me.ResetALLScoresbtn.TabIndex = 229
        Me.ResetALLScoresbtn.Text = "Reset ALL scores"
        Me.ResetALLScoresbtn.UseVisualStyleBackColor = True
        '
        'SnakeX_Single_Player_Dialog
        '
        Me.AcceptButton = Me.YesButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.NoButton
        Me.ClientSize = New System.Drawing.Size(435, 315)
        Me.Controls.Add(Me.ResetALLScoresbtn)
        Me.Controls.Add(Me.highscorebtn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SnakeX_Single_Player_Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SnakeX: Single Player Game Over"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents YesButton As System.Windows.Forms.Button
    Friend WithEvents NoButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents highscorebtn As System.Windows.Forms.Button
    Friend WithEvents ResetALLScoresbtn As System.Windows.Forms.Button

End Class
