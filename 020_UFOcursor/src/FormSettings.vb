' Holds the settings form's state as fields that every method of the class can read and change: a
' string array of setting values, cursor and shape colors, speeds and opacities, sound volumes and
' wave paths, drawing geometry, and a table of custom cycle patterns. It also binds the native
' PlaySound function. The field initializers run in declaration order each time the form is
' constructed, so the values copied from Form1 reflect Form1's labels at that moment.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A GCHandle can pin a byte array so its address stays fixed while it is passed as an IntPtr,
    ''' which is the form PlaySound's first parameter takes here.
    ''' </summary>
    Private gcHandle As GCHandle
    Private waveBuffer As Byte()

    ''' <summary>
    ''' VB array bounds are upper indices, so this allocates 108 slots, indices 0 through 107, each
    ''' starting as Nothing.
    ''' </summary>
    Private settei As String() = New String(107) {}
    Private CyclePattern As Integer
    Private CycleCROSS As Boolean
    Private CycleMeter As Integer
    Private sw24 As Integer
    Private sw4C As Boolean
    Private AreaClockWorkSW As Boolean
    Private CursorClockWorkSW As Boolean
    Private AreaNZworkSW As String
    Private CursorNZworkSW As String
    Private carpetNormSW As Boolean
    Private GijiDekaSW As Boolean
    ''' <summary>
    ''' The label's Text is a String, converted implicitly to Integer. Text such as "15" gives 15,
    ''' but non-numeric or empty text throws InvalidCastException and the form cannot be
    ''' constructed.
    ''' </summary>
    Private miliSec As Integer = Form1.LabelmiliSec.Text
    Private default_color As Color
    Private deba_step As Double
    ''' <summary>
    ''' Converted the same way as miliSec, reading Form1's label when this form is created rather
    ''' than when the value is used.
    ''' </summary>
    Private nanoSec As Integer = Form1.LabelnanoSec.Text
    Private idouRyou As Integer
    Private speed As Integer
    Private opacity1 As Integer
    Private opacity2 As Integer
    Private opacity3 As Integer
    Private opacity4 As Integer
    Private opacity5 As Integer
    Private opacity6 As Integer
    Private WarpSW As Boolean
    Private CursorColor As Color
    Private CarpetColor As Color
    Private MacroColor As Color
    Private AreaColor As Color
    Private UFOsColor As Color
    Private CarpetSpeedmeterColor As Color
    Private CarpetMessageColor As Color
    Private UFOsSpeedmeterColor As Color
    Private UFOSlower As Double
    Private BrinkSlower As Double
    Private LineSlower As Double
    Private ScannerSlower As Double
    Private MacroSlower As Double
    Private MacroCharPts As Double
    Private through As Integer
    Private Tempo As Integer
    Private Frames As Integer
    Private percaVol As Integer
    Private percoVol As Integer
    Private organVol As Integer

    Private LineWidth As Integer
    Private ClickDepth As Integer
    Private ClickDepth2 As Integer
    Private UFOcenter As Integer
    Private AreaLineColor As Color
    Private CursorForeColor As Color
    Private MacroForeColor As Color
    Private MacroLineColor As Color
    Private UFOsForeColor As Color
    Private UFOsize As Integer
    Private RectFillSW As Boolean
    Private MouseCursorMover As Boolean
    Private CursolScanerSW As String
    Private AfterScanerSW As String
    Private SampleBegin As Point
    Private SampleEnd As Point

    Private c As Color
    Private Transmission As Integer
    Private Initialized As Boolean
    Private FuseiBoushi As Boolean
    Private thruCNTa As Integer
    Private thruCNTb As Integer
    Private MetroRingWood As Boolean
    Private MetroRingOrgan As Boolean
    Private MacroRinging As Boolean
    Private wavPath0 As String
    Private wavPath1 As String
    ''' <summary>
    ''' Allocates eight entries, indices 0 through 7.
    ''' </summary>
    Private wavOrgan As String() = New String(7) {}

    Private h As Integer
    Private w As Integer
    Private hm As Integer
    Private wm As Integer
    Private mx As Integer
    Private UFOpt3 As Integer
    Private UFOrt2 As Integer
    Private BTNmargin As Integer
    Private BTNdiffer As Integer
    Private BTNsize As Integer
    Private BTNpt3 As Integer
    Private BTNrt2 As Integer
    Private BTNdiffRnd As Integer
    Private BTNstringH As Integer
    Private UFOshape As String
    Private CursorShapeL As String
    Private CursorShapeS As String
    Private Asz As Single
    Private pointA As Point()
    Private pointB As Point()
    Private RP As Point()
    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so its Length reads 0 instead of throwing.
    ''' </summary>
    Private MP As PointF() = {}
    Private mi As Integer
    Private txA As String
    Private txC As String
    Private txM As String
    Private p1 As Point
    Private p2 As Point
    Private p3 As Point
    Private Pa As Point
    Private Pb As Point
    Private f3Xs As Integer
    Private f3Ys As Integer
    Private f3Xi As Integer
    Private f3Yi As Integer
    Private Xs As Integer()
    Private Ys As Integer()
    Private ClicksA As Integer
    Private ClicksB As Integer
    Private cycle As Integer
    Private repeat As Integer
    Private counter As Integer
    Private ModeSW As Boolean
    Private CarpetBlinkSW As Boolean
    ''' <summary>
    ''' Must stay above dtTblCSP, because that initializer adds its table to this DataSet and would
    ''' fail on Nothing if the order were swapped.
    ''' </summary>
    Private dtSetCSP As DataSet = New DataSet()
    ''' <summary>
    ''' Tables.Add creates the named table inside dtSetCSP and returns it, so both fields refer to
    ''' the same table.
    ''' </summary>
    Private dtTblCSP As DataTable = dtSetCSP.Tables.Add("カスタムサイクルパターン")
    Private dtRowCSP As DataRow
    Private dtViewCSP As DataView

    Private metroMove As Single
    Private d As Single
    Private player As System.Media.SoundPlayer

    ''' <summary>
    ''' Public, so other forms can read or set these two points' coordinates directly.
    ''' </summary>
    Public _P1x As Integer
    Public _P1y As Integer
    Public _P2x As Integer
    Public _P2y As Integer

    Private DGVR As Integer
    Private UserSelectedExit As Boolean

    Private cbw As Boolean
    Private cbsc As Boolean
    Private cbsa As Boolean

    ''' <summary>
    ''' CharSet.Auto picks the Unicode or ANSI export to match the platform. The Boolean result
    ''' reports whether the sound was played.
    ''' </summary>
    <DllImport("winmm.dll", EntryPoint:="PlaySound", CharSet:=CharSet.Auto)> _
    Private Shared Function PlaySound(ByVal pszSound As IntPtr, ByVal hmod As IntPtr, ByVal fdwSound As PlaySoundFlags) As Boolean
    End Function

End Class
