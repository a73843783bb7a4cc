' Holds the state of a font viewer window: disposal of its components, groups of DataSet,
' DataTable, DataRow and DataView fields, a private font collection, and many Boolean flags that
' the form's handlers share. A helper makes a font file added to the private collection usable
' under Mono by registering it with fontconfig and pointing the collection's Pango font map at
' that configuration. Native functions from shell32, fontconfig and Pango are declared with
' Declare so the form can call them directly.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run before any control of the form is touched, so it comes first
    ''' in the constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even when disposing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose (disposing is True), not from
            ' the finalizer path, and only if the designer created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ' Properties
    Private Initialized As Boolean = False, Cancelled As Boolean = False
    Public Merchandised As Boolean = False  'Dialogの呼出元を取得value

    ''' <summary>
    ''' Only the DataSets are created here; the matching tables, rows and views stay Nothing until
    ''' other code assigns them.
    ''' </summary>
    Private dtSet1 As New DataSet
    Private dtTbl1 As DataTable
    Private dtRow1 As DataRow
    Private dtView1 As DataView
    Private dtSet2 As New DataSet
    Private dtTbl2 As DataTable
    Private dtRow2 As DataRow
    Private dtView2 As DataView
    Private dtSet3 As New DataSet
    Private dtTbl3 As DataTable
    Private dtRow3 As DataRow
    Private dtView3 As DataView

    '記号用
    Private dtSet4 As New DataSet
    Private dtTbl4 As DataTable
    Private dtRow4 As DataRow
    Private dtView4 As DataView
    '文字列読込用
    Private dtSet5 As New DataSet
    Private dtTbl5 As DataTable
    Private dtRow5 As DataRow
    Private dtView5 As DataView
    '予備DtsetUni
    Private dtSetUni As New DataSet
    ''' <summary>
    ''' Field initializers run in declaration order, so dtSetUni already exists when its table is
    ''' added; the Unx set below gets a table of the same name, which is allowed because it is a
    ''' different DataSet.
    ''' </summary>
    Private dtTblUni As DataTable = dtSetUni.Tables.Add("ユニコード")
    Private dtRowUni As DataRow
    Private dtViewUni As DataView
    'バックアップデータUnx
    Private dtSetUnx As New DataSet
    Private dtTblUnx As DataTable = dtSetUnx.Tables.Add("ユニコード")
    Private dtRowUnx As DataRow
    Private dtViewUnx As DataView


    Private UDHRdic As New Dictionary(Of String, String)
    Private sysFont As Font = System.Windows.Forms.SystemInformation.MenuFont
    Private FntExp As Font
    ''' <summary>
    ''' MonoFontMapOfPfc reads this exact instance's native handle, so it must stay the same object
    ''' for as long as the form lives.
    ''' </summary>
    Private pfc As New System.Drawing.Text.PrivateFontCollection
    ''' <summary>
    ''' Mono's libgdiplus lays out the fonts of a private collection through a Pango font map whose
    ''' fontconfig has no settings, which gives them random heights (the sample labels then resize
    ''' without end). Under Mono the added file also goes into the process's fontconfig, and pfc's
    ''' font map (the third pointer of the native collection) is set to that configuration.
    ''' libgdiplus takes a file that is no font without an error; fontconfig refuses it, and this
    ''' throws then, as AddFontFile does under Windows.
    ''' </summary>
    Private Sub MonoFontMapOfPfc(file As String)
        ' The Mono.Runtime type exists only under Mono, so on the .NET Framework the method does
        ' nothing.
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        ' Passing IntPtr.Zero makes fontconfig add the file to its current configuration, the same
        ' one fetched below.
        If Not FcConfigAppFontAddFile(IntPtr.Zero, file) Then Throw New ArgumentException(file)
        ' The private native handle is read by reflection because FontCollection does not expose
        ' it.
        Dim native As IntPtr = GetType(System.Drawing.Text.FontCollection).GetField("_nativeFontCollection", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(pfc)
        Dim map As IntPtr = Marshal.ReadIntPtr(native, 2 * IntPtr.Size)
        ' The file must already be in the current configuration before the map is switched to it,
        ' or the map would not find the font.
        pango_fc_font_map_set_config(map, FcConfigGetCurrent())
        ' Telling the map its configuration changed makes Pango drop what it cached from the old
        ' configuration.
        pango_fc_font_map_config_changed(map)
    End Sub
    Private Declare Function FcConfigAppFontAddFile Lib "libfontconfig.so.1" (config As IntPtr, file As String) As Boolean
    Private Declare Function FcConfigGetCurrent Lib "libfontconfig.so.1" () As IntPtr
    Private Declare Sub pango_fc_font_map_set_config Lib "libpangoft2-1.0.so.0" (map As IntPtr, config As IntPtr)
    Private Declare Sub pango_fc_font_map_config_changed Lib "libpangoft2-1.0.so.0" (map As IntPtr)
    Private AddFontPath As String = ""                                                                   'インストールされているか気にしないフォントが追加された時のフォントの保存先です。
    Private AddFontName As String = ""
    Private regV() As String = {}                                                               'ボンゴルフォントを記録したレヂストリから取得した数値を格納しまふ。
    Private regF() As String = {}                                                               'ボンゴルフォントを記録したレヂストリから取得したフォント名を格納しまふ。
    Private mvCR() As Integer = {0, 0}                                                          '最初に見るべきコードのインデックス番号(0～13)とレジストリキー名称を検出します。
    Private Uni_cdA As String = "0000"
    Private Uni_cdZ As String = "FFFF"
    Private LDC_passing As Boolean = False
    Private UDGV_StopAction As Boolean = False
    Private Fswitch As Char = ""

    'panel5 System委譲用
    Private chgByPG As Boolean = False                                                          'Systemの設定を変更する時にCheckBox1にフラグを植え付ける為のフラグです。
    Private vsDGV2 As Boolean = False                                                           'DGV2にクリックされた事がない事と、クリックされたか否かを示します。
    Private vsDGV3 As Boolean = False                                                           'DGV3にクリックされた事がない事と、クリックされたか否かを示します。
    Private vsDGV4 As Boolean = False                                                           'DGV4にクリックされた事がない事と、クリックされたか否かを示します。
    Private vsDGV5 As Boolean = False                                                           'DGV5にクリックされた事がない事と、クリックされたか否かを示します。

    Private firstSysFntGet As Boolean = False                                                   '最初のフォント取得
    Private firstDGV3 As Boolean = False
    Private firstDGV4 As Boolean = False

    Private EX5_SetPass As Boolean = False

    Private sw_SevenOrLater As Boolean = False

    ''' <summary>
    ''' VB gives the upper bound, so this array has 23 elements, indexed 0 to 22.
    ''' </summary>
    Public settei(22) As String

    ''' <summary>
    ''' These arrays are only declared, so they stay Nothing until other code fills them.
    ''' </summary>
    Public RBPGs() As RadioButton
    Public RBex2() As RadioButton
    Public RBex3() As RadioButton
    Public RBex4() As RadioButton
    Public RBex5() As RadioButton

    '20181002
    Public Declare Function SHObjectProperties Lib "shell32.dll" (ByVal hwnd As System.IntPtr, ByVal shopObjectType As UInt32, <MarshalAsAttribute(UnmanagedType.LPWStr)> ByVal pszObjectName As String, <MarshalAsAttribute(UnmanagedType.LPWStr)> ByVal pszPropertyPage As String) As Boolean
    ''' <summary>
    ''' Values for the shopObjectType argument of SHObjectProperties, telling it whether
    ''' pszObjectName is a printer name, a file path or a volume GUID.
    ''' </summary>
    Private Const SHOP_PRINTERNAME As UInt32 = 1
    Private Const SHOP_FILEPATH As UInt32 = 2
    Private Const SHOP_VOLUMEGUID As UInt32 = 4
    '20181002

    Private dgvU5clicked As String = ""
    Private dgv5_CurrentPASS As Boolean = False

    Private tbx1inn As Boolean = False

    Public ReStartSW As Boolean = False         'GDI+よう再起動ようフラグ
    Private mmZoomSW As Boolean = False         'マウスでズームのフラグ
    Private CBpass As Boolean = False           'Checkboxの連鎖イベント防止CheckBox1_CheckStateChanged()

End Class
