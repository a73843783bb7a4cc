' Runs a five-step installer wizard for the main application: welcome, terms of use, destination
' folder, options, then install. Load reads any earlier install's registry values, decides whether
' this is a reinstall or an upgrade over an old version, and fixes the Start menu choices on newer
' Windows. Shown then checks for running instances of the app and its tools, and asks the
' reinstall or upgrade questions. Each Phase method shows one TableLayoutPanel and docks it to
' fill the form; the OK and Back buttons call them in order, with checks before the folder and
' option steps. The final OK re-runs the process check, calls MainProc and offers to launch the
' installed program.
Imports System.IO
Imports System.IO.Path
Imports RcIn = RosettaCalcInstall
Imports System.Runtime.InteropServices
Imports System.Linq.Enumerable

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the wizard's starting state from earlier registry values and the OS version, then shows
    ''' the welcome step; Initialized is set only after every control has its value.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clearing the agreement first runs its CheckedChanged handler, so ButtonOK1 starts
        ' disabled; the reinstall branch below may check it again.
        CheckBoxAgreement.Checked = False
        ButtonOK1.Enabled = False
        LabelIndicator.Visible = False
        LabelBeginTime.Visible = False

        Me.Text = "Install : " & MyAppName & " のインストーラへようこそ"
        Dim OS As OperatingSystem
        Dim TOU As String = My.Resources.TermsOfUse
        TextBoxTermsOfUse.Text = TOU
        TextBoxProgramFiles.Text = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)

        ' Each value is read only when the key exists; otherwise the fields keep whatever they
        ' held before, and the branches below depend on them being empty.
        If regkeyExist() Then

            LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
            LoadFromRegistrySTR("01_Installed Date", _InstDate)
            LoadFromRegistrySTR("02_Serial Number", _SerialNo)
            LoadFromRegistrySTR("03_Latest Version", _LatestVer)
            LoadFromRegistrySTR("55_Registration Key", _RegistKey)
            LoadFromRegistrySTR("99_Condition", _Condition)

        End If

        If _Condition = "HACKED" Then
            Me.Close()
        End If

        ' _LatestVer is not in this test, so a registry holding only a version string does not
        ' count as a reinstall.
        If _InstPath <> "" Or _InstDate <> "" Or _SerialNo <> "" Or _RegistKey <> "" Or _Condition <> "" Then

            'レジストリは「一応存在していた」

            Re_Install = True
            CheckBoxAgreement.Checked = True

            ' An install date on or before the AncientDate resource marks an old version; the
            ' agreement is unchecked so the terms must be accepted again.
            If _InstDate <> "" Then

                Dim InstallDate As DateTime = DateTime.Parse(_InstDate)
                Dim AncientDate As DateTime = DateTime.Parse(My.Resources.AncientDate)

                If InstallDate <= AncientDate Then

                    AncientVer = True
                    CheckBoxAgreement.Checked = False

                End If

            End If

            ' A reinstall whose latest-version value is empty is also treated as an old version.
            If _LatestVer = "" Then

                AncientVer = True
                CheckBoxAgreement.Checked = False

            End If

            ' The previous destination is cut just before "\" plus the company name, e.g.
            ' "C:\Apps\Co\Prog\x.exe" with company "Co" gives "C:\Apps"; it replaces the default
            ' only if that folder still exists.
            If _InstPath <> "" Then

                Dim IPF As String = _InstPath

                If IPF.Contains("\" & Application.CompanyName) Then

                    IPF = IPF.Substring(0, IPF.IndexOf("\" & Application.CompanyName))

                    If Directory.Exists(IPF) Then

                        TextBoxProgramFiles.Text = IPF

                    End If

                End If

            End If

        End If

        OS = Environment.OSVersion

        ' 6.2, 6.3 and 10.0 match and 6.1 does not. On a match the Start menu
        ' choice is fixed: the all-programs shortcut is on, the own-folder shortcut is off, and
        ' both boxes are locked.
        If OS.Platform = PlatformID.Win32NT AndAlso (OS.Version.Major > 6 OrElse (OS.Version.Major = 6 AndAlso OS.Version.Minor >= 2)) Then

            Win8L = True

            CheckBoxMainShortCutStartMenuAllPrograms.Checked = True
            CheckBoxMainShortCutStartMenuAllPrograms.Enabled = False
            CheckBoxMainShortCutStartMenuMyFolder.Checked = False
            CheckBoxMainShortCutStartMenuMyFolder.Enabled = False

        End If

        ' Phase0 is called last, so the first screen appears with all state already set.
        Initialized = True

        Phase0()

    End Sub

    ''' <summary>
    ''' Runs after the form is visible, so the message boxes appear over the wizard; the old-version
    ''' prompt takes priority over the reinstall prompts.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        'アプリケーション稼働状況の確認

        If AppRunChkSafe(False) = False Then

            MessageBox.Show("インストールはキャンセルされました。",
                            "インストールの中断",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)

            Me.Close()

            Exit Sub

        End If

        '新しいバージョンをインストールしてもいいかどうか

        If AncientVer = True Then

            Dim ancMB As DialogResult

            ' No is the default button, so pressing Enter declines the removal of the old version
            ' and closes the installer.
            ancMB = MessageBox.Show("当アプリの古いバージョンを検出しました。" & vbCrLf & vbCrLf &
                                    "　新バージョンをインストールするには、当処理にて" & vbCrLf &
                                    "　旧バージョンを完全に削除する必要があります。" & vbCrLf & vbCrLf &
                                    "　これを行わない場合は、インストールができません。" & vbCrLf &
                                    "　その際、旧バージョンでの設定等は無効になります。" & vbCrLf & vbCrLf &
                                    "旧バージョンを完全に削除して設定等を無効化し" & vbCrLf &
                                    "新バージョンをインストールしてよろしいですか？",
                                    "旧バージョンを検出",
                                    MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Exclamation,
                                    MessageBoxDefaultButton.Button2)

            If ancMB = Windows.Forms.DialogResult.No Then

                MessageBox.Show("インストールはユーザーによって拒否されました。",
                                "インストール拒否",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)

                Me.Close()

            End If

        Else

            '再インストール

            If Re_Install = True Then

                Dim ReInstCap As String = "再インストールを検出"
                Dim ReInstMsg As String = "当アプリはすでにインストールがおこなわれており" & vbCrLf &
                                          "今回、再インストールをはじめようとしています。"

                ' A previous uninstall leaves nothing to keep, so only an informational OK box is
                ' shown and the update/clean radio buttons stay as they are.
                If _Condition = "Uninstalled" Then

                    'クリーンインストール

                    ReInstMsg &= vbCrLf & vbCrLf & "　前回アンインストールされているため" & vbCrLf &
                                                   "　今回はクリーンインストールとなります。"

                Else

                    'アップデート or クリーンインストール？

                    ReInstMsg &= vbCrLf & vbCrLf & "　再インストールの処理方法には、バージョンアップと" & vbCrLf &
                                                   "　クリーンインストールとがあり、処理を選択できます。"

                    ReInstMsg &= vbCrLf & vbCrLf & "従来の設定を継続しますか？　（あとで変更可）" & vbCrLf &
                                                   "　はい　： バージョンアップ　　（従来の設定のまま更新）" & vbCrLf &
                                                   "　いいえ： クリーンインストール（設定をクリアして更新）"

                    ' The choice panel is shown only for an install that was not uninstalled, so
                    ' the answer below can be changed later on the options step.
                    Label_ReInstall.Visible = True
                    Panel_ReInstall.Visible = True
                    RadioButton_ReInstallVerUP.Visible = True
                    RadioButton_ReInstallClean.Visible = True
                    RadioButton_ReInstallVerUP.Enabled = True
                    RadioButton_ReInstallClean.Enabled = True

                End If

                'ご登録済ユーザーには優遇措置

                If _RegistKey <> "" AndAlso CheckRegisteredKey(_RegistKey, _SerialNo) AndAlso _Condition = "Activated" Then

                    ReInstCap &= "・ご登録状況の保護"
                    ReInstMsg &= vbCrLf & vbCrLf & "なお当アプリは既にシェアウェア登録まで完了しており" & vbCrLf &
                                                   "再インストールしても、ご登録状況は保護されます。"
                    Registered = True

                End If

                If _Condition = "Uninstalled" Then

                    MessageBox.Show(ReInstMsg,
                                    ReInstCap,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)

                Else

                    Dim rimb As DialogResult

                    rimb = MessageBox.Show(ReInstMsg,
                                           ReInstCap,
                                           MessageBoxButtons.YesNo,
                                           MessageBoxIcon.Information,
                                           MessageBoxDefaultButton.Button1)

                    ' Yes (the default) keeps the settings as a version-up; any other answer
                    ' selects a clean install. The two radio buttons are set explicitly in both
                    ' cases.
                    If rimb = Windows.Forms.DialogResult.Yes Then

                        'アップデート
                        RadioButton_ReInstallVerUP.Checked = True
                        RadioButton_ReInstallClean.Checked = False

                    Else

                        'クリーンインストール
                        RadioButton_ReInstallVerUP.Checked = False
                        RadioButton_ReInstallClean.Checked = True

                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Whenever Installed is False at closing, this farewell is shown in addition to whatever
    ''' message led to the close, such as the cancel button, a failed process check or declining the
    ''' old-version prompt.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'インストール中では無いのに閉じようとされると…

        If Installed = False Then

            MessageBox.Show("インストールはキャンセルされました。" & vbCrLf &
                            "ありがとうございました。" & vbCrLf &
                            "またのご利用をお待ちしています。",
                            "インストールを終了します",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

        End If

    End Sub

    'Click事象は、TextBoxTermsOfUseには起きないから。
    Private Sub TextBoxTermsOfUse_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTermsOfUse.MouseLeave

        ' Moving focus away from the text box sends it to the agreement box or, once that is
        ' ticked, to the next button.
        Me.Refresh()
        If CheckBoxAgreement.Checked Then
            ButtonOK1.Select()
        Else
            CheckBoxAgreement.Select()
        End If

    End Sub

    ''' <summary>
    ''' Each navigation handler only switches panels; validation happens in the OK handlers for the
    ''' folder and option steps.
    ''' </summary>
    Private Sub ButtonBack1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack1.Click

        Phase0()
        Me.Refresh()
        ButtonOK0.Select()

    End Sub

    ''' <summary>
    ''' Both the welcome OK and the Back button on the folder step lead to the terms step.
    ''' </summary>
    Private Sub ButtonOK0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK0.Click, ButtonBack2.Click

        Phase1()

    End Sub

    ''' <summary>
    ''' ButtonOK1 can only be clicked once the agreement is ticked; Back on the options step also
    ''' comes here.
    ''' </summary>
    Private Sub ButtonOK1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK1.Click, ButtonBack3.Click

        Phase2()
        Me.Refresh()
        ButtonOK2.Select()

    End Sub

    ''' <summary>
    ''' Requires an existing folder before moving on; a path that does not exist keeps the user on
    ''' this step.
    ''' </summary>
    Private Sub ButtonOK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK2.Click

        If Directory.Exists(TextBoxProgramFiles.Text) Then

            If _InstPath <> "" Then

                Dim IPF As String = _InstPath

                ' This uses the same cut as Load. The comparison below is an exact string match,
                ' so "C:\Apps\" and "C:\Apps" count as different.
                IPF = IPF.Substring(0, IPF.IndexOf("\" & Application.CompanyName))

                ' The warning appears only when the old installed file is still present; it is
                ' informational, and the wizard continues to the options step either way.
                If TextBoxProgramFiles.Text <> IPF AndAlso File.Exists(_InstPath) Then

                    MessageBox.Show("インストール先は前回と同じ場所が推奨されます。" & vbCrLf &
                                    "前回のインストール先は削除されます。",
                                    "前回とは異なる場所が指定されました",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)

                End If

            End If

            Phase3()
            Me.Refresh()
            ButtonOK3.Select()

        Else

            MessageBox.Show("インストール先には" & vbCrLf &
                            "実在するフォルダを指定してください。",
                            "インストール先が実在しません",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)

        End If

    End Sub

    Private Sub ButtonBack4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack4.Click

        Phase3()
        Me.Refresh()
        ButtonOK3.Select()

    End Sub

    ''' <summary>
    ''' Blocks the install step until at least one launch shortcut exists and, when extra characters
    ''' are requested, until display fonts have been chosen.
    ''' </summary>
    Private Sub ButtonOK3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK3.Click

        'ショートカット不足であればアラート

        If CheckBoxMainShortCutStartMenuAllPrograms.Checked = False And
           CheckBoxMainShortCutStartMenuMyFolder.Checked = False And
           CheckBoxMainShortCutDeskTop.Checked = False Then

            MessageBox.Show("この構成では当アプリ本体の能動的な起動が困難な場合があります。" & vbCrLf & vbCrLf &
                            "５つの選択肢のうち先頭側３つの中から１つ以上を選択してください。",
                            "能動的な起動方法の確保",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)

            Exit Sub

        End If

        '特定外字追加するのであればフォント選択画面を表示する

        If CheckBoxAddEUDC.Checked = True AndAlso EudcFontSelecter = False Then

            ' With no existing link, the font dialog is shown modally and must leave at least one
            ' entry in EudcFonts; when the link already exists, only an overwrite notice is shown
            ' and the wizard continues.
            If EudcLinkCheck() = False Then

                My.Forms.Dialog1.ShowDialog()

                If EudcFonts.Length = 0 Then

                    MessageBox.Show("「特定外字を追加」が選択されています。" & vbCrLf &
                                    "表示用フォントは１つ以上を選択してください。",
                                    "表示用フォントが選択されていません",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Exclamation)

                    Exit Sub

                End If

            Else

                MessageBox.Show("「特定外字を追加」が選択されています。" & vbCrLf &
                                "特定外字の外字ファイルおよび説明は上書きされます。" & vbCrLf & vbCrLf &
                                "インストーラの画面は次へ進みます。" & vbCrLf &
                                "上書きしない場合は只今の画面に戻ってチェックを外してください。",
                                "再インストールによる上書き",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)

            End If

        End If

        Phase4()
        Me.Refresh()
        Button_OK.Select()

    End Sub

    ''' <summary>
    ''' All five Cancel buttons share this handler; No is the default, so Enter keeps the installer
    ''' open.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel0.Click, ButtonCancel1.Click, ButtonCancel2.Click, ButtonCancel3.Click, ButtonCancel4.Click

        Dim canMB As DialogResult

        canMB = MessageBox.Show("キャンセルボタンが押されました。" & vbCrLf &
                                "インストールを中止してよろしいですか？",
                                "キャンセルの確認",
                                MessageBoxButtons.YesNo,
                                MessageBoxIcon.Exclamation,
                                MessageBoxDefaultButton.Button2)

        If canMB = Windows.Forms.DialogResult.No Then

            Exit Sub

        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns True when any EUDC registry value names an existing file whose base name is
    ''' "RosettaCalcTokuteiGaiji"; an empty result from the loader gives False.
    ''' </summary>
    Private Function EudcLinkCheck() As Boolean

        'RosettaCalcTokuteiGaijiがリンクされている場合
        Dim checker As Boolean = False

        Dim key(-1) As String
        Dim value(-1) As String

        ' The empty arrays are expected to be replaced by the loader with paired key and value
        ' entries of equal length.
        LoadFromRegistryEUDC_ALL(key, value)

        ' Sorting by key reorders the values in step; because any match returns True, the order
        ' affects only which entry is found first, not the result.
        Array.Sort(key, value)

        For i As Integer = 0 To key.Length - 1

            ' The base-name comparison is case-sensitive, and a registered path whose file is gone
            ' does not count.
            If Path.GetFileNameWithoutExtension(value(i)) = "RosettaCalcTokuteiGaiji" AndAlso File.Exists(value(i)) Then

                checker = True

                Exit For

            End If

        Next

        Return checker

    End Function

    Private Sub CheckBoxAddEUDC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAddEUDC.CheckedChanged

        If Not CheckBoxAddEUDC.Checked Then
            EudcFontSelecter = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the welcome panel with the product version from this executable's file version info;
    ''' the minor part is padded to two digits, so 1.5 shows as "1.05".
    ''' </summary>
    Private Sub Phase0()

        Dim verText As String

        Dim fv As FileVersionInfo = Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Dim verPref As Integer = fv.ProductMajorPart
        Dim verSuff As Integer = fv.ProductMinorPart
        verText = "（ バージョン " & verPref.ToString() & "." & verSuff.ToString("00") & " ）"

        Label1.Text = HeaderText & vbCrLf & verText

        ' Only the visible panel is docked to Fill and the others are set to None, so exactly one
        ' panel takes up the client area; Phase1 to Phase4 repeat this pattern.
        TableLayoutPanel_0.Visible = True
        TableLayoutPanel_1.Visible = False
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = False

        TableLayoutPanel_0.Dock = DockStyle.Fill
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.None

        Me.Refresh()
        ButtonOK0.Select()

    End Sub

    ''' <summary>
    ''' The breadcrumb marks the current step with 【 】; the terms step focuses OK only when
    ''' agreement is already ticked, because a disabled button cannot take focus.
    ''' </summary>
    Private Sub Phase1()

        Dim HT As String = "【 利用規約 】＞ 　フォルダ指定　 ＞ 　オプション 　＞　 インストール 　"
        Label1.Text = HeaderText & vbCrLf & vbCrLf & "現在地点：　" & HT

        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = True
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = False

        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.Fill
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.None

        Me.Refresh()
        If CheckBoxAgreement.Checked Then
            ButtonOK1.Select()
        Else
            CheckBoxAgreement.Select()
        End If

    End Sub

    ''' <summary>
    ''' Shows the destination-folder step.
    ''' </summary>
    Private Sub Phase2()

        Dim HT As String = "　 利用規約　 ＞【 フォルダ指定 】＞　 オプション　 ＞ 　インストール 　"
        Label1.Text = HeaderText & vbCrLf & vbCrLf & "現在地点：　" & HT

        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = False
        TableLayoutPanel_2.Visible = True
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = False

        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.Fill
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.None

        Me.Refresh()
        ButtonOK2.Select()

    End Sub

    ''' <summary>
    ''' Shows the options step.
    ''' </summary>
    Private Sub Phase3()

        Dim HT As String = "　 利用規約　 ＞ 　フォルダ指定　 ＞【 オプション 】＞ 　インストール 　"
        Label1.Text = HeaderText & vbCrLf & vbCrLf & "現在地点：　" & HT

        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = False
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = True
        TableLayoutPanel_4.Visible = False

        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.Fill
        TableLayoutPanel_4.Dock = DockStyle.None

        Me.Refresh()
        ButtonOK3.Select()

    End Sub

    ''' <summary>
    ''' Shows the final install step, where Button_OK starts the work.
    ''' </summary>
    Private Sub Phase4()

        Dim HT As String = "　 利用規約　 ＞ 　フォルダ指定　 ＞ 　オプション　 ＞【 インストール 】"
        Label1.Text = HeaderText & vbCrLf & vbCrLf & "現在地点：　" & HT

        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = False
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = True

        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.Fill

        Me.Refresh()
        Button_OK.Select()

    End Sub

    ''' <summary>
    ''' The browser opens at the current text; the text box changes only on OK, and the path is
    ''' checked for existence later in ButtonOK2_Click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        With FolderBrowserDialog1
            .SelectedPath = TextBoxProgramFiles.Text
            .Description = "必要な場合はインストール先を変更できます。" & vbCrLf & "（通常は変更の必要はありません）"
            .ShowNewFolderButton = True
        End With
        Dim FBDRes As DialogResult = FolderBrowserDialog1.ShowDialog()

        If FBDRes = System.Windows.Forms.DialogResult.OK Then
            TextBoxProgramFiles.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' This is the only place in this form that enables ButtonOK1, so the terms must be accepted
    ''' before the folder step.
    ''' </summary>
    Private Sub CheckBoxAgreement_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAgreement.CheckedChanged

        If CheckBoxAgreement.Checked Then
            ButtonOK1.Enabled = True
            ButtonOK1.Select()
        Else
            ButtonOK1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Both buttons open the same default Form2 instance and differ only in which radio button they
    ''' select.
    ''' </summary>
    Private Sub ButtonReadMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReadMe.Click

        RcIn.Form2.Show()
        RcIn.Form2.RadioButton1.Checked = True

    End Sub

    Private Sub ButtonOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpen.Click

        RcIn.Form2.Show()
        RcIn.Form2.RadioButton2.Checked = True

    End Sub

    ''' <summary>
    ''' Sets the desktop, quick launch, startup and EUDC options together; the two Start menu boxes
    ''' are left alone, so the newer-Windows lock from Load is kept.
    ''' </summary>
    Private Sub CheckBoxAllOptions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAllOptions.CheckedChanged

        If CheckBoxAllOptions.Checked Then

            CheckBoxMainShortCutDeskTop.Checked = True
            CheckBoxMainShortCutQuickLaunch.Checked = True
            CheckBoxMainShortCutStartUp.Checked = True
            CheckBoxAddEUDC.Checked = True

        Else

            CheckBoxMainShortCutDeskTop.Checked = False
            CheckBoxMainShortCutQuickLaunch.Checked = False
            CheckBoxMainShortCutStartUp.Checked = False
            CheckBoxAddEUDC.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' The three buttons are disabled first so the install cannot be started twice or left part-way
    ''' through; the form closes on every path after this, so they are not re-enabled.
    ''' </summary>
    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click

        Button_OK.Enabled = False
        ButtonBack4.Enabled = False
        ButtonCancel4.Enabled = False

        'アプリケーション稼働状況の確認

        If AppRunChkSafe(True) = False Then

            MessageBox.Show("インストールはキャンセルされました。",
                            "インストールの中断",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)

            Me.Close()

            Exit Sub

        End If

        MainProc()      'インストール本処理

        '終了メッセージを表示し、即起動？

        Dim EndMB As DialogResult

        EndMB = MessageBox.Show("この度は当アプリをインストールしていただき" & vbCrLf &
                                "ありがとうございました。" & vbCrLf & vbCrLf &
                                "当アプリはすぐにも使い始めることができます。" & vbCrLf &
                                "続けて当アプリ本体を起動しますか？",
                                "インストールの終了",
                                MessageBoxButtons.YesNo,
                                MessageBoxIcon.Information,
                                MessageBoxDefaultButton.Button1)

        If EndMB = Windows.Forms.DialogResult.Yes Then

            ' Launches the file at InstalledMainPath when the user answers Yes (the default); the
            ' returned Process is not used further.
            Dim proc As Process = Process.Start(InstalledMainPath)

        Else

            MessageBox.Show("この度は当アプリをインストールしていただき" & vbCrLf &
                            "ありがとうございました。" & vbCrLf & vbCrLf &
                            "当アプリは別途スタートメニュー等からご利用いただけます。" & vbCrLf &
                            "お早めの機会に、当アプリの機能をフルにお楽しみください。",
                            "インストールの終了",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Repeats the scan until no app or tool process is found, which returns True, or the user
    ''' presses Cancel, which returns False; OK simply rescans.
    ''' </summary>
    Private Function AppRunChkSafe(ByVal final As Boolean) As Boolean

        Dim AppRunChk As Boolean = False
        Dim AppName As String = ""
        Dim rcMyAppName As String
        Dim LinkCollection() As String = {"TOOLs", "Registration", "Activation", "Recycler", "Uninstall"}
        Dim CaptionMessageAboutCheckTime As String = ""

        If final = False Then
            CaptionMessageAboutCheckTime = "インストーラ起動時チェック"
        Else
            CaptionMessageAboutCheckTime = "インストール直前チェック"
        End If

        rcMyAppName = MyAppName
        ' Only the first space is removed, e.g. "A B C" becomes "AB C"; processes are then matched
        ' against either form of the name.
        If rcMyAppName.Contains(" ") Then rcMyAppName = rcMyAppName.Remove(rcMyAppName.IndexOf(" "), 1)

        Do

            AppName = ""

            Dim i As Integer
            For Each item As Process In Process.GetProcesses
                Try
                ' A name containing the app name is flagged only when it equals MyAppName exactly
                ' and does not contain "Install", so this installer itself is never reported.
                If item.ProcessName.Contains(MyAppName) Or item.ProcessName.Contains(rcMyAppName) Then
                    If item.ProcessName.Contains("Install") = False Then
                        If item.ProcessName = MyAppName Then
                            AppName = "当アプリ本体(" & MyAppName & ")"
                        End If
                    End If
                Else
                    ' Other processes are flagged when their name contains a tool name from
                    ' LinkCollection and their main window title contains either form of the app
                    ' name.
                    For i = 0 To LinkCollection.Count - 1
                        If item.ProcessName.Contains(LinkCollection(i)) AndAlso (item.MainWindowTitle.Contains(MyAppName) Or item.MainWindowTitle.Contains(rcMyAppName)) Then
                            AppName = "当アプリ(" & MyAppName & ")の" & vbCrLf & "関連ツール(" & LinkCollection(i) & ")"
                            Exit For
                        End If
                    Next
                End If
                Catch ex As InvalidOperationException
                    ' The process ended after the list was taken (Mono reads its name only now).
                End Try
                ' The first flagged process ends the scan; the message names only that one, and
                ' after OK the next pass finds any others.
                If AppName <> "" Then Exit For
            Next

            If AppName = "" Then

                AppRunChk = True

            Else

                Dim MB As DialogResult

                MB = MessageBox.Show(AppName & "が動作中のため" & vbCrLf &
                                     "インストール作業の開始を留保しています。" & vbCrLf & vbCrLf &
                                     "当該アプリを終了させ[OK]を押してください。",
                                     CaptionMessageAboutCheckTime,
                                     MessageBoxButtons.OKCancel,
                                     MessageBoxIcon.Exclamation)

                ' Clearing AppName on Cancel ends the loop while AppRunChk is still False; this is
                ' what sets the False result.
                If MB = Windows.Forms.DialogResult.Cancel Then AppName = ""

            End If

        Loop Until AppName = ""

        Return AppRunChk

    End Function

End Class
