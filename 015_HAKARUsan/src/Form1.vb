' Declares the user32 functions Form1 can use to find another application's window by class or
' title, see which window is in front, learn which thread and process own a window, and bring that
' window forward. Every declaration sets SetLastError, so Marshal.GetLastWin32Error can report why
' a call failed. The remaining fields hold state shared across the partial class: settings
' strings, window and plot sizes, DPI, measurement values, and the IDs and handles of this process
' and the target process.
Imports System.Runtime.InteropServices
Imports System.Numerics

Partial Public Class Form1

    ''' <summary>
    ''' 「Spy++」12.02から抜粋
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As System.IntPtr
    End Function

    ''' <summary>
    ''' Returns the handle of the window the user is working in, which can be zero when no window
    ''' has focus.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function GetForegroundWindow() As IntPtr
    End Function

    '外部プロセスのウィンドウをアクティブにする
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetForegroundWindow(hWnd As IntPtr) As Integer
    End Function

    'ウィンドウを作成したスレッドのプロセスIDを取得する
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function GetWindowThreadProcessId(hwnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    End Function

    ''' <summary>
    ''' When fAttach is True, the two threads share input state so focus can be moved between them;
    ''' calling again with False undoes it, so each attach needs a matching detach.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function AttachThreadInput(idAttach As Integer, idAttachTo As Integer, fAttach As Boolean) As Boolean
    End Function

    ''' <summary>
    ''' Posts the show command to the window's own thread without waiting, so a hung target cannot
    ''' block this form.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function ShowWindowAsync(hWnd As IntPtr, nCmdShow As Integer) As Boolean
    End Function

    ''' <summary>
    ''' True when the window is minimized.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function IsIconic(hWnd As IntPtr) As Boolean
    End Function
    Private attatchsw As Boolean


    ''' <summary>
    ''' A VB bound of 23 gives 24 elements, indexes 0 through 23.
    ''' </summary>
    Public settei(23) As String
    Dim Initialized As Boolean
    Public Cancelled As Boolean
    Public Merchandised As Boolean
    Dim frameSZ As Size 'ウィンドウサイズ

    Dim RBSC() As RadioButton
    '最小化一番目処理
    Dim MinimumFirst As Boolean
    '色指定ドロップダウンオープン
    Dim DropDownOpen As Boolean
    '計測改めプロットサイズ
    Dim PMSZ As Size

    Dim CopyText As String
    Dim SMF As Font

    ' DpiX、DpiYは、使用するデバイスの解像度(1インチ当たりピクセル数)が格納される変数
    Dim dpiX As Integer
    Dim dpiY As Integer
    Dim images() As Image
    Dim syoki As Boolean
    Dim VistaXP As Boolean

    Dim otsw As Boolean
    Dim tbsw As Boolean
    Public OSverSW As String
    Dim Win10sw As Boolean

    Dim ww As Integer

    Public optNUMszW As Integer
    Public optNUMszH As Integer

    Public optNUMptX As Integer
    Public optNUMptY As Integer

    Public WASZ As Size

    Dim mousePoint As Point

    Dim TANNI As String
    Dim kakudoH As Double
    Dim jO As Single
    Dim jH As Single
    Dim jW As Single

    Dim gX As Single
    Dim gY As Single

    Dim saveSize As Size

    Dim TAIKAKU1 As Single
    Dim TAIKAKU2 As Single

    Dim MENSEKI2 As Single
    Public F2Available As Boolean

    Dim beforeMinimizeStateMax As Boolean

    Dim dropPoint As Point
    Dim openClick As Boolean

    Dim currentImage As Image

    Dim INNoutSIDE As Boolean


    ' Perが0のオブジェクト(初期スレッド)のプロセスIDを取得する
    Dim myThreadProcessId As Integer
    ''' <summary>
    ''' Identify this application's own process, kept apart from the target fields below.
    ''' </summary>
    Dim myProcess As System.Diagnostics.Process
    Dim myProcessID As Integer
    Dim myHandle As IntPtr

    Dim OldWindowHandle As IntPtr


    Dim targetProcess As System.Diagnostics.Process
    Dim targetProcessID As Integer
    Dim targetProcessName As String
    ''' <summary>
    ''' Public, so code outside Form1 can read or set the handle.
    ''' </summary>
    Public targetWindowHandle As System.IntPtr

End Class
