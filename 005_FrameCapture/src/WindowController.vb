Imports System.Runtime.InteropServices

''' <summary>
''' 他のアプリのウインドウにフレームを合わせるためのクラスです。
''' Window はプロセス名から、そのプロセスのメインウインドウを探します。
''' </summary>
Namespace WindowController

    Public Class Window

        <StructLayout(LayoutKind.Sequential)>
        Private Structure POINT
            Public X As Integer
            Public Y As Integer
        End Structure

        Private Declare Function GetClientRect Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpRect As WindowHelper.RECT) As Boolean
        Private Declare Function ClientToScreen Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpPoint As POINT) As Boolean

        Private _targetHandle As IntPtr = IntPtr.Zero

        ''' <summary>processName のプロセスのうち、メインウインドウを持つ最初のものを対象にします。</summary>
        Public Sub New(processName As String)
            For Each p As Process In Process.GetProcessesByName(processName)
                If p.MainWindowHandle <> IntPtr.Zero Then
                    _targetHandle = p.MainWindowHandle
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>対象ウインドウのハンドル（見つからなければ IntPtr.Zero）。</summary>
        Public ReadOnly Property targetHandle As IntPtr
            Get
                Return _targetHandle
            End Get
        End Property

        ''' <summary>外枠境界域（スクリーン座標）。hWnd が Nothing なら対象ウインドウ。</summary>
        Public Function targetRectOUT(hWnd As IntPtr) As Rectangle
            If hWnd = IntPtr.Zero Then hWnd = _targetHandle
            Return WindowHelper.GetWindowRect(hWnd)
        End Function

        ''' <summary>クライアント域（スクリーン座標）。hWnd が Nothing なら対象ウインドウ。</summary>
        Public Function targetRectINN(hWnd As IntPtr) As Rectangle
            If hWnd = IntPtr.Zero Then hWnd = _targetHandle
            Dim r As WindowHelper.RECT
            Dim pt As POINT
            If Not GetClientRect(hWnd, r) OrElse Not ClientToScreen(hWnd, pt) Then Return Rectangle.Empty
            Return New Rectangle(pt.X, pt.Y, r.Right - r.Left, r.Bottom - r.Top)
        End Function

    End Class

End Namespace

''' <summary>
''' ウインドウの見えている外枠の矩形を返します。
''' デスクトップ コンポジションが有効なら DWM の拡張フレーム境界（影を除く）、無効なら GetWindowRect です。
''' </summary>
Public Class WindowHelper

    <StructLayout(LayoutKind.Sequential)>
    Friend Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure

    Private Const DWMWA_EXTENDED_FRAME_BOUNDS As Integer = 9

    Private Declare Function GetWindowRectApi Lib "user32.dll" Alias "GetWindowRect" (ByVal hWnd As IntPtr, ByRef lpRect As RECT) As Boolean
    Private Declare Function DwmGetWindowAttribute Lib "dwmapi.dll" (ByVal hWnd As IntPtr, ByVal dwAttribute As Integer, ByRef pvAttribute As RECT, ByVal cbAttribute As Integer) As Integer

    Public Shared Function GetWindowRectangle(handle As IntPtr) As Rectangle
        Dim r As RECT
        If DwmGetWindowAttribute(handle, DWMWA_EXTENDED_FRAME_BOUNDS, r, Marshal.SizeOf(GetType(RECT))) = 0 Then
            Return Rectangle.FromLTRB(r.Left, r.Top, r.Right, r.Bottom)
        End If
        Return GetWindowRect(handle)
    End Function

    Friend Shared Function GetWindowRect(handle As IntPtr) As Rectangle
        Dim r As RECT
        If Not GetWindowRectApi(handle, r) Then Return Rectangle.Empty
        Return Rectangle.FromLTRB(r.Left, r.Top, r.Right, r.Bottom)
    End Function

End Class
