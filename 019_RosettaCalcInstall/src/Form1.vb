' Partial Windows Forms class for the RosettaCalc installer window. It holds descriptive strings
' built from MyAppName when fields initialize, flags for an existing installation and the OS
' generation, registry-related text fields, EUDC font options and the FTx font-name table. The
' constructor builds the designer controls, and Dispose releases the designer's component
' container before the base form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "パラメータ"
    Public MyAppName As String = "RosettaCalc"    'ソフト名(アップデートチェッカーの場合には"RosettaCalcUpdateChecker"と指定)
    Dim MyAppDescription As String = "RosettaCalc（ロゼッタカルク）" + vbNewLine +
                                     "多言語・多桁計算・記数法表現も可能な電卓ソフト"
    ''' <summary>
    ''' Field initializers run in declaration order, so this and HeaderText copy MyAppName's initial
    ''' value; assigning MyAppName later does not rebuild either string.
    ''' </summary>
    Dim MyToolDescription As String = MyAppName + " の関連ツール"       'ツールのソフト概要
    Dim HeaderText As String = "[ " + MyAppName + " ] をダウンロードしていただき、ありがとうございます。"
#End Region

#Region "変数宣言"

    Dim InstalledMainPath As String = "" '既にインストールされている場合代入する。その存在するフォルダーを記録してスタートする
    Dim Installed As Boolean = False    '既にインストールされている場合True
    Dim Initialized As Boolean = False
    Dim _InstPath As String = ""
    Dim _InstDate As String = ""
    Dim _SerialNo As String = ""
    Dim _LatestVer As String = ""
    Dim _RegistKey As String = ""
    Dim _Condition As String = ""

    Dim Re_Install As Boolean = False           '再インストール指定の場合True
    Dim Win8L As Boolean = False                'WindowsVersion8.1~10の場合True
    Dim AncientVer As Boolean = False           '旧型OSの場合True

    Dim Registered As Boolean = False           'レジストリパスのうち、1カ所でも発見された場合True

    Public EudcFonts() As String = {}
    Public EudcFontSelecter As Boolean = False
#End Region

    Private LogText As String = ""
    ''' <summary>
    ''' Fixed table of 57 font names, read by position, so entries must keep their order; repeated
    ''' names are allowed.
    ''' </summary>
    Public FTx() As String = {
        "HGS創英角ｺﾞｼｯｸUB", "HGS創英角ｺﾞｼｯｸUB", "HGS創英角ｺﾞｼｯｸUB",
        "HGS創英角ｺﾞｼｯｸUB", "HGS創英角ｺﾞｼｯｸUB", "Microsoft Sans Serif",
        "Microsoft Sans Serif", "Microsoft Sans Serif", "SimHei",
        "Microsoft Sans Serif", "Doulos SIL", "Aegean",
        "Aegean", "DejaVu Sans Condensed", "FreeSerif",
        "Quivira", "DejaVu Serif Condensed", "DejaVu Sans Condensed",
        "Code2000", "Quivira", "Arial",
        "Arial", "Arial", "Quivira",
        "Aegyptus", "HGPｺﾞｼｯｸE", "Nilus",
        "花園明朝A", "Akkadian", "Aegean",
        "Quivira", "Quivira", "Noto Sans Brahmi",
        "Mangal", "Mangal", "Code2000",
        "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE",
        "Symbola", "Nishiki-teki", "HGPｺﾞｼｯｸE",
        "Arial", "Arial",  "Quivira",
        "Quivira", "Quivira", "Quivira",
        "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE",
        "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE",
        "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE", "HGPｺﾞｼｯｸE"
        }

    ''' <summary>
    ''' InitializeComponent must run before any WithEvents control below is used, since it creates
    ''' and wires them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures the base form is disposed even if releasing components throws; when
        ' disposing is False, only the base call runs.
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

    Friend WithEvents RadioButton_ReInstallVerUP As RadioButton
    Friend WithEvents Label_ReInstall As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents ButtonReadMe As Button
    Friend WithEvents CheckBoxAddEUDC As CheckBox
    Friend WithEvents Label13 As Label

End Class
