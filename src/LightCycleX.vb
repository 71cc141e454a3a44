' Declares the fields and lifetime code of a two-player game form. It holds numbered picture boxes
' for each player, a movement timer and a score timer per player, a clock-refresh timer, and
' labels for scores. Integer fields hold each player's current, high and previous score and an X
' and Y speed, and one 52-slot PictureBox array per player can collect body segments. A Boolean
' flag records whether the game has ended. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container before handing off to the base
' form.
Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LightCycleX
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents numP2prevscore As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered picture boxes are declared out of numeric order, which has no effect because
    ''' field order in a class does not matter to how they are used.
    ''' </summary>
    Friend WithEvents P2imgsnake22 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Because it is declared WithEvents, a method in this class can handle this timer's Tick event
    ''' through a Handles clause without wiring the event by hand.
    ''' </summary>
    Friend WithEvents P1_basic_score As System.Windows.Forms.Timer
    Friend WithEvents P2imgsnake21 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake20 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake19 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake18 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake17 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake16 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake15 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake14 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake13 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake12 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake10 As System.Windows.Forms.PictureBox
    Friend WithEvents P2_basic_score As System.Windows.Forms.Timer
    Friend WithEvents P2imgsnake11 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake9 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake8 As System.Windows.Forms.PictureBox
    Friend WithEvents P1movement As System.Windows.Forms.Timer
    Friend WithEvents P2imgsnake7 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake6 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake5 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake4 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake3 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake2 As System.Windows.Forms.PictureBox
    Friend WithEvents numP1HS As System.Windows.Forms.Label
    Friend WithEvents highscorelbl As System.Windows.Forms.Label
    Friend WithEvents imgsnake52 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake51 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake50 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake49 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake48 As System.Windows.Forms.PictureBox
    Friend WithEvents RefreshLocalClock As System.Windows.Forms.Timer
    Friend WithEvents P2prevscore As System.Windows.Forms.Label
    Friend WithEvents numP2HS As System.Windows.Forms.Label
    Friend WithEvents numP2CS As System.Windows.Forms.Label
    Friend WithEvents P2HS As System.Windows.Forms.Label
    Friend WithEvents P2CS As System.Windows.Forms.Label
    Friend WithEvents P2imgsnake As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake52 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake51 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake49 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake50 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake48 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake47 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake46 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake45 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake44 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake43 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake42 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake41 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake40 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake39 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake38 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake37 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake36 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake35 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake34 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake33 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake32 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake31 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake30 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake29 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake27 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake28 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake26 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake25 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake24 As System.Windows.Forms.PictureBox
    Friend WithEvents P2imgsnake23 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake47 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake46 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake45 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake44 As System.Windows.Forms.PictureBox
    Friend WithEvents imgsnake43 As System.Windows.Forms.PictureBox
    Friend WithEvents P2movement As System.Windows.Forms.Timer
    Friend WithEvents imgsnake42 As System.Windows.Forms.PictureBox

    'VARIABLES 

    'Score Counters - P1
    Public currentP1score As Integer = 0
    ''' <summary>
    ''' High and previous scores have no initializer, so they start at 0 just like the explicitly
    ''' zeroed current score.
    ''' </summary>
    Public P1highscore As Integer
    Public PreviousP1score As Integer

    'Score Counters - P2
    Public currentP2score As Integer = 0
    ''' <summary>
    ''' Like the fields above, these are Public, so any code holding a reference to this form can
    ''' read or overwrite the scores directly.
    ''' </summary>
    Public P2highscore As Integer
    Public PreviousP2score As Integer

    'Both players moving up, down, left or right (all initially set to zero)
    Dim Player1_Speed_X As Integer = 0
    Dim Player1_Speed_Y As Integer = 0
    Dim Player2_Speed_X As Integer = 0
    Dim Player2_Speed_Y As Integer = 0

    'P1 and 2 body array as at most there can be 52 additional images to go in the array

    Public P1BodyArray(51) As PictureBox
    Public P2BodyArray(51) As PictureBox

    ''' <summary>
    ''' Starts as False by default, so a freshly built form counts as a game still in progress.
    ''' </summary>
    Public LightCycleXGameoverBoolean As Boolean 'determines whether the game is over

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call, not during finalization.
            ' The null check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same flag on lets the base form release its own controls and handle.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
