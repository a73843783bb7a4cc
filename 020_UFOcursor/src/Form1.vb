' Declares the designer-managed half of the main form: its controls, two timer types, and the
' form-level fields that its event handlers share between events and ticks, plus disposal of
' designer components. The Imports bring shared members of the project's mouse, keyboard,
' settings, mix and CSV helper types into scope, so any part of Form1 can call them without
' qualifying them. Controls and timers declared WithEvents have their Handles-bound handlers
' attached whenever the field is assigned, so swapping an instance moves its handlers with it.
' Public fields are open to other classes in the program, while private ones persist only for this
' form.
Imports UFOcursor.MouseControlsLIB.MouseControls
Imports UFOcursor.KeyboardControlsLIB.KeyboardControls
Imports UFOcursor.SettingsIO
Imports UFOcursor.MixIO
Imports UFOcursor.CSVfileIO
Imports System.Runtime.InteropServices
Imports UFOcursor.HongliangSoft.Utilities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer-created components that are not controls. It stays Nothing when none were
    ''' added, which is why Dispose tests it before calling Dispose on it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from the whole assembly. WithEvents lets procedures in
    ''' this class subscribe through Handles clauses instead of AddHandler calls.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread through the message loop, so its handler
    ''' can update labels directly. Its real interval is coarser than the millisecond value it is
    ''' set to, because ticks wait for the message loop.
    ''' </summary>
    Friend WithEvents Timer1_miliSec As System.Windows.Forms.Timer
    Friend WithEvents LabelmiliSec As System.Windows.Forms.Label
    Friend WithEvents LabelnanoSec As System.Windows.Forms.Label
    Friend WithEvents LabelidouRyou As System.Windows.Forms.Label
    Friend WithEvents Labelspeed As System.Windows.Forms.Label
    Friend WithEvents Labelsw As System.Windows.Forms.Label
    Friend WithEvents LabelufoX As System.Windows.Forms.Label
    Friend WithEvents LabelufoY As System.Windows.Forms.Label
    Friend WithEvents LabelcursorX As System.Windows.Forms.Label
    Friend WithEvents LabelcursorY As System.Windows.Forms.Label
    Friend WithEvents LabelcarpetX As System.Windows.Forms.Label
    Friend WithEvents LabelcarpetY As System.Windows.Forms.Label
    Friend WithEvents LabelcarpetH As System.Windows.Forms.Label
    Friend WithEvents LabelcarpetW As System.Windows.Forms.Label
    Friend WithEvents Labelthrough As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LabelOpacity1 As System.Windows.Forms.Label
    Friend WithEvents LabelAreaClockWork As System.Windows.Forms.Label
    Friend WithEvents LabelcarpetNorm As System.Windows.Forms.Label
    Friend WithEvents LabelCursorSound As System.Windows.Forms.Label
    Friend WithEvents LabelGijiDeka As System.Windows.Forms.Label
    Friend WithEvents LabelCyclePattern As System.Windows.Forms.Label
    Friend WithEvents LabelCycleCROSS As System.Windows.Forms.Label
    Friend WithEvents LabelCycleMeter As System.Windows.Forms.Label
    Friend WithEvents LabelOpacity2 As System.Windows.Forms.Label
    Friend WithEvents LabelOpacity3 As System.Windows.Forms.Label
    Friend WithEvents LabelWarpSW As System.Windows.Forms.Label
    Friend WithEvents LabelOpacity4 As System.Windows.Forms.Label
    Friend WithEvents LabelCursorColor As System.Windows.Forms.Label
    Friend WithEvents LabelCarpetSound As System.Windows.Forms.Label
    Friend WithEvents LabelBrinkSlower As System.Windows.Forms.Label
    Friend WithEvents LabelpercoVol As System.Windows.Forms.Label
    Friend WithEvents LabelorganVol As System.Windows.Forms.Label
    Friend WithEvents LabelCarpetColor As System.Windows.Forms.Label
    Friend WithEvents LabelAreaColor As System.Windows.Forms.Label
    Friend WithEvents LabelUFOsColor As System.Windows.Forms.Label
    Friend WithEvents LabelAreaNZwork As System.Windows.Forms.Label
    Friend WithEvents LabelArea2or4 As System.Windows.Forms.Label
    Friend WithEvents Label4CorNZ As System.Windows.Forms.Label
    Friend WithEvents LabelLineWidth As System.Windows.Forms.Label
    Friend WithEvents LabelClickDepth As System.Windows.Forms.Label
    Friend WithEvents LabelCursorForeColor As System.Windows.Forms.Label
    Friend WithEvents LabelAreaLineColor As System.Windows.Forms.Label
    Friend WithEvents LabelUFOsForeColor As System.Windows.Forms.Label
    Friend WithEvents LabelOpacity5 As System.Windows.Forms.Label
    Friend WithEvents LabelpercaVol As System.Windows.Forms.Label
    ''' <summary>
    ''' The panel arranges its child controls in a grid of rows and columns, so a control's position
    ''' depends on its cell rather than on fixed coordinates.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelUFOsize As System.Windows.Forms.Label
    Friend WithEvents LabelRectFill As System.Windows.Forms.Label
    Friend WithEvents Label_CursolScaner As System.Windows.Forms.Label
    Friend WithEvents LabelLineSlower As System.Windows.Forms.Label
    Friend WithEvents LabelUFOslower As System.Windows.Forms.Label
    Friend WithEvents LabelUFOshape As System.Windows.Forms.Label
    Friend WithEvents LabelMouseCursorMover As System.Windows.Forms.Label
    Friend WithEvents LabelUFOcenter As System.Windows.Forms.Label
    Friend WithEvents Label_Area1Tate As System.Windows.Forms.Label
    Friend WithEvents Label_Area1Yoko As System.Windows.Forms.Label
    Friend WithEvents LabelsettingTabSelectedIdx As System.Windows.Forms.Label
    Friend WithEvents Label_Message As System.Windows.Forms.Label
    Friend WithEvents LabelAreaButtonsDisp As System.Windows.Forms.Label
    Friend WithEvents LabelAreaMessageDisp As System.Windows.Forms.Label
    Friend WithEvents LabelScannerSlower As System.Windows.Forms.Label
    Friend WithEvents LabelAreaRoadZigZag As System.Windows.Forms.Label
    Friend WithEvents LabelScanModeRough As System.Windows.Forms.Label
    Friend WithEvents LabelMyScreenSizeP2y As System.Windows.Forms.Label
    Friend WithEvents LabelMyScreenSizeP2x As System.Windows.Forms.Label
    Friend WithEvents LabelMyScreenSizeP1y As System.Windows.Forms.Label
    Friend WithEvents LabelMyScreenSizeP1x As System.Windows.Forms.Label
    Friend WithEvents LabelUFOSpeedMeter As System.Windows.Forms.Label
    Friend WithEvents LabelSettingsAllowToEndUser As System.Windows.Forms.Label
    Friend WithEvents LabelUFOplusBigger As System.Windows.Forms.Label
    Friend WithEvents LabelUFOxrosBigger As System.Windows.Forms.Label
    Friend WithEvents LabelUFOplusCentering As System.Windows.Forms.Label
    Friend WithEvents LabelUFOxrosCentering As System.Windows.Forms.Label
    Friend WithEvents LabelUFOplusChar As System.Windows.Forms.Label
    Friend WithEvents LabelUFOxrosChar As System.Windows.Forms.Label
    Friend WithEvents LabelCursorShapeL As System.Windows.Forms.Label
    Friend WithEvents LabelCursorCharBigger As System.Windows.Forms.Label
    Friend WithEvents LabelCursorChar As System.Windows.Forms.Label
    Friend WithEvents LabelCursorShapeS As System.Windows.Forms.Label
    Friend WithEvents LabelArrowsDriver As System.Windows.Forms.Label
    Friend WithEvents LabelAreaDriver As System.Windows.Forms.Label
    Friend WithEvents LabelClicksCrsrSWs As System.Windows.Forms.Label
    Friend WithEvents LabelClicksAreaSWs As System.Windows.Forms.Label
    Friend WithEvents LabelCursorClockWork As System.Windows.Forms.Label
    Friend WithEvents LabelCursorNZwork As System.Windows.Forms.Label
    Friend WithEvents LabelCursorRoadZigZag As System.Windows.Forms.Label
    Friend WithEvents Label_Area2Tate As System.Windows.Forms.Label
    Friend WithEvents Label_Area2Yoko As System.Windows.Forms.Label
    Friend WithEvents LabelModeSW As System.Windows.Forms.Label
    Friend WithEvents LabelTransmission As System.Windows.Forms.Label
    Friend WithEvents LabelUFOSpeedMeterColor As System.Windows.Forms.Label
    Friend WithEvents Label_AfterScaner As System.Windows.Forms.Label
    Friend WithEvents Label_LordOfCarpet As System.Windows.Forms.Label
    Friend WithEvents LabelCarpetSpeedMeterColor As System.Windows.Forms.Label
    Friend WithEvents LabelCarpetSpeedMeter As System.Windows.Forms.Label
    Friend WithEvents LabelCyclePatternSW As System.Windows.Forms.Label
    Friend WithEvents LabelClicksMacroSWs As System.Windows.Forms.Label
    Friend WithEvents LabelMacroColor As System.Windows.Forms.Label
    Friend WithEvents LabelMacroForeColor As System.Windows.Forms.Label
    Friend WithEvents LabelMacroLine As System.Windows.Forms.Label
    Friend WithEvents LabelMacroSWs As System.Windows.Forms.Label
    Friend WithEvents LabelMacroSlower As System.Windows.Forms.Label
    Friend WithEvents LabelMacroPoints As System.Windows.Forms.Label
    Friend WithEvents LabelMacroSound As System.Windows.Forms.Label
    Friend WithEvents LabelMacroCharPts As System.Windows.Forms.Label
    Friend WithEvents LabelAreaMesgAlign As System.Windows.Forms.Label
    Friend WithEvents Label_Restart As System.Windows.Forms.Label
    Friend WithEvents LabelCarpetMessageDisp As System.Windows.Forms.Label
    Friend WithEvents LabelCarpetMessageColor As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a project type rather than a Windows Forms control, but WithEvents still lets a
    ''' Handles clause bind to its events.
    ''' </summary>
    Friend WithEvents MMTimerDoubleClick As HongliangSoft.Utilities.MultimediaTimer
    Friend WithEvents LabelAreaSound As System.Windows.Forms.Label
    Friend WithEvents Label_SelectedAreaSW As System.Windows.Forms.Label
    Friend WithEvents LabelClickDepth2 As System.Windows.Forms.Label
    Friend WithEvents Label_MovingLimitCarpet As System.Windows.Forms.Label
    Friend WithEvents Label_ClickMouseUP As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a separate MultimediaTimer object from both Timer1_miliSec and MMTimerDoubleClick,
    ''' so starting or stopping one of them leaves the others running as they were.
    ''' </summary>
    Friend WithEvents Timer1_miliSecDX As HongliangSoft.Utilities.MultimediaTimer
    Friend WithEvents Label_PrecisionTimerSW As System.Windows.Forms.Label

    ''' <summary>
    ''' A GCHandle stays allocated until Free is called on it. The Dispose override below releases
    ''' only components and the base form, so any code that allocates this handle also owns the
    ''' matching Free.
    ''' </summary>
    Private gcHandle As System.Runtime.InteropServices.GCHandle
    Private waveBuffer As Byte()
    ''' <summary>
    ''' Public, so other classes can set these paths. The two arrays are Nothing until assigned, and
    ''' indexing them before then throws NullReferenceException.
    ''' </summary>
    Public wavPath0 As String
    Public wavPath1 As String
    Public wavOrgan4 As String()
    Public wavOrgan8 As String()
    ''' <summary>
    ''' Integer fields start at 0, so each volume reads as zero until code assigns it.
    ''' </summary>
    Private percaVol As Integer
    Private percoVol As Integer
    Private organVol As Integer
    ''' <summary>
    ''' Nothing until assigned. Reading Length or an element first throws NullReferenceException.
    ''' </summary>
    Private settei As String()
    Public myAppFolder As String
    ''' <summary>
    ''' Public Booleans in this class start False, so another form that reads this flag before it is
    ''' set sees False.
    ''' </summary>
    Public formSettingsAvail As Boolean
    Private sw24 As Integer
    Private sw4C As Boolean
    Private ClockWorkSW As Boolean
    ''' <summary>
    ''' This switch is stored as a String, unlike the Boolean and Integer switches near it.
    ''' Comparisons on it are therefore text comparisons.
    ''' </summary>
    Private NZworkSW As String
    Private MeShown As Boolean
    Private dispX As Integer
    Private dispY As Integer
    Private p1 As System.Drawing.Point
    Private p2 As System.Drawing.Point
    Private miliSec As Integer
    Private Clicks As Integer
    Private i As Integer
    Private w As Integer
    Private a As Integer
    Private b As Integer
    Private c As Integer
    Private d As Integer
    Private Tate As Integer
    Private Yoko As Integer
    Private TT As Integer
    Private YY As Integer
    Private Waku As Integer
    ''' <summary>
    ''' Two-dimensional array that stays Nothing until sized with New or ReDim. Once sized, ReDim
    ''' Preserve can change only its last dimension.
    ''' </summary>
    Private TBL As Integer(,)
    Private TimerSW As String
    Private ClickDepth As Integer
    Private ClickDepth2 As Integer
    Private UFOsize As Integer
    Private RectFillSW As Boolean
    ''' <summary>
    ''' Another switch kept as a String. It is Nothing until assigned, and the = operator treats
    ''' Nothing as equal to an empty string.
    ''' </summary>
    Private CursolScanerSW As String
    Private FuseiBoushi As Boolean
    Private initSW As Boolean
    Private ReadingSW As Boolean
    ''' <summary>
    ''' These public flags can be set from outside the form, so their value at any moment may come
    ''' from another class rather than from this form's own handlers.
    ''' </summary>
    Public SYOKI_GAMEN As Boolean
    Public Quit_UnSAVE As Boolean
    Public UFO_HelpTexts As String()
    Private Initialized As Boolean
    Public Cancelled As Boolean
    Public Merchandised As Boolean
    Private flag As Boolean
    ''' <summary>
    ''' Six separate click strings are declared alongside the ClickTexts array. Filling one does not
    ''' fill the other.
    ''' </summary>
    Private Click1 As String
    Private Click2 As String
    Private Click3 As String
    Private Click4 As String
    Private Click5 As String
    Private Click6 As String
    Private ClickTexts As String()
    Private yetSW As Boolean
    Private speed As Integer
    Private Eclicks As Integer
    Private mouseButton As String
    Private cycle As Integer
    Private CycleMeter As Integer
    Private CycleThird As Integer
    Public carpetComonMSG As String
    ''' <summary>
    ''' Point is a structure, so both corners default to (0,0) and never hold Nothing. Until they
    ''' are assigned, the selected area has zero width and height at the screen origin.
    ''' </summary>
    Public SelectedAreaSW As Boolean
    Public SelectedAreaP1 As System.Drawing.Point
    Public SelectedAreaP2 As System.Drawing.Point
    Private Validity As Boolean
    Private Trial As Boolean
    ''' <summary>
    ''' A Date field defaults to Date.MinValue, so before assignment it compares as earlier than any
    ''' date that has actually been set.
    ''' </summary>
    Private TriPeriod As Date
    Private ticker As Integer

    ''' <summary>
    ''' With Just My Code enabled, the debugger steps over this method instead of stopping inside
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' disposing is False when the call comes from the finalizer. Managed objects may
            ' already be finalized by then, so only the base call runs in that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form Dispose destroys the window handle and disposes the child controls in
            ' its Controls collection, so the labels and buttons declared above are released here
            ' as well.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
