' Holds the field state of a dialog form: text and background colors, two DataSets with one table
' each, paired ten-entry string arrays, jagged Label arrays, a font, and mouse-drag tracking
' values. The constructor builds the controls through InitializeComponent, and Dispose releases
' the components container before the base form.
Imports System.Globalization.CharUnicodeInfo

Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

#Region "変数"

#Region "定数"

    Dim colorFore As Color = Color.Gainsboro
    Dim colorBack As Color = Color.FromArgb(50, 50, 50)

#End Region

#Region "キートップ用DataSet"
    Dim dtSetSC As New DataSet
    ''' <summary>
    ''' Field initializers run in declaration order, so dtSetSC must be declared above this line;
    ''' Tables.Add both creates the table and registers it in that DataSet.
    ''' </summary>
    Dim dtTblSC As DataTable = dtSetSC.Tables.Add("SelectedChars")

#End Region

#Region "テンキー用DataSet"
    Dim dtSetNB As New DataSet
    Dim dtTblNB As DataTable = dtSetNB.Tables.Add("CalcNumbers")

#End Region

#Region "内部コマンド"
    Dim SCNM() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
    ''' <summary>
    ''' Both arrays have ten entries, so an index from 0 to 9 gives matching elements in each.
    ''' </summary>
    Dim TKNM() As String = {"零", "ひ", "ふ", "み", "よ", "い", "む", "な", "や", "こ"}

#End Region

#Region "初期化済みフラグ"
    Dim Initialized As Boolean = False

#End Region

#Region "デザイン用変数"
    '   特定文字外字格納配列
    Dim TokuteiGaijiLBS(9)() As Label

    '   キーカラー外字格納配列
    Dim MyGaijiLBS(29)() As Label

    ''' <summary>
    ''' The thirty values match the thirty slots (0 to 29) of MyGaijiLBS.
    ''' </summary>
    Dim MyGaijis() As Integer = {38, 41, 42, 43, 44, 45, 47, 48, 49, 50, _
    54, 55, 56, 61, 62, 63, 64, 67, 69, 71, 77, _
    80, 81, 82, 83, 86, 87, 88, 89, 90}

#End Region

#Region "カスタムキーとツールチップのパレット変更用"
    Dim ToolTipFont As New System.Drawing.Font("MS UI Gothic", 45, _
    System.Drawing.FontStyle.Regular)
    Dim colorSW As Boolean = False
    Dim Adgv As Integer = 0
#End Region

#Region "ドラッグアンドドロップ用"
    Private mouseDownPoint As Point = Point.Empty
    Private firstdrag As Boolean = True
    Private dragging As Boolean = False
    Private which As Boolean = False
    Private dragC As Integer = 0
    Private dragR As Integer = 0

#End Region

#End Region

End Class

Partial Public Class DialogKeyTop

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 使用中のリソースをすべてクリーンアップします。
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing this in Finally means the base form is still disposed even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
