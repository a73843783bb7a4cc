' Runs the main window's life cycle and its Private Use Area character grids. Form1_Load builds
' the paths and fills the font lists and the PUA grid. It then loads the settings array through
' ReadSetteiXML and settingsInn, and only after that sets Initialized. SaveSetteiXML, settingsOut
' and CreatePUA_ShiftJIS need that flag before they act. The eleven-entry settei array is the
' shared state: settingsInn maps it onto controls at startup, and settingsOut maps the controls
' back into it on close. Form1_FormClosing saves, may wait for the eudcedit process to exit, and
' hands the rest of shutdown to a modal splash screen.
Option Explicit On

Imports System.IO
Imports System.Security.Permissions
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When AppVersions returns True, the form is marked Cancelled and closed before any setup.
        ' Removing the Shown handler keeps the startup notice from appearing. FormClosing then
        ' sees Cancelled, skips saving the settings and captions the splash screen as a temporary
        ' shutdown.
        If brabetroNet.AppVersions() Then
            Cancelled = True
            RemoveHandler Me.Shown, AddressOf Me.Form1_Shown
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If

        '■初期設定
        settei = New String() {"True", "50", "50", "yyyy", "0", "True", "Checked", "3", "760", "450", "True"}
        ' settei above holds the defaults, which ReadSetteiXML may replace. Its indexes are: 0
        ' Unicode versus Shift_JIS, 1–2 window position, 3 font name, 4 radio choice, 5 hint box,
        ' 6 pitch-recover CheckState name, 7 tab, 8–9 size, 10 fitting. The order of RBTNs defines
        ' the index stored at settei(4).
        RBTNs = New RadioButton() {RadioButtonOption1a, RadioButtonOption1b, RadioButtonOption1c, RadioButtonOption1d, RadioButtonOption1x}
        ' Per-user roaming folder named from the assembly's company and product names. User
        ' description texts live in a subfolder of it.
        AppRoamPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName & "\" & Application.ProductName)
        UserTextPath = Path.Combine(AppRoamPath, "UserDescriptionTexts")
        GetBitmapSize()
        GetColors()
        RadioControl()
        GetEUDC_Linkage()
        Get_FontsTTE()
        CreatePUA_Unicode()

        ' KeyboardDelay runs 0–3, giving a 250–1000 ms first delay. KeyboardSpeed runs 0–31, so
        ' Timer2 falls from 400 ms at speed 0 to about 33 ms at speed 31 (400 − 31 × 11.8387 ≈
        ' 33).
        Timer1.Interval = (SystemInformation.KeyboardDelay + 1) * 250
        Timer2.Interval = 400 - (SystemInformation.KeyboardSpeed * 11.8387)

        ' Grid cells take the menu font's face and keep the grid's existing size.
        DGVEx_PUA.DefaultCellStyle.Font = New Font(SystemInformation.MenuFont.Name, DGVEx_PUA.DefaultCellStyle.Font.Size, FontStyle.Regular)
        ComboBox_DescDefaultFont.Items.Clear()
        ComboBox_DescDefaultFont.DropDownStyle = ComboBoxStyle.DropDownList
        ' Each entry is owner-drawn at a fixed 14-pixel height, painted by ComboBoxFont_DrawItem
        ' and sized by ComboBoxFont_MeasureItem.
        ComboBox_DescDefaultFont.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox_DescDefaultFont.ItemHeight = 14
        AddHandler ComboBox_DescDefaultFont.DrawItem, AddressOf ComboBoxFont_DrawItem
        AddHandler ComboBox_DescDefaultFont.MeasureItem, AddressOf ComboBoxFont_MeasureItem

        Const ProductName As String = "GaijiSupporter"
        ' Links.Add(start, length, …) makes only the first few characters of each label clickable:
        ' lengths 10, 2, 2 and 3 from position 0.
        LinkLabel1.Links.Add(0, 10, "https://vendor.example/")  '公式ホームページ
        LinkLabel2.Links.Add(0, 2, "https://vendor.example/Overview/" + ProductName.Replace(" ", "") + ".html") 'ソフト説明
        LinkLabel3.Links.Add(0, 2, "https://vendor.example/Details/" + ProductName.Replace(" ", "") + "_Detail.html") 'ソフト説明解説編
        LinkLabel4.Links.Add(0, 3, "https://vendor.example/About/co-operation.html") 'ご助力された方々

        Dim myFontTMX As Font = DGVEx_PUA.DefaultCellStyle.Font
        Dim myFontFamiliy As FontFamily
        Dim collection As New Drawing.Text.InstalledFontCollection
        Dim arrFontFamilys() As FontFamily = collection.Families
        ' Only families with a Regular style are listed, because a Font cannot be built in Regular
        ' for the others. The same filter fills ListBoxFonts below.
        For Each fx As FontFamily In arrFontFamilys
            If (fx.IsStyleAvailable(FontStyle.Regular)) Then
                ComboBox_DescDefaultFont.Items.Add(fx.Name)
            End If
        Next
        ' Preselects the menu font when it is installed; otherwise the combo box has no selection.
        For fc As Integer = 0 To ComboBox_DescDefaultFont.Items.Count - 1
            If (ComboBox_DescDefaultFont.Items(fc).ToString = SystemInformation.MenuFont.Name) Then
                ComboBox_DescDefaultFont.SelectedIndex = fc
                Exit For
            End If
        Next
        For Each myFontFamiliy In arrFontFamilys
            If myFontFamiliy.IsStyleAvailable(FontStyle.Regular) Then
                ListBoxFonts.Items.Add(myFontFamiliy.Name)
            End If
        Next
        ' ListBoxFonts starts on the grid's font; settingsInn may later move it to the saved font
        ' name.
        For fc As Integer = 0 To ListBoxFonts.Items.Count - 1
            If (ListBoxFonts.Items(fc).ToString = myFontTMX.Name) Then
                ListBoxFonts.SelectedIndex = fc
                Exit For
            End If
        Next

        ' The preview label uses the same face at 80 points.
        LabelPUA.Font = New Font(myFontTMX.Name, 80, FontStyle.Regular)
        myFontTMX.Dispose()

        '外字用ユーザーブースにフォルダ作成
        defaultEudcFolder = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Microsoft\Windows\EUDC"
        ' Makes sure the per-user EUDC folder exists before its path is shown in Label_A.
        If Not Directory.Exists(defaultEudcFolder) Then Directory.CreateDirectory(defaultEudcFolder)
        ' FolderLabel_Visualize reads the path from Tag and replaces Text with a multi-line tree
        ' layout, so the label's Text is not a usable path.
        Label_A.Tag = defaultEudcFolder
        FolderLabel_Visualize(Label_A)
        Dim myFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Label_B.Tag = myFolder
        FolderLabel_Visualize(Label_B)

        RadioButton_Install.Select()
        Label_EUFfileName.Text = ""
        Label_TTEfileName.Text = ""
        ButtonAdvance.Enabled = False

        ' Order matters here. Stored values replace settei, settingsInn applies them to the
        ' controls, and only then is Initialized set. While it is False, settingsOut,
        ' SaveSetteiXML and CreatePUA_ShiftJIS return at once, so any path that reaches them
        ' during settingsInn does nothing.
        ReadSetteiXML()
        settingsInn()
        Initialized = True
        ModeChange()

        '「設定」ページになにかデータがないと正常に表示されない現象への対処
        '（前のページにデータがなくても問題なく表示される）
        '原因が判明していないための受け身の処置
        ComboBox1.SelectedIndex = 0

    End Sub

    Private Sub Form1_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown

        '補助設定ファイル清浄時には実体表示ができないのでその案内
        '（なぜかshownイベント内ではメソッドを呼べないので直接ここに作成）
        ListBoxFonts.TopIndex = ListBoxFonts.SelectedIndex
        ' The list is scrolled so the selected font is the top visible row. When syoki is False, a
        ' notice says the app is running without stored auxiliary settings and asks the user to
        ' press the ON or Reset button if sample characters do not show. Otherwise, when the
        ' restored tab is index 3, CODEsChanger runs.
        If Not syoki Then
            Dim msg As String = "[GaijiSupporter] をご利用いただき、ありがとうございます。" &
                                    vbCrLf & vbCrLf &
                                    "当アプリは現在、補助設定値のない初期状態で動作しています。" &
                                    vbCrLf &
                                "（次回以降は初期化しない限り本メッセージは表示されません。）" &
                                    vbCrLf & vbCrLf &
                                "当アプリはインストール時に、外字を利用しやすくするための" &
                                    vbCrLf &
                                "サンプルの外字ファイルも登録しておりますが、このパソコンで" &
                                    vbCrLf &
                                "それまで一度も外字を表示したことがない、などの場合には" &
                                    vbCrLf &
                                "現在表示しております「一覧」画面においても" &
                                    vbCrLf &
                                "サンプルの外字すら表示されない、ということが起こり得ます。" &
                                    vbCrLf & vbCrLf &
                                "外字はプログラムから強制的に表示させることも可能ですが" &
                                    vbCrLf &
                                "当アプリでは基本的にお客様の操作に委ねることにしています。" &
                                    vbCrLf & vbCrLf &
                                "もし「一覧」画面に外字が表示されていない場合には" &
                                    vbCrLf &
                                "お手数ですが当アプリ本体画面の左下部分に設置しております" &
                                    vbCrLf &
                                "[ＯＮ]ボタンもしくは[リセット]ボタンを押して" &
                                    vbCrLf &
                                "とりあえず外字が正しく表示されるようにしてください。" &
                                    vbCrLf &
                                "（[ＯＦＦ]を押せばすべての外字を[非表示]に戻せます。）"
            MessageBox.Show(msg, "初期値起動時の確認事項",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf TabControl1.SelectedIndex = 3 Then
            CODEsChanger()
        End If

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Settings are saved only on a normal close; a Cancelled close leaves the stored file
        ' untouched. The window is hidden before any waiting starts.
        If Not Cancelled Then
            SaveSetteiXML()
            Me.Visible = False
            ' In the Indeterminate state, if eudcedit is running the user is told once. After
            ' that, each OK brings the editor forward and checks again, looping until the process
            ' is gone. The registry write below therefore happens only after the editor has
            ' closed.
            If CheckBox_PitchReCover.CheckState = CheckState.Indeterminate Then
                '「終了時に13×11で戻す」オプションが有効のときの処理
                'この場合はサイズが戻らないので先行してサイズ復帰
                'あとで復元するので下記のなかでつじつま合わせを行う
                If EUDCexitCheck(False) Then
                    MessageBox.Show(
                            "当アプリは終了しようとしていますが" & vbCrLf &
                            "外字エディタがまだ終了していません。" & vbCrLf & vbCrLf &
                            "当アプリは、終了時に関するご指定により" & vbCrLf &
                            "外字エディタが終了されるのを待ってから" & vbCrLf &
                            "精度を標準値に戻して終了します。" & vbCrLf & vbCrLf &
                            "起動中の外字エディタに切り替えます。",
                            "外字サポーター　外字エディタの終了待ち", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Do Until Not EUDCexitCheck(True)
                        MessageBox.Show(
                            "外字エディタが終了されるのを待っています。" & vbCrLf & vbCrLf &
                            "終了させたらＯＫを押してください。",
                            "外字サポーター　外字エディタの終了待ち", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Loop
                End If
            End If
            ' CheckBox.Checked is True for both Checked and Indeterminate, so either state calls
            ' SettingColors and writes 64 to the editor's BitmapSize registry value.
            If CheckBox_PitchReCover.Checked Then
                SettingColors()
                Settings.SaveToRegistryEUDCEDITbmp("BitmapSize", 64)
            End If
        End If

        'テーマファイルの手動掃除
        '非表示を実行してからスクリーン用のテーマを起動し復元を待つ。
        'シャットダウン用では始末が面倒になるので起動中のファイル削除は行わない。
        Dim scl As New SplashScreen1
        ' The splash is topmost and modal. A Cancelled close shows a version-update caption on its
        ' licence label instead of the normal one.
        scl.TopMost = True
        If Cancelled Then
            scl.LabelLicence.Text = "バージョンアップ用に" & vbCrLf & "臨時終了中"
            scl.LabelLicence.Visible = True
        End If
        scl.Label1.Visible = True
        scl.Timer1.Start()    'クロージングをタイマーで行っているため
        scl.ShowDialog()

    End Sub

    ''' <summary>
    ''' Blocks the caller until no eudcedit process remains: a first notice, then a loop in which
    ''' each OK re-activates the editor and checks again. Closing the editor is the only way out of
    ''' the loop.
    ''' </summary>
    Private Sub CheckEUDCeditWorking()
        If EUDCexitCheck(False) Then
            MessageBox.Show(
                "先に外字エディタを終了させてください。" & vbCrLf &
                "外字エディタの起動中は処理ができません。" & vbCrLf & vbCrLf &
                "起動中の外字エディタに切り替えます。",
                "外字エディタが起動中です", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Do Until Not EUDCexitCheck(True)
                MessageBox.Show(
                    "外字エディタが終了されるのを待っています。" & vbCrLf & vbCrLf &
                    "終了させたらＯＫを押してください。",
                    "外字エディタが起動中です", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Loop
        End If
    End Sub

    ''' <summary>
    ''' Returns True when any process named eudcedit exists. With activate True, only the first
    ''' match is brought forward: AppActivate by its id, SetForegroundWindow, then ShowWindow with 9
    ''' to restore it if minimised. With activate False it only reports.
    ''' </summary>
    Private Function EUDCexitCheck(ByVal activate As Boolean) As Boolean
        Dim P() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("eudcedit")
        EUDCexitCheck = False
        If P.Length > 0 Then
            If activate Then
                For Each pr As System.Diagnostics.Process In P
                    '上記で見つけたマッチするプロセス名をもつすべてのプロセッサーを処理するループ
                    AppActivate(pr.Id) '該当プロセスの最前面を表示
                    SetForegroundWindow(pr.MainWindowHandle) '該当プロセスを起動またはフォーカス取得
                    ShowWindow(pr.MainWindowHandle, 9) '該当プロセスを[元に戻す]
                    pr.Dispose()
                    Exit For
                Next
            End If
            EUDCexitCheck = True
        End If
    End Function

    ''' <summary>
    ''' Keeps the four hint check boxes in the same state. Setting another box raises its own
    ''' CheckedChanged and re-enters this handler. By then every target already matches, so no
    ''' further change events fire. ToolTip1 is active exactly when the boxes are checked.
    ''' </summary>
    Private Sub CheckBoxHINTs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHINT1.CheckedChanged, CheckBoxHINT2.CheckedChanged, CheckBoxHINT3.CheckedChanged, CheckBoxHINT4.CheckedChanged
        Dim clickedButton As CheckBox = CType(sender, CheckBox)
        Dim HintBTNs() As CheckBox = {CheckBoxHINT1, CheckBoxHINT2, CheckBoxHINT3, CheckBoxHINT4}
        For bx As Integer = 0 To HintBTNs.Length - 1
            If HintBTNs(bx).Name = clickedButton.Name Then
                'クリックされたボタン
            Else
                HintBTNs(bx).Checked = clickedButton.Checked
            End If
        Next
        If clickedButton.Checked Then
            ToolTip1.Active = True 'Win7で非表示にならない問題の解決にはならない
        Else
            ToolTip1.Active = False
        End If
    End Sub

    '補助設定ファイル読書
    Private Sub ReadSetteiXML()
        ' If LoadFromXmlFile leaves err_file True, syoki is set and the stored array replaces the
        ' defaults, taking its length from the stored data. Otherwise the defaults stay and syoki
        ' keeps its value, and a False syoki makes Form1_Shown show the initial-state notice.
        ' settingsInn reads indexes 0–10, so a stored array needs at least eleven entries.
        Dim err_file As Boolean = True
        Settings.LoadFromXmlFile(err_file)
        If err_file Then
            syoki = True
        Else
            Exit Sub
        End If
        ReDim settei(0 To Settings.Instance.Settei.Length - 1)
        Settings.Instance.Settei.CopyTo(settei, 0)
    End Sub
    '補助設定ファイル書込み
    Private Sub SaveSetteiXML()
        ' Does nothing until Form1_Load has finished. The controls are copied into settei, and the
        ' array is handed to Settings before the file is written.
        If Not Initialized Then Exit Sub
        settingsOut()
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()
    End Sub

    ''' <summary>
    ''' Applies settei to the controls. Values go through CBool and CInt, so an entry that is not a
    ''' valid boolean or number raises a conversion error.
    ''' </summary>
    Private Sub settingsInn()
        'Read the saved stted.
        If CBool(settei(0)) Then
            RadioButton_Unicode.Checked = True
        Else
            RadioButton_ShiftJIS.Checked = True
        End If
        ' The saved position is used only if both coordinates are above zero and the window, at
        ' its current size, fits on the primary screen. For example, X 50 with width 760 on a
        ' 1920-wide screen passes (810 < 1920), while X 0 fails. Width and height are restored
        ' later, after this check.
        If 0 < CInt(settei(1)) And CInt(settei(1)) + Me.Width < Screen.PrimaryScreen.Bounds.Width And 0 < CInt(settei(2)) And CInt(settei(2)) + Me.Height < Screen.PrimaryScreen.Bounds.Height Then
            Me.Location = New Point(CInt(settei(1)), CInt(settei(2)))
        End If
        ' A saved name that matches no list entry leaves the selection made in Form1_Load.
        For ix As Integer = 0 To ListBoxFonts.Items.Count - 1
            If ListBoxFonts.Items(ix) = settei(3) Then
                ListBoxFonts.SelectedIndex = ix
                Exit For
            End If
        Next
        ' Only the button at the saved index is checked; an index outside 0–4 checks none of them.
        For ix As Integer = 0 To RBTNs.Length - 1
            If ix = CInt(settei(4)) Then
                RBTNs(ix).Checked = True
            End If
        Next
        CheckBoxHINT1.Checked = CBool(settei(5))
        ' These strings are the CheckState.ToString names written by settingsOut; any other text
        ' leaves the box as it is.
        Select Case settei(6)
            Case "Checked" : CheckBox_PitchReCover.CheckState = Windows.Forms.CheckState.Checked
            Case "Indeterminate" : CheckBox_PitchReCover.CheckState = Windows.Forms.CheckState.Indeterminate
            Case "Unchecked" : CheckBox_PitchReCover.CheckState = Windows.Forms.CheckState.Unchecked
        End Select

        ' Changing SelectedIndex here raises TabControl1_SelectedIndexChanged when the saved tab
        ' differs from the current one.
        TabControl1.SelectedIndex = CInt(settei(7))
        Me.Width = CInt(settei(8))
        Me.Height = CInt(settei(9))
        CheckBoxFitting.Checked = CBool(settei(10))
    End Sub

    ''' <summary>
    ''' The reverse of settingsInn, writing the same indexes. With no radio button checked, index 0
    ''' is stored. ListBoxFonts needs a selection, because its SelectedItem is converted to text.
    ''' </summary>
    Private Sub settingsOut()
        If Not Initialized Then Exit Sub
        settei(0) = RadioButton_Unicode.Checked.ToString
        settei(1) = Me.Location.X.ToString
        settei(2) = Me.Location.Y.ToString
        settei(3) = ListBoxFonts.SelectedItem.ToString
        Dim checkTMX As Integer = 0
        For ix As Integer = 0 To RBTNs.Length - 1
            If RBTNs(ix).Checked Then
                checkTMX = ix
                Exit For
            End If
        Next
        settei(4) = checkTMX.ToString
        settei(5) = CheckBoxHINT1.Checked.ToString
        settei(6) = CheckBox_PitchReCover.CheckState.ToString
        settei(7) = TabControl1.SelectedIndex.ToString
        settei(8) = Me.Width.ToString
        settei(9) = Me.Height.ToString
        settei(10) = CheckBoxFitting.Checked.ToString
    End Sub

    ''' <summary>
    ''' Tag may hold a folder or a file; a file is reduced to its folder. A folder equal to the
    ''' system Fonts folder, compared case-insensitively, is replaced by the path Windows reports,
    ''' so the spelling shown follows the system's. The result is reformatted by DirectoryVisualizer
    ''' and becomes the label text.
    ''' </summary>
    Private Sub FolderLabel_Visualize(LB As Label)
        Dim DiTMX As String = LB.Tag.ToString
        ' A Tag that names an existing file shows its folder.
        If IO.File.Exists(DiTMX) Then DiTMX = IO.Path.GetDirectoryName(DiTMX)
        If DiTMX.ToLower = System.Environment.GetFolderPath(Environment.SpecialFolder.Fonts).ToLower Then
            'フォントフォルダを変名しているユーザーへの対応（ＤＯの呼び出しはまずいので）
            DiTMX = System.Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
        End If
        DirectoryVisualizer(DiTMX)
        LB.Text = DiTMX
        LB.Refresh()
    End Sub

    Private Sub DirectoryVisualizer(ByRef t As String)
        'フォルダラベル用補助メソッド
        'フォルダが'\'で連結されていること前提。あとは組み方次第では全般記号区切りに対応可能。
        Dim ic As Integer
        Dim padd As String = "　┗ "
        t = t.Replace(":\", " ━ ")
        t = t.Replace("\", vbCrLf & padd)
        ic = t.Length
        Dim xc As String
        Dim ib As Integer = 0
        Dim lev As Integer = 0
        For Each c As Char In t
            xc = c
            If (xc = "┗") Then
                lev += 1
                t = t.Substring(0, ib) & xc.PadLeft(lev + 1, " ") & t.Substring(ib + 1, t.Length - ib - 1)
                ic = t.Length
                ib += lev
            End If
            ib += 1
        Next
    End Sub

    ''' <summary>
    ''' Every tab switch refreshes the bitmap size, the radio state and the font file list; tab 1
    ''' also reloads the linkage and moves to the first cell. On tab 3 the display uses the font
    ''' selected in ListBoxFonts, or with CheckBoxMode the file in ComboBoxFonts. When that list is
    ''' empty it falls back to GaijiFilesNothingProc, and CODEsChanger then runs. Tab 4 reloads all
    ''' user descriptions and focuses the search box.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        GetBitmapSize()
        RadioControl()
        If TabControl1.SelectedIndex = 1 Then
            GetEUDC_Linkage()
            DataGridViewEx1.CurrentCell = DataGridViewEx1(0, 0)
        End If
        Get_FontsTTE()
        If TabControl1.SelectedIndex = 3 Then
            If Not CheckBoxMode.Checked Then
                Tab4_Disp(ListBoxFonts.SelectedItem.ToString)
            Else
                If ComboBoxFonts.Items.Count > 0 Then
                    Tab4_Disp(ComboBoxFonts.SelectedItem.ToString)
                Else
                    GaijiFilesNothingProc()
                End If
            End If
        End If
        Select Case TabControl1.SelectedIndex
            Case 3
                CODEsChanger()
            Case 4
                ReadUserDescriptionsALL()
                Page4_Ivent()
                TextBox_DescSearch.Select()
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds dtSet2 and dtTbl2 as a grid of U+E000–U+F8FF with sixteen code points per row,
    ''' giving 0x1900 / 16 = 400 rows. Column 0 holds the hidden row label, and columns 1–16 hold
    ''' whatever MakeUniChar returns for each code. Unlike CreatePUA_ShiftJIS, it does not wait for
    ''' Initialized, which lets Form1_Load fill the grid.
    ''' </summary>
    Private Sub CreatePUA_Unicode()

        DGVEx_PUA.CurrentCell = Nothing
        DGVEx_PUA.Columns.Clear()

        If dtSet2 Is Nothing Then
        Else
            dtSet2 = Nothing
        End If
        dtSet2 = New DataSet
        dtTbl2 = dtSet2.Tables.Add("PUA")
        dtTbl2.Rows.Clear()
        dtTbl2.Columns.Clear()

        dtTbl2.Columns.Add(New DataColumn("ｺｰﾄﾞ", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("0", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("1", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("2", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("3", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("4", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("5", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("6", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("7", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("8", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("9", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("A", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("B", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("C", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("D", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("E", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("F", GetType(System.String)))

        ' ix steps by 16, from E000 to F8F0, so jx supplies the last hex digit and cell jx + 1
        ' sits under the column header for jx.
        For ix As Integer = &HE000 To &HF8FF Step &H10
            dtRow2 = dtTbl2.NewRow
            For jx As Integer = 0 To &HF
                ' Convert.ToString yields lowercase hex such as e00a. MakeUniChar receives that
                ' form, and only the row label is uppercased.
                Dim ixHex As String = Convert.ToString(ix + jx, 16)
                If ixHex.Length < 4 Then
                    ixHex = ixHex.PadLeft(4, "0")
                End If
                If jx = 0 Then dtRow2(0) = "U+" & ixHex.ToUpper
                Dim EUDCTMX As String = ""
                MakeUniChar(ixHex, EUDCTMX, Nothing)
                dtRow2(jx + 1) = EUDCTMX

            Next
            dtTbl2.Rows.Add(dtRow2)

        Next

        ' DgvMouseCursorPassing stays True from the rebinding until the current cell has been set,
        ' then it is cleared.
        DgvMouseCursorPassing = True
        Try
            dtView2 = New DataView(dtSet2.Tables("PUA"), "", "", DataViewRowState.CurrentRows)
            DGVEx_PUA.DataSource = dtView2

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Threading.Thread.CurrentThread.Abort()
        End Try

        DGVEx_PUA.Columns(0).Visible = False
        DGVEx_PUA.RowHeadersWidth = 60
        DGVEx_PUA.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGVEx_PUA.RowTemplate.HeaderCell = New dgvRowHeaderCell 'ミニグラフの仕掛け
        DGVEx_PUA.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders 'ミニグラフの行幅自動調整【DGVバグ？回避】＊
        DGVEx_PUA.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        'コピー範囲に行ヘッダはを含まず列ヘッダのみ貼り付け可能にする
        DGVEx_PUA.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText

        'ソートを【列ヘッダによる】すべて不可に
        For Each column As DataGridViewColumn In DGVEx_PUA.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' Column 0 is hidden and a hidden cell cannot become current, so selection starts at
        ' column 1.
        DGVEx_PUA.CurrentCell = DGVEx_PUA(1, 0)
        DgvMouseCursorPassing = False

    End Sub

    ''' <summary>
    ''' Builds the same grid layout for Shift_JIS user-defined codes from F040 to F9FC. kti (always
    ''' equal to ix) gives lead byte F0–F9, and jx and ktj give trail bytes 40–FF in rows of
    ''' sixteen. That is twelve rows per lead byte and 120 rows in all. It returns at once before
    ''' Initialized is set.
    ''' </summary>
    Private Sub CreatePUA_ShiftJIS()

        If Not Initialized Then Exit Sub
        DGVEx_PUA.CurrentCell = Nothing
        DGVEx_PUA.Columns.Clear()

        If dtSet2 Is Nothing Then
        Else
            dtSet2 = Nothing
        End If
        dtSet2 = New DataSet()
        dtTbl2 = dtSet2.Tables.Add("PUA")
        dtTbl2.Rows.Clear()
        dtTbl2.Columns.Clear()

        dtTbl2.Columns.Add(New DataColumn("ｺｰﾄﾞ", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("0", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("1", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("2", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("3", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("4", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("5", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("6", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("7", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("8", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("9", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("A", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("B", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("C", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("D", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("E", GetType(System.String)))
        dtTbl2.Columns.Add(New DataColumn("F", GetType(System.String)))

        Dim eudcCode As String

        Dim eudcChar As String = ""
        Dim skipChar As Boolean
        Dim eudcCodeTMX As String = ""
        Dim kti As Integer = 0
        For ix As Integer = 0 To 9
            For jx As Integer = 4 To &HF '※追記
                dtRow2 = dtTbl2.NewRow
                For ktj As Integer = 0 To &HF
                    eudcCode = ""
                    eudcChar = ""
                    eudcCodeTMX = ""
                    skipChar = False
                    ' Trail byte 7F and trail bytes FD–FF are left as empty cells. For lead F0,
                    ' for example, row F070 ends at F07E, and row F0F0 stops at F0FC.
                    Select Case jx
                        Case &H7
                            '&H7F（DEL）のチェック
                            If ktj = &HF Then skipChar = True
                        Case &HF
                            If ktj >= &HD Then skipChar = True ' FD,FE,FFは使わない
                    End Select
                    If Not skipChar Then
                        ' eudcCode is the hex label; for example, kti 1, jx 4 and ktj 10 give
                        ' F14A. The cell holds Chr of the same number, 0xF000 + 1×256 + 4×16 + 10
                        ' = 0xF14A. Chr converts a value above 255 as a two-byte code in the
                        ' current ANSI code page.
                        eudcCode = "F" & dh(kti) & dh(jx) & dh(ktj)
                        eudcCodeTMX = Chr(&HF000 + kti * &H10 * &H10 + jx * &H10 + ktj)
                    End If
                    ' The row label comes from cell 0, which is never skipped, so it reads like
                    ' 0xF040.
                    If ktj = 0 Then dtRow2(0) = "0x" & eudcCode
                    dtRow2(ktj + 1) = eudcCodeTMX
                Next
                dtTbl2.Rows.Add(dtRow2)
            Next
            kti += 1
        Next

        ' As in CreatePUA_Unicode, the flag covers the rebinding and the move to column 1.
        DgvMouseCursorPassing = True
        Try
            dtView2 = New DataView(dtSet2.Tables("PUA"), "", "", DataViewRowState.CurrentRows)
            DGVEx_PUA.DataSource = dtView2

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Threading.Thread.CurrentThread.Abort()
        End Try

        DGVEx_PUA.Columns(0).Visible = False
        DGVEx_PUA.RowHeadersWidth = 60
        DGVEx_PUA.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGVEx_PUA.RowTemplate.HeaderCell = New dgvRowHeaderCell 'ミニグラフの仕掛け
        DGVEx_PUA.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders  'ミニグラフの行幅自動調整【DGVバグ？回避】＊
        DGVEx_PUA.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        'コピー範囲に行ヘッダはを含まず列ヘッダのみ貼り付け可能にする
        DGVEx_PUA.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText

        'ソートを【列ヘッダによる】すべて不可に
        For Each column As DataGridViewColumn In DGVEx_PUA.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        DGVEx_PUA.CurrentCell = DGVEx_PUA(1, 0)
        DgvMouseCursorPassing = False

    End Sub

    ''' <summary>
    ''' Returns the uppercase hex digit for 0–15 and "x" for 16 or more; the callers here pass 0–9
    ''' and 4–15.
    ''' </summary>
    Private Function dh(ByVal i As Integer) As Char
        Select Case i
            Case Is < 10
                Return i.ToString
            Case (10) : Return "A"
            Case (11) : Return "B"
            Case (12) : Return "C"
            Case (13) : Return "D"
            Case (14) : Return "E"
            Case (15) : Return "F"
            Case Else : Return "x"
        End Select
    End Function

    ''' <summary>
    ''' Encodes TXT with code page 932 and returns its bytes as uppercase hex without separators;
    ''' for example, あ gives bytes 82 A0, so OUT is 82A0. A character that encodes to "?" yields
    ''' ErrCode (3F), and any TXT other than "?" itself that ends with exactly that result gives
    ''' "-". An empty TXT gives an empty OUT.
    ''' </summary>
    Public Sub CodeConverter(ByVal TXT As String, ByRef OUT As String)
        'TXT→CodeOut（文字列→コードに変換）
        Const CodePage As Integer = 932
        Dim EncShiftJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding(CodePage)

        Dim testSJison As Byte() = EncShiftJIS.GetBytes("?")
        Dim ErrCode As String = BitConverter.ToString(testSJison)

        Dim code As Byte() = EncShiftJIS.GetBytes(TXT)
        Dim codeMozi As String = ""
        Try
            codeMozi = BitConverter.ToString(code)
        Catch ex As Exception
            codeMozi = ErrCode
        End Try

        '※外字データの使用者は知らず知らず上記エラーコードをとっても使用していることになる
        'このため処理は慎重に行う。

        If CodePage = 932 Then
            Dim EudcCode As String = ""
            GetUnicode(TXT, EudcCode, "")
            ' When GetUnicode returns a code longer than four characters for TXT, the result is
            ' forced to ErrCode and so becomes "-".
            If EudcCode.Length > 4 Then
                codeMozi = ErrCode
            Else
            End If
        End If

        If codeMozi = ErrCode Then
            If TXT = "?" Then
            Else
                codeMozi = "-" '「-」は外字や判別不能な文字
            End If
        ElseIf codeMozi <> "-" Then
            ' Hyphens between bytes are removed, so 82-A0 becomes 82A0, and a single ASCII byte
            ' such as A gives 41.
            If codeMozi.Contains("-") Then
                codeMozi = codeMozi.Replace("-", "")
            End If
        End If

        OUT = codeMozi

    End Sub


End Class
