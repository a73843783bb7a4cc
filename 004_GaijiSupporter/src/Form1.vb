' Holds the state of a Windows Forms window: data sets, tables, rows and views, string
' dictionaries, flags, paths and filter strings, plus two native window calls. The constructor
' builds the controls, and Dispose frees the component container.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Bounds run 0 to 10, so the array holds eleven strings, each Nothing until assigned.
    ''' </summary>
    Public settei(10) As String

    Dim dtSet1 As New DataSet
    Dim dtSet2 As New DataSet
    Dim dtSet3 As New DataSet
    Dim dtSet4 As New DataSet
    Dim dtSet5 As New DataSet
    Dim dtSet6 As New DataSet

    ''' <summary>
    ''' Every name in each list gets the declared type and starts as Nothing; only the DataSet
    ''' fields are created up front.
    ''' </summary>
    Dim dtTbl1, dtTbl2, dtTbl3, dtTbl4, dtTbl5 As DataTable
    Dim dtRow1, dtRow2, dtRow3, dtRow4, dtRow5 As DataRow
    Dim dtView1, dtView2, dtView3, dtView4, dtView5 As DataView

    Dim RBTNs() As RadioButton

    ''' <summary>
    ''' Declare binds these to user32 exports through platform invoke.
    ''' </summary>
    Private Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hWnd As IntPtr) As Boolean
    Private Declare Function ShowWindow Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean

    Dim EudcDic As New Dictionary(Of String, String)
    Dim DescDic As New Dictionary(Of String, String)

    Dim Initialized As Boolean = False
    Dim Cancelled As Boolean = False
    Public Merchandised As Boolean = False
    Dim syoki As Boolean = False

    Dim AppRoamPath As String = ""
    Dim UserTextPath As String = ""

    Dim DefaultEudcFileName As String = ""
    Dim CurrentEudcFileName As String = ""
    Dim HintEudcFileName As String = ""
    Dim defaultEudcFolder As String = ""

    Dim BC As Color = Color.Black
    Dim UpDown As String = ""
    Dim Scroller As Boolean = False

    Dim MouseRow As Integer = -1
    Dim DgvMouseCursorPassing As Boolean = False

    Dim RowFilterA As String = ""
    Dim RowFilterB As String = ""

    Dim BackgroundFontName As String = ""
    Dim BackgroundFileName As String = ""
    Dim BackgroundDescDic As New Dictionary(Of String, String)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes base disposal run even if disposing the container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
