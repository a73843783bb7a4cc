' Holds the state of an options window: flags, a timer, and identifiers of this process, this
' window and a target window. Field initializers run before the constructor body, so the handles
' and process IDs are read before InitializeComponent builds the controls. Dispose releases the
' designer components, then the base form.
Option Strict On

Imports System
Imports System.Runtime.InteropServices

Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Dim attatchsw As Boolean = False  '0か1か
    Private WithEvents TimerAttatch As New Timer
    Dim init As Boolean = False
    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so looping over it before it is filled simply
    ''' does nothing.
    ''' </summary>
    Dim rbs() As RadioButton = {} 'Empty_array
    Dim MSGCHK As Boolean = False
    Dim ww As Integer = 7
    ''' <summary>
    ''' Reading My.Forms.Form1 creates that form's default instance if none exists yet.
    ''' </summary>
    Dim chksiz As Size = My.Forms.Form1.Size
    Dim NumericA_Operation As Boolean = False
    Dim NumericR_Operation As Boolean = False
    Dim NumericG_Operation As Boolean = False
    Dim NumericB_Operation As Boolean = False
    Dim NumericRGB_Operation As Boolean = False
    Dim RGB_Control As Boolean = False
    Dim NumericRx_Operation As Boolean = False
    Dim NumericGx_Operation As Boolean = False
    Dim NumericBx_Operation As Boolean = False
    Dim OperatingA As Boolean = False
    Dim OperatingR As Boolean = False
    Dim OperatingG As Boolean = False
    Dim OperatingB As Boolean = False
    Dim INNoutSIDE As Boolean = False

    ''' <summary>
    ''' Reading Me.Handle here forces the window handle to be created during field initialization.
    ''' </summary>
    Private myThreadProcessId As Integer = GetWindowThreadProcessId(Me.Handle, 0)
    Private myProcess As Process = Process.GetCurrentProcess()
    Private myProcessID As Integer = Process.GetCurrentProcess().Id
    Private myHandle As IntPtr = Me.Handle
    Private OldWindowHandle As IntPtr = IntPtr.Zero
    Private targetProcessID As Integer = 0
    Private targetProcessName As String = ""
    Public targetWindowHandle As IntPtr = IntPtr.Zero

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
