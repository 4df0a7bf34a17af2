' Declares the game form's designer-managed controls and the game state that its methods share.
' The partial class holds buttons, labels, PowerPacks rectangle and oval shapes drawn through a
' shape container, and ten Windows Forms timers. The constructor runs InitializeComponent so every
' WithEvents control exists before any handler uses it, and Dispose releases the component
' container when the form is closed. Game state is kept in form-level fields rather than locals,
' so every method of the partial class sees the same speeds, flags, visibility arrays and
' distances. The Public fields at the end expose time, challenge and termination state to other
' forms.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Math
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices 'for mouse to work
Imports Microsoft.VisualBasic.PowerPacks

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base class Dispose runs even if disposing the components throws,
        ' so the form's own resources are still released.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is only disposed on an explicit
            ' dispose; it can also be Nothing if no component was ever added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with Handles clauses, and assigning
    ''' a new instance to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents picShip As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can change controls and
    ''' these fields without locking, but a slow handler delays painting and input.
    ''' </summary>
    Friend WithEvents tmrMove As System.Windows.Forms.Timer
    Friend WithEvents shpCube3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpCube4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents tmrInsane As System.Windows.Forms.Timer
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents btnResume As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents shpLaser As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpShield As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpCube6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpCube7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpCube9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpCube8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblOvertime2 As System.Windows.Forms.Label
    Friend WithEvents lblHyper2 As System.Windows.Forms.Label
    Friend WithEvents lblHyper As System.Windows.Forms.Label
    Friend WithEvents lblOvertime As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents tmrScore As System.Windows.Forms.Timer
    Friend WithEvents tmrFlash As System.Windows.Forms.Timer
    Friend WithEvents tmrShield As System.Windows.Forms.Timer
    Friend WithEvents tmrLaserFired As System.Windows.Forms.Timer
    Friend WithEvents shpLaserCube As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents tmrLaser As System.Windows.Forms.Timer
    Friend WithEvents lblItemShield As System.Windows.Forms.Label
    Friend WithEvents shpLaserIcon As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpShieldIcon As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblI As System.Windows.Forms.Label
    Friend WithEvents lblN As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblO As System.Windows.Forms.Label
    Friend WithEvents lblW As System.Windows.Forms.Label
    Friend WithEvents shpBig1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpBig2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblItemLaser As System.Windows.Forms.Label
    Friend WithEvents btnMute As System.Windows.Forms.Button
    Friend WithEvents lblPaused As System.Windows.Forms.Label
    Friend WithEvents btnFocus As System.Windows.Forms.Button
    Friend WithEvents shpCube5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpCube1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents shpCube2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents tmrBlockSpeed As System.Windows.Forms.Timer
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents shpSlow As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents tmrSlowdown As System.Windows.Forms.Timer
    Friend WithEvents btnNormal As System.Windows.Forms.Button
    Friend WithEvents btnHard As System.Windows.Forms.Button
    Friend WithEvents lblNormal As System.Windows.Forms.Label
    Friend WithEvents lblHard As System.Windows.Forms.Label
    Friend WithEvents btnScores As System.Windows.Forms.Button
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents lblPower As System.Windows.Forms.Label
    Friend WithEvents shpSlow2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpShield2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpLaser2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents tmrSplitSecond As System.Windows.Forms.Timer
    Friend WithEvents btnInstructions As System.Windows.Forms.Button
    Friend WithEvents lblCover As System.Windows.Forms.Label
    Friend WithEvents lblAuthors As System.Windows.Forms.Label
    Friend WithEvents lblCountdown As System.Windows.Forms.Label
    Friend WithEvents lblWraparound As System.Windows.Forms.Label

    ''' <summary>
    ''' The Win32 SetCursorPos function takes absolute screen coordinates, not coordinates relative
    ''' to this form, and returns nonzero on success.
    ''' </summary>
    Private Declare Function SetCursorPos Lib "user32" (ByVal X As Integer, ByVal Y As Integer) As Integer 'mandatory for mouse

    'Controls ship movement :
    Dim MoveLeft As Boolean
    Dim MoveRight As Boolean
    Dim SpeedBeforeSlowdown As Double

    'Sound Feature
    Dim MuteValue As Boolean

    'Powerups
    Dim PowerupOffTime As Integer
    ''' <summary>
    ''' These are Const, so their values are fixed at compile time and cannot be changed while the
    ''' game runs.
    ''' </summary>
    Const INTERVAL_SHIELD As Integer = 15
    Const INTERVAL_LASER As Integer = 20
    Const INTERVAL_SLOW As Integer = 50
    Dim ShieldMessage As Boolean
    Dim LaserMessage As Boolean
    Dim SlowMessage As Boolean

    'Game Settings :
    Dim BlockSpeed As Double
    Dim ShipSpeed As Double
    Const START_HYPER As Integer = 45
    Const START_OVERTIME As Integer = 90
    Const START_HYPER_OVERTIME As Integer = 150
    Const START_RAINBOW As Integer = 240
    Dim ShieldValue As Boolean
    Dim LaserValue As Boolean
    Dim NextTimeShield As Integer
    Dim NextTimeLaser As Integer
    Dim NextTimeSlow As Integer
    ''' <summary>
    ''' There are nine horizontal and vertical pairs, numbered 2 through 10, with no pair numbered
    ''' 1.
    ''' </summary>
    Dim DistanceH2 As Integer
    Dim DistanceV2 As Integer
    Dim DistanceH3 As Integer
    Dim DistanceV3 As Integer
    Dim DistanceH4 As Integer
    Dim DistanceV4 As Integer
    Dim DistanceH5 As Integer
    Dim DistanceV5 As Integer
    Dim DistanceH6 As Integer
    Dim DistanceV6 As Integer
    Dim DistanceH7 As Integer
    Dim DistanceV7 As Integer
    Dim DistanceH8 As Integer
    Dim DistanceV8 As Integer
    Dim DistanceH9 As Integer
    Dim DistanceV9 As Integer
    Dim DistanceH10 As Integer
    Dim DistanceV10 As Integer
    ''' <summary>
    ''' A VB array declaration gives the upper index, so VisibleBlocks holds 10 flags (0 to 9),
    ''' VisibleBigBlocks holds 3 and VisiblePowerups holds 4, and every flag starts False.
    ''' </summary>
    Dim VisibleBlocks(9) As Boolean
    Dim VisibleBigBlocks(2) As Boolean
    Dim VisiblePowerups(3) As Boolean
    Dim VisibleLaserCube As Boolean
    ''' <summary>
    ''' FromHtml parses the hex string once, when the form instance is created, rather than each
    ''' time the colour is used.
    ''' </summary>
    Dim ColorHyperOvertime As Color = ColorTranslator.FromHtml("#b200ff")

    'for other forms
    Public AtRedwood As Boolean = False
    ''' <summary>
    ''' Any other form holding this instance can read and write these Public fields. Their initial
    ''' values are assigned before the constructor body runs.
    ''' </summary>
    Public Time As Integer = 0
    Public Challenge As Boolean = False
    Public StartValue As Boolean = True
    Public GameTermination As Boolean = False

    ''' <summary>
    ''' Code that reads the control fields before InitializeComponent has run would find them
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
