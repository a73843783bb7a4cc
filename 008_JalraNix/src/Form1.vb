' Holds the state of a Windows Forms window as one part of a partial class: a SendMessage import
' with button-shield constants, a cached shield bitmap, six string-to-string dictionaries,
' download and extract failure counters, size totals, URL prefixes, and the WithEvents
' declarations of the form's controls. Field initializers run when an instance is built, before
' the constructor body. The constructor then calls InitializeComponent to create the controls.
' Dispose releases the component container and then the base form.
Imports System.Data.Odbc
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports Ionic.Zip.ZipFile

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' HandleRef keeps the wrapped object alive until the native call returns, so the window handle
    ''' cannot be collected mid-call.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
Private Shared Function SendMessage(ByVal hWnd As HandleRef, ByVal Msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function
    Const BCM_FIRST = &H1600
    ''' <summary>
    ''' Evaluates to &amp;H1600 + &amp;HC = &amp;H160C, the Windows button message that turns the
    ''' elevation shield on or off for a button.
    ''' </summary>
    Const BCM_SETSHIELD = BCM_FIRST + &HC
    Private dtSet1 As New DataSet
    Dim dtTbl1 As DataTable
    Dim dtRow1 As DataRow
    Dim dtView1 As DataView
    Dim Initialized As Boolean = False
    Private Cancelled As Boolean = False
    Public Merchandised As Boolean = False
    Private AppRoamPath As String = ""
    Private UserWorkPath As String = ""
    ''' <summary>
    ''' Asks for the 16x16 variant of the system shield icon.
    ''' </summary>
    Private shieldIcon As New Icon(SystemIcons.Shield, New Size(16, 16))
    ''' <summary>
    ''' Converted once during construction, so every later use shares this single bitmap.
    ''' </summary>
    Private shieldBitmap As Bitmap = shieldIcon.ToBitmap()
    Private Commander As String = ""
    Dim FszDic As New Dictionary(Of String, String)
    Dim PszDic As New Dictionary(Of String, String)
    Dim LscDic As New Dictionary(Of String, String)
    Dim MscDic As New Dictionary(Of String, String)
    Dim fnEDic As New Dictionary(Of String, String)
    Dim fn2Dic As New Dictionary(Of String, String)
    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 21 slots, 0 through 20.
    ''' </summary>
    Public settei(20) As String
    Public UFASsw As Boolean = False
    ''' <summary>
    ''' Both UFAS strings lack a scheme, unlike brabetroURL below.
    ''' </summary>
    Dim UFAS_url As String = "font-archive.example/ufas/"
    Dim UFAS_head As String = "font-archive.example/"
    Dim brabetroURL As String = "http://font-mirror.example/Downloads/fonts/"
    Dim ttt1 As String = ""
    Dim ttt2 As String = ""
    Public swX As Boolean = False
    ''' <summary>
    ''' The four failure counters start at zero with each new form instance.
    ''' </summary>
    Dim FailFNTdldCNT As Integer = 0
    Dim FailPDFdldCNT As Integer = 0
    Dim FailExtractCNT As Integer = 0
    Dim FailDeleteCNT As Integer = 0
    Dim osVer As String = ""
    Dim TBL_Length As Integer = 21
    Dim msgT1 As String = ""
    Dim msgT2 As String = ""
    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so Length and For Each work before anything is
    ''' assigned.
    ''' </summary>
    Dim DfU() As String = {}
    Dim PfU() As String = {}
    Dim Pfn() As String = {}
    Dim Icnt As Integer = 0
    Dim Dcnt As Integer = 0
    Dim Pcnt As Integer = 0
    ''' <summary>
    ''' Long rather than Integer, so byte totals can pass about 2 GB without overflow.
    ''' </summary>
    Dim DszT As Long = 0
    Dim PszT As Long = 0
    Public exFLcnt As Integer = 0
    Public exFDcnt As Integer = 0
    Public myLogFilePath As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing = True), not
            ' during finalization, when managed objects may already be gone. A Nothing container
            ' is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause bound to them follows the field, so
    ''' assigning a new control rewires the handlers to it.
    ''' </summary>
    Friend WithEvents ButtonFontChecker As Button
    Friend WithEvents ButtonStartDownload As Button
    Friend WithEvents DataGridViewEx1 As DataGridViewEx
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2x As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPDF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_RosettaCalc As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_UniCharFinder As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBoxALL As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDispText As System.Windows.Forms.Label
    Friend WithEvents CheckBoxOpenWkFolder As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDAIYO As System.Windows.Forms.CheckBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel4x As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3x As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2x As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1x As System.Windows.Forms.LinkLabel
End Class
