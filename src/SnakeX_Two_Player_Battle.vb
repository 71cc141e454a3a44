' Holds the controls and public state of a two-player battle form: labels, picture boxes, each
' player's current, high and previous scores, X and Y speeds, two picture-box arrays and a
' game-over flag. The constructor builds the controls through InitializeComponent, and Dispose
' frees the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SnakeX_Two_Player_Battle
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents P1GameoverPicBox As System.Windows.Forms.PictureBox
    Friend WithEvents P2GameoverPicBox As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' The current score starts at zero, and the high and previous scores, having no initializer,
    ''' also hold zero until assigned.
    ''' </summary>
    Public currentP1score As Integer = 0
    Public P1highscore As Integer
    Public PreviousP1score As Integer

    Public currentP2score As Integer = 0
    Public P2highscore As Integer
    Public PreviousP2score As Integer

    ''' <summary>
    ''' All four speeds start at zero, one X/Y pair per player.
    ''' </summary>
    Public Player1_Speed_X As Integer = 0
    Public Player1_Speed_Y As Integer = 0
    Public Player2_Speed_X As Integer = 0
    Public Player2_Speed_Y As Integer = 0

    ''' <summary>
    ''' Upper bound 51 gives 52 slots, indices 0 to 51, each Nothing until a PictureBox is stored.
    ''' </summary>
    Public P1BodyArray(51) As PictureBox
    Public P2BodyArray(51) As PictureBox
    Public BattleGameoverBoolean As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components can be Nothing, so it is checked first; disposing is False on finalizer
            ' calls, and then managed objects are not touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally runs the base Dispose even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
