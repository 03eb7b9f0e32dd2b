' Holds the state and control references of the main Windows Forms window. This includes run
' flags, counters, two colour tables and two late-bound speech objects, alongside WithEvents
' fields for the form's pictures, boxes, text fields, trackbars, timers, colour dialog and
' background worker. Field initializers run when the instance is built, before the constructor
' body calls InitializeComponent. Control fields hold Nothing until something assigns them.
' Dispose releases the designer's component container and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stamped when the form object is constructed, because initializers run before the constructor
    ''' body, so it records creation time rather than when the window is first shown.
    ''' </summary>
    Dim StartTime As Date = Date.Now
    Dim rate_number As Integer = 0
    Dim Run_Status As Boolean = False
    ''' <summary>
    ''' Both cycle counters start at 0, the first index of the colour arrays below.
    ''' </summary>
    Dim Element_Cycle As Integer = 0
    Dim Angel_Cycle As Integer = 0
    ''' <summary>
    ''' An upper bound of 6 gives seven entries, indices 0 to 6, matching the seven angel colour
    ''' labels Zaphkie_clr through Michael_clr; each entry starts as Color.Empty.
    ''' </summary>
    Dim Angel_Color(6) As Color
    ''' <summary>
    ''' An upper bound of 4 gives five entries, indices 0 to 4, matching the five labels Spirit_clr
    ''' through Earth_clr.
    ''' </summary>
    Dim Element_Color(4) As Color
    Dim LBRP_Status As Integer = 0
    ''' <summary>
    ''' Untyped and late-bound, so it relies on Option Strict being Off; the SAPI SpVoice COM object
    ''' is created during construction, and if it cannot be created, CreateObject throws and the
    ''' form is never built.
    ''' </summary>
    Dim SAPI = CreateObject("SAPI.spvoice", "")
    Private Rates_On As Boolean = False
    Dim voicebtn As Boolean = False
    ''' <summary>
    ''' A second, separate voice instance, public so code holding the Main instance can reach it;
    ''' COM ProgIDs are matched without regard to case, so this names the same class as SAPI above.
    ''' </summary>
    Public vox As Object = CreateObject("sapi.spvoice", "")
    ''' <summary>
    ''' Kept as an Integer starting at 1 rather than a Boolean.
    ''' </summary>
    Dim BackGroundWorker_Finished As Integer = 1

    ''' <summary>
    ''' Field initializers, including both CreateObject calls, have already run before
    ''' InitializeComponent is reached here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form dispose even if disposing the component container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call, when disposing is True,
            ' not on the finalizer path.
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
    ''' WithEvents lets methods bind with Handles clauses; assigning a new object to such a field
    ''' detaches those handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RatesBox As System.Windows.Forms.GroupBox
    Friend WithEvents Settings_lbl As System.Windows.Forms.PictureBox
    Friend WithEvents CopyrightTag As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents FirstRate As System.Windows.Forms.PictureBox
    Friend WithEvents SecondRate As System.Windows.Forms.PictureBox
    Friend WithEvents ThirdRate As System.Windows.Forms.PictureBox
    Friend WithEvents Rates_Box As System.Windows.Forms.GroupBox
    Friend WithEvents OnOff As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RateBox As System.Windows.Forms.GroupBox
    Friend WithEvents Rates_Num As System.Windows.Forms.TextBox
    Friend WithEvents PressEnter_lbl As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents SpeedBar As System.Windows.Forms.TrackBar
    Friend WithEvents Run_btn As System.Windows.Forms.PictureBox
    Friend WithEvents Rates_Main_lbl As System.Windows.Forms.Label
    Friend WithEvents Rates_btn As System.Windows.Forms.PictureBox
    Friend WithEvents TargetBox As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Target_Photo2 As System.Windows.Forms.PictureBox
    Friend WithEvents BottomSeal As System.Windows.Forms.PictureBox
    Friend WithEvents TopSeal As System.Windows.Forms.PictureBox
    Friend WithEvents Target_Photo As System.Windows.Forms.PictureBox
    Friend WithEvents Photo_Opacity As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents LBRP_btn As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents LBRPBox As System.Windows.Forms.GroupBox
    Friend WithEvents ColorsBox As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The twelve colour labels pair with the two arrays above: the first seven with Angel_Color
    ''' and the last five with Element_Color.
    ''' </summary>
    Friend WithEvents Zaphkie_clr As System.Windows.Forms.Label
    Friend WithEvents Zadkiel_clr As System.Windows.Forms.Label
    Friend WithEvents Camaiel_clr As System.Windows.Forms.Label
    Friend WithEvents Haniel_clr As System.Windows.Forms.Label
    Friend WithEvents Raphael_clr As System.Windows.Forms.Label
    Friend WithEvents Gabriel_clr As System.Windows.Forms.Label
    Friend WithEvents Michael_clr As System.Windows.Forms.Label
    Friend WithEvents Spirit_clr As System.Windows.Forms.Label
    Friend WithEvents Air_clr As System.Windows.Forms.Label
    Friend WithEvents Fire_clr As System.Windows.Forms.Label
    Friend WithEvents Water_clr As System.Windows.Forms.Label
    Friend WithEvents Earth_clr As System.Windows.Forms.Label
    ''' <summary>
    ''' A single dialog instance that any colour pick on the form can reuse.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so tick handlers may touch controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Run_Timer As System.Windows.Forms.Timer
    Friend WithEvents LBRP_Timer As System.Windows.Forms.Timer
    Friend WithEvents LBRP_Settings As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Qabalistic_Cross As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Invocation_North As System.Windows.Forms.TextBox
    Friend WithEvents Invocation_West As System.Windows.Forms.TextBox
    Friend WithEvents Invocation_South As System.Windows.Forms.TextBox
    Friend WithEvents Invocation_East As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Archangels_Invocation As System.Windows.Forms.TextBox
    Friend WithEvents LBRP_ok As System.Windows.Forms.Button
    Friend WithEvents Run_Settings As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents Settings_btn As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents EnochianKey As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents EnochianPhonetic As System.Windows.Forms.TextBox
    Friend WithEvents EnochianText As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents WishText As System.Windows.Forms.TextBox
    Friend WithEvents BossBtn As System.Windows.Forms.Button
    Friend WithEvents HelpBtn As System.Windows.Forms.PictureBox
    Friend WithEvents WishLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, where controls must not be touched; ProgressChanged and
    ''' RunWorkerCompleted come back on the UI thread when the worker is started from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox

End Class
