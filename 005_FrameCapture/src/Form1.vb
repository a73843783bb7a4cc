' Holds the declarations the main form works from. It imports Windows API entry points to obtain a
' device context, copy a rectangle of pixels between contexts with BitBlt and release the context
' again, plus winmm PlaySound with a flag enum for its play mode. The rest is form-wide state:
' labels wired with WithEvents, image and size tables, sizes and points, option values, control
' arrays and Boolean switches. No statements run here, so each field starts at its type's default:
' Nothing, zero, False, or an empty Size or Point. A context taken with GetDC has to be used and
' then handed back through ReleaseDC, in that order.
Imports System.Threading
Imports System.IO.Path
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events, and assigning a
    ''' new instance to a field moves those handlers to it automatically.
    ''' </summary>
    Friend WithEvents PanelSub2R As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_Control As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_ControlMaximize As System.Windows.Forms.Label
    Friend WithEvents Label_ControlMinimize As System.Windows.Forms.Label
    Friend WithEvents Label_ControlClose As System.Windows.Forms.Label
    Friend WithEvents Label_ControlTitlebar As System.Windows.Forms.Label
    Friend WithEvents Label_ControlIcon As System.Windows.Forms.Label

#Region "Dll"
    ''' <summary>
    ''' Returns a handle for the window's client area, or for the whole screen when hwnd is
    ''' IntPtr.Zero. Each handle obtained must go back through ReleaseDC with the same hwnd, or the
    ''' device context leaks.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetDC")> _
    Private Shared Function GetDC(ByVal hwnd As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Copies an nWidth by nHeight rectangle from (xSrc, ySrc) in the source context to (x, y) in
    ''' the destination, combining pixels by the raster operation in dwRop. It returns zero on
    ''' failure.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="BitBlt")> _
    Private Shared Function BitBlt(ByVal hDestDC As IntPtr, _
    ByVal x As Int32, ByVal y As Int32, _
    ByVal nWidth As Int32, ByVal nHeight As Int32, _
    ByVal hSrcDC As IntPtr, ByVal xSrc As Int32, _
    ByVal ySrc As Int32, _
    ByVal dwRop As Int32) As Int32
    End Function

    ''' <summary>
    ''' Frees a context obtained from GetDC. It must receive the same window handle that was passed
    ''' to GetDC, and it returns 1 when the context was released.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ReleaseDC")> _
    Private Shared Function ReleaseDC(ByVal hwnd As IntPtr, _
    ByVal hdc As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' CharSet.Auto marshals pszSound as Unicode on current Windows. The result is True when the
    ''' sound started or played.
    ''' </summary>
    <DllImport("winmm.dll", EntryPoint:="PlaySound", CharSet:=CharSet.Auto)> _
    Public Shared Function PlaySound(ByVal pszSound As String, _
    ByVal hmod As IntPtr, _
    ByVal fdwSound As PlaySoundFlags) As Boolean
    End Function

    ''' <summary>
    ''' SRCCOPY copies source pixels unchanged. Or-ing in CAPTUREBLT gives &amp;H40CC0020, which
    ''' also captures layered windows drawn over the area.
    ''' </summary>
    Private Const SRCCOPY As Int32 = &HCC0020
    Private Const CAPTUREBLT As Int32 = &H40000000
#End Region

#Region "Enum-PlaySound"

    ''' <summary>
    ''' Flags lets members be combined with Or. For example, SND_FILENAME Or SND_ASYNC gives
    ''' &amp;H20001, which plays a file without blocking the caller.
    ''' </summary>
    <Flags()> _
    Public Enum PlaySoundFlags As Integer
        ''' <summary>
        ''' Because this value is zero, any combination without SND_ASYNC plays synchronously, and
        ''' the call blocks until the sound ends.
        ''' </summary>
        SND_SYNC = &H0
        'シンクロナスにする
        SND_ASYNC = &H1
        'サウンドを非同期に再生する
        SND_NODEFAULT = &H2
        'デフォルトのサウンドを演奏していないか調べる
        SND_MEMORY = &H4
        'LPTSTR pszSound パラメータはメモリーのサウンド再生に使用されるバッファー内のイメージへ指す
        SND_LOOP = &H8
        'サウンドの無限ループ再生をする
        SND_NOSTOP = &H10
        'サウンドの再生中，再生を中止しない
        SND_NOWAIT = &H2000
        ''' <summary>
        ''' SND_ALIAS_ID already contains this bit, since &amp;H110000 is &amp;H10000 Or
        ''' &amp;H100000. Likewise SND_RESOURCE, &amp;H40004, contains SND_MEMORY's &amp;H4.
        ''' </summary>
        SND_ALIAS = &H10000
        'pszSound パラメータをブートアップ独立レジストリシステムイベント名として解釈する
        SND_ALIAS_ID = &H110000
        SND_FILENAME = &H20000
        'pszSound パラメータをWAVEサウンドファイル名として解釈する
        SND_RESOURCE = &H40004
        'LPTSTR pszSound パラメータをリソースファイル名として解釈する
        SND_PURGE = &H40
        'サウンドの再生をすべて停止する
        SND_APPLICATION = &H80
        'pszSound をアプリケーション指定サウンドとして解釈する
    End Enum

#End Region

#Region "プロパティ等の宣言"

#Region "Ini"
    ''' <summary>
    ''' These arrays start as Nothing, so indexing one before it is sized or assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Public settei() As String
    Public myAppFolder As String
#End Region

#Region "ImgTBL"
    'ImgSzTbl repSz tblSZ
    Public ImageTbl() As Image
    Public ImgSzTbl() As Size
#End Region

#Region "アニメ程度"
    Public ITL As Integer
    Public ITsw As Boolean
    Public ITMAX As Integer
    Public dpITP As Integer
#End Region

#Region "dp領域"
    Public dpSIZ As Size
    Public optionSZ As Size
    Public optionLocation As Point
    Public PMSZ As Size
    Public MXSZ As Size
    Public WASZ As Size
    Public DPT As Point
    Public XPT As Point
    Public WPT As Point
#End Region

#Region "Option"
    Public optTAB As Integer
    Public optCHKsz As Boolean
    Public optNUMszW As Integer
    Public optNUMszH As Integer
    Public optCHKpt As Boolean
    Public optRBTpLT As Boolean
    Public optRBTpCT As Boolean
    Public optNUMptX As Integer
    Public optNUMptY As Integer
    Public optCHKct As Boolean
    Public optRBTctD As Boolean
    Public optRBTctX As Boolean
    Public optRBTctW As Boolean

    Public optCHKsd As Boolean
    Public optCMBsdI As Integer
    Public optCHKbs As Boolean
    Public optNUMbsI As Single
    Public optNUMbsC As Integer
    Public optCHKas As Boolean

#Region "Sound"
    Public soundDIR As String
    Public SoundSW As Boolean
    Private SoundItem As String
#End Region
    Private BurstCNT As Integer
    Public optCOLOR As Color
    Public optOPACITY As Double
    Public optAutoReSize As String      ' Add v1.2.0.0 2015/06/12
    Public optBrightness As Double
    Public optContrast As Double
    Public optSATURATION As Single
    Public optScaleR As Single
    Public optScaleG As Single
    Public optScaleB As Single
    Public optPlusR As Integer
    Public optPlusG As Integer
    Public optPlusB As Integer
    Public optPlusA As Integer
    ''' <summary>
    ''' A declaration list gives every name the trailing type, so all three are Single and start at
    ''' 0.
    ''' </summary>
    Public xR, xG, xB As Single
    Public optSELFxR, optSELFxG, optSELFxB As Single
    Public optGammaMINUS As Boolean
    Public optGammaPLUS As Boolean
    Public optGammaValue As Single  '   Add  v0.22.01
    Public optSIKII As Single
    Public optJOSUU As Integer

    Public optJoWAY As Integer
    Public optReadFilePath As String  ' Add  v0.20
    Public optReadFileName As String  ' Add  v0.20
    Public optReadFilterIndex As Integer
    Public optRBpm As Integer
    Public optRBbw As Integer
    Public optRBsm As Integer
    Public optZoomUP As Boolean
    Public optFrameHINT As Boolean
    Public optOptionHINT As Boolean
    Public optDiagPicHINT As Boolean
    Public optDiagPicTimer As Integer
    Public optTargetOpacity As Double

#End Region

    Private spd1 As Integer
    Private spd2 As Integer
    Private spd3 As Integer
    Private spd4 As Integer

    ''' <summary>
    ''' These control arrays are Nothing until filled, so any loop over them has to run after they
    ''' are built.
    ''' </summary>
    Private RB1s() As RadioButton
    Private RB2s() As RadioButton
    Private RB3s() As RadioButton
    Private RB4s() As RadioButton
    Private LBFPs() As Label
    Private TBFNs() As TextBox
    Private TBNBs() As TextBox
    Private NMUDKs() As NumericUpDown
    Private NMUDSs() As NumericUpDown

    '★Ini
    Private Initialized As Boolean
    ''' <summary>
    ''' Boolean fields start False without an initializer.
    ''' </summary>
    Private Cancelled As Boolean
    Public Merchandised As Boolean
    Private TitleHeight As Integer

    Private Validity As Boolean
    Private Trial As Boolean
    ''' <summary>
    ''' An unassigned Date holds Date.MinValue, so comparisons against it mean something only after
    ''' it is set.
    ''' </summary>
    Private TriPeriod As Date

    ''' <summary>
    ''' This field defaults to FormWindowState.Normal, the enum's zero value.
    ''' </summary>
    Public MyWindowState As FormWindowState

    Private sw_SevenVistaXP As Boolean
    Private _Minimized As Boolean

    Private f2Available As Boolean

    Public FrameClientLocation As Point
    Public FrameScreenLocation As Point
    Public FrameFormLocation As Point

    Private SVpt As Point
    Private SVsz As Size
    Private SVspd1, SVspd2 As Integer
    Private SVspd3, SVspd4 As Integer
    Private CaptionSW As Boolean
    Private Timer1CountDown As Integer

    'Timer4
    Public DiagPicIsDisplayed As Boolean
    Public DiagPicLocation As Point
    Public DiagPicCpyBtnSelect As Integer
    Public DiagPicTimerCount As Integer
    Public DiagPicTimerCountDown As Integer

#Region "CellSave"
    Private AutoSaveERR As Boolean
#End Region

#End Region

#Region "貼り付け時"

    Private tbx1text As String
    Private tbx2text As String
    Private tbx3text As String

    Private d2EXIST As Boolean

#End Region

#Region "Merchandise"

    Private ChgByPG As Boolean

    Public swResizeAndMove As Boolean
    Private CBchgbyPG As Boolean
    Public RBchgbyPG As Boolean

#End Region

#Region "START"
    Private mousePoint As Point
    Private ACTV As Boolean

#End Region


    'function Y/N
    Public d2_ESCAPE As Boolean


End Class
