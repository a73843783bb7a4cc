Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' The per-item tables are sized before the designer code raises the first CheckedChanged:
        ' five display pages (RBx) and five kanji spheres (RBk), 45 kanji options, 66 number groups.
        ReDim RumiLine(5), RBcf(2), RBkn(65), iRBkn(65), iCBkc(44), exKJD(4)
        ReDim iRBkS(4), iRBky(4), iRBkc(4), iRBkd(4), iRBxw(4), iRBxL(4), iRBxc(4), iRBxp(4), iCBxL(4)
        For i As Integer = 0 To 4 : iCBxL(i) = "ja-JP" : Next
        ' A new install starts each sphere on the designer's choices (RBky1, RBkc4 万進), with the
        ' preset that its samples show.
        iRBkS = {1, 0, 3, 17, 19} : iRBky = {1, 1, 1, 1, 1} : iRBkc = {1, 1, 1, 1, 1}
        InitializeComponent()
        dtSetGB.Tables.Add(dtTblGB)
        dtSetAD.Tables.Add(dtTblAD)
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private Const vbIdeographicSpace As String = "　"
    Private DialogColor As New ColorDialog()

    'コントロール配列（Load で組み立てる）
    Private RBc(), RBi(), RBs(), RBdc(), RBcn(), RBcr(), RBdb(), RBdh(), RBdj(), RBdo(), RBdr(), RBdv() As RadioButton
    Private RBet(), RBgl(), RBgt(), RBgz(), RBih(), RBir(), RBkh(), RBkr(), RBma(), RBmn(), RBoa(), RBsh(), RBsr(), RBbh() As RadioButton
    Private RBCM(), RBRX() As RadioButton
    Private RBab(3)(), RBam(1)(), RBay(4)(), RBbr(1)(), RBcp(1)(), RBcy(8)(), RBeg(1)(), RBgg(1)() As RadioButton
    Private RBgr(8)(), RBhe(1)(), RBhg(4)(), RBkp(9)(), RBlv(1)(), RBro(4)() As RadioButton
    Private BTNs(), BtA(), BtA1(), BtA2(), BtA3(), BtA4(), BtA5(), BtA6(), BtF(), BtF3(), BtF4(), BtF5(), BtF6() As Button
    Private CBbr(), CBhe(), CBoa(), CBro() As CheckBox
    Private CXeg1(), CXeg2(), CXkp(), CXkt() As ComboBox
    Private LBkc(), LBkt() As Label
    Private NmRx() As NumericUpDown

    '基数・補数の設定値（基数５種類、補数４種類）。初期値はデザイナーのコントロールの値
    Private rdki(4), rdkk(4), rdks(4) As Boolean
    Private rdkn() As Integer = {24, 24, 24, 24, 24}
    Private rdkt() As Integer = {4, 4, 4, 4, 4}
    Private rdkd(4), rdkc(4) As Integer
    Private rdrd() As Integer = {2, 8, 12, 16, 20}
    Private cmki(3), cmkk(3) As Boolean
    Private cmkn() As Integer = {24, 24, 24, 24}
    Private cmkt() As Integer = {4, 4, 4, 4}
    Private gRBjd, gRBbd, gRBod, gRBhd, gRBrd As Integer
    Private txtAddBin, txtAddOct, txtAddDec, txtAddHex, txtAddRdx As String

    'ツールチップの上線・下線の位置（Index と文字数）
    Public RomanLine(11) As Integer
    Public CopticLine(4) As Integer
    Public GothicLine(2) As Integer
    Public ArmeniaLine(2) As Integer
    Public CntgRodLine(3) As Integer
    Public CptEptLNG As Integer
    Public TenKeyTops As String
    Private vCPT(1) As Integer

    Private NUDTT(8) As Boolean
    Private TABi, RBXi, RBKi As Integer
    Private SGF, UAF, UDF, UWF As String
    Private TBf1(), TBf2(), TBf3() As String
    Private DiagColorSW As String
    Private DGVF As Font
    Private colorFore2, colorBack2, ToolTipCLRBdarker As Color

    'DataGridView のドラッグ
    Private mouseDownPoint As Point = Point.Empty
    Private dragR, dragC As Integer
    Private which As Boolean

    'DataGridView のデータ
    Private dtSetGB As New DataSet()
    Private dtTblGB As New DataTable("Global")
    Private dtRowGB As DataRow
    Private dtViewGB As DataView
    Private dtSetAD As New DataSet()
    Private dtTblAD As New DataTable("Addition")
    Private dtRowAD As DataRow
    Private dtViewAD As DataView
    Private dtTblS1 As New DataTable("UserDic")
    Private dtViewS1 As DataView

End Class
