' Declares the field state of the main form's designer-backed partial class and its disposal.
' Field initializers run in declaration order when the form is constructed, so the data set exists
' before its table is added, and the timestamp and app folder are captured at that moment.
' Disposal releases the designer's component container before handing off to the base form.
Imports System.Math
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.ComponentModel
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose with a container present;
            ' finalizer-driven calls skip managed cleanup.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItemCopyKnown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonColorList2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel21 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_ColorComplementary As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' Twenty strings, indices 0 through 19.
    ''' </summary>
    Public settei(19) As String
    Public myAppFolder As String = My.Application.Info.DirectoryPath '実行ファイルのあるフォルダ（今回はフォーム1のカレント）
    Public KCt1() As Color
    Public KCt2() As Color
    ''' <summary>
    ''' Starts at -1, which lies outside any array index, until an index is assigned.
    ''' </summary>
    Public KCi1 As Integer = -1 '色軸１用
    Public KCi2 As Integer = -1 '色軸２用
    Dim Resetter As Boolean = False
    Dim initialized As Boolean = False
    Dim Cancelled As Boolean = False
    Public Merchandised As Boolean = True
    Dim FileError As Boolean = False
    'ファイル操作用
    Public dtSetCL As New DataSet
    Public dtRowCL As DataRow 'その行を代入する変数
    Public dtViewCL As DataView '並べ替えをするためのビュー
    Public dtRowCN As DataRow 'その行を代入する変数
    Public dtViewCN As DataView '並べ替えをするためのビュー
    ''' <summary>
    ''' Adds a table to the data set while fields initialize; it relies on dtSetCL above being
    ''' created first, so it must stay below that declaration.
    ''' </summary>
    Public dtTblCC As DataTable = dtSetCL.Tables.Add("コレクション")
    Public dtRowCC As DataRow 'その行を代入する変数
    Public dtViewCC As DataView '並べ替えをするためのビュー
    '色名管理
    Public ColorNameDic As New Dictionary(Of String, String) '色名コード辞書
    Public LCL() As String
    Public LCN() As String
    Dim Validity As Boolean = False
    Dim Trial As Boolean = True
    ''' <summary>
    ''' Holds the moment this form instance was constructed.
    ''' </summary>
    Dim TriPeriod As Date = Date.Now
    Public formTOOLsw As Boolean = False
    Public form6sw As Boolean = False
    Dim PCH() As Color 'コレクションピックアップ専用
    Dim PAL() As Color 'コレクションピックアップ専用
    Dim RGB_Control As Boolean = False
    Dim NumericRGB_Operation As Boolean = False
    ''' <summary>
    ''' Colors for the On and Of states, each with an Fcr and a Bcr value.
    ''' </summary>
    Dim rbtFcrOn As Color = Color.Lime
    Dim rbtBcrOn As Color = Color.Gray
    Dim rbtFcrOf As Color = Color.DarkGreen
    Dim rbtBcrOf As Color = Color.Gainsboro
    Dim OperatingR As Boolean = False
    Dim OperatingG As Boolean = False
    Dim OperatingB As Boolean = False
    Public Picking As Boolean = False
    Dim MyPicking As Boolean = False
    Dim TimerSW As Boolean = False
    Public HorizontalCNT As Integer = 0
    Public HoriVertiCNT As Integer = 0
    Public IchranCNT As Integer = 0
    Public BwFwOperating1 As Boolean = False
    Public BwFwOperating2 As Boolean = False
    'コンストラクタ
    Public Sub New()
        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
End Class
