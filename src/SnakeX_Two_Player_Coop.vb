' Partial Windows Form for a two-player co-op game that keeps each player's current, best and
' previous scores plus a shared co-op score, per-player X and Y speeds, two arrays of PictureBox
' body segments and a co-op game-over flag. The constructor builds the designer controls, and
' Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SnakeX_Two_Player_Coop
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose and only if the container was
            ' ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label

    '///////////////////////////////////////-----   VARIABLES   -----////////////////////////////////////////////

    Public currentP1score As Integer = 0
    ''' <summary>
    ''' Fields with no initializer start at 0, the same as the explicitly zeroed current scores.
    ''' </summary>
    Public P1highscore As Integer
    Public PreviousP1score As Integer
    Public currentP2score As Integer = 0
    Public P2highscore As Integer
    Public PreviousP2score As Integer
    Public CurrentCoopScore As Integer = 0
    Public CoopHighScore As Integer
    Public PreviousCoopscore As Integer
    Public CurrentCoopScoreRecord As Integer


    '////////////////////////////////////////MOVEMENT/////////////////////////////////////////////////////
    Dim Player1_Speed_X As Integer = 0

    ''' <summary>
    ''' Both speed components start at 0, so a player does not move until a direction is set.
    ''' </summary>
    Dim Player1_Speed_Y As Integer = 0

    Dim Player2_Speed_X As Integer = 0

    Dim Player2_Speed_Y As Integer = 0

    ''' <summary>
    ''' A bound of 51 gives 52 slots, indices 0 to 51, and each slot holds Nothing until a
    ''' PictureBox is assigned.
    ''' </summary>
    Public P1BodyArray(51) As PictureBox
    Public P2BodyArray(51) As PictureBox

    '////////////////////////////////////////OTHER VARIABLES//////////////////////////////////////////////
    Public COOPGameoverBoolean As Boolean

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any other use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
