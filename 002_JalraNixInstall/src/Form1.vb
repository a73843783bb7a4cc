' Runs a five-page install wizard on one form and then installs the app. Form1_Load reads any
' earlier install record through Settings and decides whether this is a reinstall and whether the
' system is Windows 8 or later. It then calls Phase0. Phase0 to Phase4 each show one
' TableLayoutPanel and hide the rest, and the Next, Back and Cancel handlers move between them. On
' the last page, Button_OK_Click checks again that no app process is running, then calls MainProc.
' MainProc writes the embedded resources to disk, creates shortcuts through MakeShortCut, writes a
' log and a delete script, and records the install in the registry. The fields carry state between
' these steps: the earlier install values, Re_Install, Win8L, LogText (added to by MainProc,
' LogIncrement and MakeShortCut), and Installed, which FormClosing reads.
Imports Microsoft.Win32
Imports System.IO
Imports System.Reflection

Public Class Form1
    ''' <summary>
    ''' Used as the process name to look for, the install folder and exe name, the shortcut and log
    ''' file names, the registry display name and the text put into the delete script. Changing it
    ''' moves every one of these together.
    ''' </summary>
    Public MyAppName As String = "JalraNix"
    ''' <summary>
    ''' Becomes the Description of the desktop shortcut and of any shortcut whose name starts with
    ''' MyAppName; see MakeShortCut.
    ''' </summary>
    Dim MyAppDescription As String = "JalraNix（推奨フォントのダウンローダ）" & vbCrLf &
        "推奨フォントの中から選択分を一括ダウンロードします。" & vbCrLf &
        "フォント圧縮ファイルの解凍とインストールも可能です。"
    ''' <summary>
    ''' Used only as the shortcut Description in MakeShortCut, when the shortcut name does not start
    ''' with MyAppName, for example "[TOOLs] JalraNix.lnk".
    ''' </summary>
    Dim MyToolDescription As String = MyAppName & " の関連ツール"
    ''' <summary>
    ''' Every phase starts Label1 with this line. Phase0 adds the version below it, and Phase1 to
    ''' Phase4 add the current step.
    ''' </summary>
    Dim HeaderText As String = "[ " & MyAppName & " ] をダウンロードしていただき、ありがとうございます。"

    ''' <summary>
    ''' Stays empty until MainProc builds the exe path. Button_OK_Click starts this path when the
    ''' user chooses to launch the app after installing.
    ''' </summary>
    Dim InstalledMainPath As String = ""    ' インストール先アドレス
    ''' <summary>
    ''' Set to True only by the last statement of MainProc. Until then, every close of the form
    ''' shows the cancellation message in Form1_FormClosing.
    ''' </summary>
    Dim Installed As Boolean = False    ' インストールおよびインストールの失敗を必ず経由するように
    Dim Initialized As Boolean = False
    ''' <summary>
    ''' These hold the earlier install values read in Form1_Load. They stay empty strings on a first
    ''' install, because the registry reads are skipped when Settings.regkeyExist is False.
    ''' </summary>
    Dim _InstPath As String = ""
    Dim _InstDate As String = ""
    Dim _SerialNo As String = ""
    Dim _LatestVer As String = ""
    Dim _RegistKey As String = ""
    Dim _Condition As String = ""
    ''' <summary>
    ''' Set in Form1_Load when any earlier value is found. It chooses the reinstall dialog in
    ''' Form1_Shown, the success message at the end of MainProc, and whether the clean-install
    ''' config deletion can run.
    ''' </summary>
    Dim Re_Install As Boolean = False
    ''' <summary>
    ''' True on Windows 8 and later. It locks two shortcut options in Form1_Load, skips the [TOOLs]
    ''' Start Menu subfolder, changes the TOOLs shortcut name in MakeShortCut, and leaves
    ''' EX_FOLDERNAME unreplaced in the delete script.
    ''' </summary>
    Dim Win8L As Boolean = False
    ''' <summary>
    ''' Each entry is added with a leading line break. MainProc later puts the folder creation time
    ''' in front, so the log file starts with the time and lists one installed path per line.
    ''' </summary>
    Dim LogText As String = ""

    ' Form 起動時
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*** 起動初期設定
        CheckBoxAgreement.Checked = False
        ' CheckBoxAgreement_CheckedChanged is what enables this button. Setting Checked to False
        ' on a box that is already unchecked may not raise that event, so the button is also
        ' disabled directly here.
        ButtonOK1.Enabled = False
        LabelIndicator.Visible = False
        LabelBeginTime.Visible = False

        Me.Text = "Install : " & MyAppName & " のインストーラへようこそ"


        '*** テキストボックスの内容を作る
        ' 利用規約の読み込み
        Dim txt_terms_of_use = My.Resources.TermsOfUse
        ' The same TermsOfUse resource is written again in MainProc as a read-only TermsOfUse.txt
        ' in the roaming data folder.
        TextBoxTermsOfUse.Text = txt_terms_of_use

        ' インストール可能場所の既定を設定する
        TextBoxProgramFiles.Text = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)

        ' レジストリの資産をチェックして、初回インストールかどうかを見極める
        If Settings.regkeyExist = True Then
            ' The six values are read only when the registry key exists. Each call fills the field
            ' passed to it. The "03_Latest Version" value is read here, but it does not count in
            ' the reinstall test below.
            Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
            Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
            Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
            Settings.LoadFromRegistrySTR("03_Latest Version", _LatestVer)
            Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
            Settings.LoadFromRegistrySTR("99_Condition", _Condition)
        End If

        ' A stored condition of "HACKED" makes the installer close itself during load.
        If _Condition = "HACKED" Then
            ' なんらかの理由でアクティベーションが無効とされた状態
            Me.Close()
        End If


        ' Any one non-empty value marks a reinstall. For example, a record that only holds
        ' "99_Condition" = "Uninstalled" still counts as a reinstall, and Form1_Shown then
        ' describes it as a clean install. Agreement is checked automatically, so ButtonOK1 is
        ' enabled at once.
        If _InstPath <> "" Or _InstDate <> "" Or _SerialNo <> "" Or
            _RegistKey <> "" Or _Condition <> "" Then
            ' 再インストールの場合
            Re_Install = True

            ' 既に利用規約には同意していると考えて良い
            CheckBoxAgreement.Checked = True

            ' 従前のインストール先が推奨されるので弄っておく
            If _InstPath <> "" Then
                ' This recovers the parent folder the user chose last time.
                ' "C:\PF\Co\JalraNix\JalraNix.exe" gives "C:\PF". It is used only if that
                ' folder still exists.
                Dim commapath As String = _InstPath
                ' Checking Contains first keeps IndexOf from returning -1 for the Substring below.
                If commapath.Contains("\" & Application.CompanyName) Then
                    commapath = commapath.Substring(0, commapath.IndexOf("\" & Application.CompanyName))
                    If Directory.Exists(commapath) Then TextBoxProgramFiles.Text = commapath
                End If
            End If
        End If

        ' ＯＳ Version を調べる
        Dim Version_OS As OperatingSystem = System.Environment.OSVersion
        ' The shortcut options depend on this version test, so Form1_Load sets the check boxes
        ' here, before the user reaches the options page.
        With Version_OS
            ' Major above 6, or Major 6 with Minor >= 2, passes. For example 6.2, 6.3 and 10.0
            ' pass, and 6.1 does not.
            If .Platform = System.PlatformID.Win32NT AndAlso
                (.Version.Major > 6 OrElse
                (.Version.Major = 6 AndAlso .Version.Minor >= 2)) Then
                ' Windows 8 以降の場合
                Win8L = True
                ' On these systems the "all programs" option is forced on and locked, and the "my
                ' folder" option is forced off. As a result, the check in ButtonOK3_Click that
                ' needs at least one launch shortcut always passes here.
                CheckBoxMainShortCutStartMenuAllPrograms.Checked = True
                CheckBoxMainShortCutStartMenuAllPrograms.Enabled = False
                ' Win8以降 の ShellLibrary への実装を省く（フォルダはショートカットの参照先としては有効だがスタートメニュー自体が小さいため）
                CheckBoxMainShortCutStartMenuMyFolder.Checked = False
                CheckBoxMainShortCutStartMenuMyFolder.Enabled = False

            End If
        End With

        '*** 各 FORM要素の編集 と実体のある処理の "Function" の呼び出し
        Initialized = True
        ' Called last so that the page-0 header and panel layout are applied after the check boxes
        ' and paths above are in their final state.
        Phase0() ' [ Phase0 ] を呼び出す
    End Sub

    ''' <summary>
    ''' Runs after the form is first displayed. The process check and the reinstall dialog therefore
    ''' appear over a visible wizard, not during Load.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' アプリケーションの起動状態を確認する
        If AppRunChkSafe(False) = False Then
            ' AppRunChkSafe returns False only when the user pressed Cancel while a matching
            ' process was still running. The form then closes, and Form1_FormClosing adds its own
            ' cancellation message.
            MessageBox.Show("インストールはキャンセルされました。",
                            "インストールの中断",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If


        ' The dialog below depends on _Condition. "Uninstalled" gets an information-only box. Any
        ' other stored state gets a Yes/No choice between a version-up and a clean install.
        If Re_Install = True Then
            ' 再インストールの時の処理
            Dim inform As String = "再インストールを検出"
            Dim message As String = ("当アプリはすでにインストールがおこなわれており" & vbCrLf &
                                    "今回、再インストールをはじめようとしています。")
            ' After an earlier uninstall there is nothing to keep, so the radio buttons stay
            ' hidden. MainProc also excludes "Uninstalled" from its config deletion.
            If _Condition = "Uninstalled" Then
                '  アンインストール済みの画面素材
                message &= vbCrLf & vbCrLf &
                    "　前回アンインストールされているため" & vbCrLf &
                    "　今回はクリーンインストールとなります。"
            Else
                ' インストール中の状態での再インストールの画面素材
                message &= vbCrLf & vbCrLf &
                    "　再インストールの処理方法には、バージョンアップと" & vbCrLf &
                    "　クリーンインストールとがあり、処理を選択できます。"
                message &= vbCrLf & vbCrLf &
                    "従来の設定を継続しますか？　（あとで変更可）" & vbCrLf &
                    "　はい　： バージョンアップ　　（従来の設定のまま更新）" & vbCrLf &
                    "　いいえ： クリーンインストール（設定をクリアして更新）"

                'ラジオボタンの設定
                Label_ReInstall.Visible = True
                ' The choice is shown as radio buttons on the form, so the user can change the
                ' answer given in the message box before installing. MainProc reads
                ' RadioButton_ReInstallClean, not the dialog result.
                Panel_ReInstall.Visible = True
                RadioButton_ReInstallVerUP.Visible = True
                RadioButton_ReInstallClean.Visible = True
                RadioButton_ReInstallVerUP.Enabled = True
                RadioButton_ReInstallClean.Enabled = True
            End If

            '************************************************
            '* 『はい』でバージョンアップ  // 『いいえ』でクリーンインストール
            '************************************************
            If _Condition = "Uninstalled" Then
                MessageBox.Show(message, inform,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            Else
                ' Button1 (Yes, version-up) is the default, so pressing Enter keeps the existing
                ' settings.
                Dim result As DialogResult =
                    MessageBox.Show(message, inform,
                                    MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ' Yes keeps the existing config file. No selects the clean option, which makes
                ' MainProc delete the .config file in the roaming data folder.
                If result = DialogResult.Yes Then
                    RadioButton_ReInstallVerUP.Checked = True
                    RadioButton_ReInstallClean.Checked = False

                Else
                    RadioButton_ReInstallVerUP.Checked = False
                    RadioButton_ReInstallClean.Checked = True

                End If
            End If

        End If

    End Sub

    ' [×]ボタンを押されたとき
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close while Installed is False. This covers confirmed cancels, a failed
        ' process check and the "HACKED" close. After MainProc finishes, Installed is True and the
        ' form closes silently.
        If Installed = False Then _
MessageBox.Show("インストールはキャンセルされました。" & vbCrLf &
                "ありがとうございました。" & vbCrLf &
                "またのご利用をお待ちしています。",
"インストールを終了します",
MessageBoxButtons.OK,
MessageBoxIcon.Information)
    End Sub
    ' *****************************************************************************

    ' CLASS内共通のように使う Function や Sub
    ' TextBoxTermsOfUseにおけるマウス活動を監視する（フォーカスはここでは関係ない）
    ' Used on [ Phase1 ]
    Private Sub TextBoxTermsOfUse_MouseLeave(sender As Object, e As System.EventArgs) Handles TextBoxTermsOfUse.MouseLeave
        ' All [ PictureBox ] disposition redraw action
        Me.Refresh()
        'バグ的に不完全な描画しかされない状態があるため inform など一部のみの部分再描画は行えない

        ' 参照専用テキストボックスの場合はフォーカスを持たない
        ' フォーカスを受けられるのは下段のコンポーネントに限る

        If CheckBoxAgreement.Checked = True Then
            ' Focus goes to the button that needs action next. Once terms are agreed that is Next;
            ' otherwise it is the agreement box. Phase1 follows the same rule.
            ButtonOK1.Select()
        Else
            CheckBoxAgreement.Select()
        End If
    End Sub

    '２［戻る］←やり直し（Phase0 呼び出し）ボタンが押されたとき
    ' Used on [ Phase1 ] only -> Called from [ Phase0 ]
    Private Sub ButtonBack1_Click(sender As Object, e As System.EventArgs) Handles ButtonBack1.Click
        ' Returns from the terms page to the welcome page, which shows the version in the header.
        Phase0()
        Me.Refresh()
        ButtonOK0.Select()
    End Sub

    '２［次へ］< 情報 ＞ または ［戻る］< フォルダ指定 ＞「Phase1 の表示」に行くボタンが押されたとき
    Private Sub ButtonOK0_Click(sender As Object, e As System.EventArgs) Handles ButtonOK0.Click, ButtonBack2.Click
        ' One handler serves two buttons, because Next on page 0 and Back on the folder page both
        ' lead to the terms page.
        Phase1()
    End Sub

    '２［次へ］< 利用規約 ＞ または ［戻る］< オプション選択 ＞「フォルダ指定 Phase2」に行くボタンが押されたとき
    Private Sub ButtonOK1_Click(sender As Object, e As System.EventArgs) Handles ButtonOK1.Click, ButtonBack3.Click
        ' Both Next on the terms page and Back on the options page lead to the folder page.
        Phase2()
        Me.Refresh()
        ButtonOK2.Select()
    End Sub

    '４［次へ］< フォルダ指定 >「オプション選択 Phase3」に行くボタンが押されたとき
    Private Sub ButtonOK2_Click(sender As Object, e As EventArgs) Handles ButtonOK2.Click
        ' The text box can be typed into directly, so only an existing folder is accepted here. A
        ' missing folder keeps the user on page 2.
        If Directory.Exists(TextBoxProgramFiles.Text) Then
            ' 前回から別の場所を選んだ場合
            If _InstPath <> "" Then
                Dim commapath As String = _InstPath
                commapath = commapath.Substring(0, commapath.IndexOf("\" & Application.CompanyName))
                ' The warning appears only when the chosen parent differs and the earlier exe
                ' still exists. If the user goes on, MainProc deletes the earlier app folder and
                ' its delete script.
                If TextBoxProgramFiles.Text <> commapath Then
                    If File.Exists(_InstPath) Then
                        MessageBox.Show("インストール先は前回と同じ場所が推奨されます。" & vbCrLf &
                                        "前回のインストール先は削除されます。",
                                        "前回とは異なる場所が指定されました",
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Information)
                    End If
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

    '４［戻る］< インストール >「オプション選択 Phase3」に戻るボタンが押されたとき
    ' Used on [ Phase4 ] only -> Called from [ Phase3 ]
    Private Sub ButtonBack4_Click(sender As Object, e As System.EventArgs) Handles ButtonBack4.Click
        ' Returns from the install page to the options page without changing any choice.
        Phase3()
        Me.Refresh()
        ButtonOK3.Select()
    End Sub

    '４［次へ］< オプション選択 >「インストール Phase4」に行くボタンが押されたとき
    Private Sub ButtonOK3_Click(sender As Object, e As EventArgs) Handles ButtonOK3.Click

        ' Only the first three options give the user a way to start the app on demand. Quick
        ' launch and startup do not count. On Windows 8 and later this never blocks, because
        ' Form1_Load locks the all-programs option on.
        If CheckBoxMainShortCutStartMenuAllPrograms.Checked = False And
            CheckBoxMainShortCutStartMenuMyFolder.Checked = False And
            CheckBoxMainShortCutDeskTop.Checked = False Then
            ' スタートメニューか、デスクトップからの起動手段が確保されていない状態
            MessageBox.Show("この構成では当アプリ本体の能動的な起動が困難な場合があります。" &
                            vbCrLf & vbCrLf &
                            "縦５つの選択肢のうち先頭側３つの中から１つ以上を選んでください。",
                            "能動的な起動方法の確保",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
        Else
            Phase4()
            Me.Refresh()
            Button_OK.Select()
        End If
    End Sub

    ' 画面上で [キャンセル] ボタン が押されたとき
    Private Sub Cancel_Button_Click(sender As Object, e As System.EventArgs) Handles ButtonCancel0.Click, ButtonCancel1.Click, ButtonCancel2.Click, ButtonCancel3.Click, ButtonCancel4.Click
        ' 選択候補を生成する
        Dim result As DialogResult =
            MessageBox.Show("キャンセルボタンが押されました。" & vbCrLf &
            "インストールを中止してよろしいですか？",
            "キャンセルの確認",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        ' 確認処理
        '---- Yes を選んだ場合、Form1 を終了
        If result = DialogResult.No Then Return
        ' The confirm box defaults to No, so pressing Enter keeps the installer open. Yes closes
        ' the form, and Form1_FormClosing shows the cancellation message.
        Me.Close()
    End Sub
    ' *****************************************************************************




    ' *****************************************************************************
    ' Phase0 へ移行する時の処理
    ' Used on [ Phase1 ] via [ Button["戻る"] ]
    ' Caller - [ Form1_Load ]
    ' Caller - [ ButtonBack1_Click ]
    Private Sub Phase0()

        ' Form1のヘッダに現在地点表示を追加
        ' ヘッダ末尾にVer情報追加用の文字列を準備
        Dim InformAddHeadText As String


        ' 自ファイルのVerを取り出しておく
        Dim myFVI As FileVersionInfo = _
        FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location)
        ' 2つの Integerを Stringにして連結
        InformAddHeadText = "（ バージョン " &
                myFVI.ProductMajorPart.ToString & "." &
                myFVI.ProductMinorPart.ToString("00") & " ）"

        ' The minor part is padded to two digits, so product version 1.5 is shown as "1.05".
        ' MainProc stores this same format as the latest version.
        Label1.Text = HeaderText & vbCrLf &
            InformAddHeadText

        ' ここから Panel 制御
        'Phase0 をオープン
        TableLayoutPanel_0.Visible = True

        ' 他の Phase を隠す
        TableLayoutPanel_1.Visible = False
        ' In every phase exactly one panel is visible and docked Fill, and the others are hidden
        ' with Dock None. This keeps the hidden panels out of the form layout.
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = False
        ' 掻き消す
        ' Reset Phase docking flag
        TableLayoutPanel_0.Dock = DockStyle.Fill
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.None

        ' All [ PictureBox ] disposition redraw action
        Me.Refresh()

        ' 初期設定
        ButtonOK0.Select()
    End Sub

    ' Phase1 へ移行する時の処理
    ' Used on [ Phase0 ] via [ Button["次へ"] ]
    ' Caller - [ ButtonOK0_Click ]
    '     by [ ButtonOK0.Click / ButtonBack2.Click ] by Event
    Private Sub Phase1()
        ' Form1 のヘッダに現在地点表示を追加
        Const UserLocation As String = "【 利用規約 】＞ 　フォルダ指定　 ＞ 　オプション 　＞　 インストール 　"
        ' The current step is the one inside 【】. The other three steps keep full-width spaces, so
        ' the header keeps the same width on every page.
        Label1.Text = HeaderText & vbCrLf & vbCrLf &
            "現在地点：　" & UserLocation

        ' ここから Panel 制御
        ' Phase1をオープン
        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = True

        ' 他の Phase を隠す
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = False

        ' 掻き消す
        ' Reset Phase docking flag
        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.Fill
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.None

        ' All [ PictureBox ] disposition redraw action
        Me.Refresh()

        ' 初期設定
        If CheckBoxAgreement.Checked = True Then
            ' Focus follows the agreement state, as in TextBoxTermsOfUse_MouseLeave.
            ButtonOK1.Select()
        Else
            CheckBoxAgreement.Select()
        End If
    End Sub

    ' Phase2 へ移行する時の処理
    ' Used on [ Phase1 ] via [ Button["次へ"] ]
    ' Caller - [ ButtonOK1_Click ]
    '     by [ ButtonOK1.Click / ButtonBack3.Click ] by Event
    Private Sub Phase2()
        ' Form1のヘッダに現在地点表示を追加
        Const UserLocation As String = "　 利用規約　 ＞【 フォルダ指定 】＞　 オプション　 ＞ 　インストール 　"
        ' Folder page: the user confirms or changes the parent folder in TextBoxProgramFiles.
        ' MainProc adds the company and app folders under it.
        Label1.Text = HeaderText & vbCrLf & vbCrLf &
            "現在地点：　" & UserLocation

        ' ここから Panel 制御
        ' Phase2 をオープン
        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = False
        TableLayoutPanel_2.Visible = True

        ' 他の Phase を隠す
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = False

        ' 掻き消す
        ' Reset Phase docking flag
        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.Fill
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.None
        ' All [ PictureBox ] disposition redraw action
        Me.Refresh()

        ' 初期設定
        ButtonOK2.Select()
    End Sub

    ' Phase3 へ移行する時の処理
    ' Caller - [ ButtonOK2_Click ] / [ ButtonBack4_Click ]
    '     by [ ButtonOK2.Click / ButtonBack4.Click ] by Event
    Private Sub Phase3()

        ' Form1のヘッダに現在地点表示を追加
        Const UserLocation As String = "　 利用規約　 ＞ 　フォルダ指定　 ＞【 オプション 】＞ 　インストール 　"
        ' Options page: the shortcut check boxes chosen here are read by ButtonOK3_Click and then
        ' by MainProc.
        Label1.Text = HeaderText & vbCrLf & vbCrLf &
            "現在地点：　" & UserLocation

        ' ここから Panel 制御
        ' Phase3 をオープン
        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = False
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = True

        ' 他の Phase を隠す
        TableLayoutPanel_4.Visible = False

        ' 掻き消す
        ' Reset Phase docking flag
        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.Fill
        TableLayoutPanel_4.Dock = DockStyle.None
        ' All [ PictureBox ] disposition redraw action
        Me.Refresh()

        ' 初期設定
        ButtonOK3.Select()
    End Sub

    ' Phase4 へ移行する時の処理
    ' Caller - [ ButtonOK3_Click ]
    '     by [ ButtonOK3.Click ] by Event
    Private Sub Phase4()
        ' Form1のヘッダに現在地点表示を追加
        Const UserLocation As String = "　 利用規約　 ＞ 　フォルダ指定　 ＞ 　オプション　 ＞【 インストール 】"
        ' Install page: Button_OK starts the actual installation.
        Label1.Text = HeaderText & vbCrLf & vbCrLf &
            "現在地点：　" & UserLocation

        ' ここから Panel 制御
        ' Phase4 をオープン
        TableLayoutPanel_0.Visible = False
        TableLayoutPanel_1.Visible = False
        TableLayoutPanel_2.Visible = False
        TableLayoutPanel_3.Visible = False
        TableLayoutPanel_4.Visible = True

        ' 掻き消す
        ' Reset Phase docking flag
        TableLayoutPanel_0.Dock = DockStyle.None
        TableLayoutPanel_1.Dock = DockStyle.None
        TableLayoutPanel_2.Dock = DockStyle.None
        TableLayoutPanel_3.Dock = DockStyle.None
        TableLayoutPanel_4.Dock = DockStyle.Fill
        ' All [ PictureBox ] disposition redraw action
        Me.Refresh()

        ' 初期設定
        Button_OK.Select()
    End Sub

    ' *****************************************************************************
    ' 変更（FolderBrowserの表示）
    ' Used on [ TextBoxProgramFiles ]（直接 BOXに文字を打ち込まれる場合があるので要チェック）
    '           Phase2 only
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim result As DialogResult

        With FolderBrowserDialog1
            ' The dialog opens at the current text box value, so a folder typed in by hand is used
            ' as the starting point.
            .SelectedPath = TextBoxProgramFiles.Text
            .Description = "必要な場合はインストール先を変更できます。" & vbCrLf &
                           "（通常は変更の必要はありません）"
            ' On Cancel the text box keeps its old value. The folder is still checked for
            ' existence in ButtonOK2_Click.
            .ShowNewFolderButton = True
        End With

        ' ダイアログを表示する
        result = FolderBrowserDialog1.ShowDialog()

        '↑で Dialogが終了した時に制御が戻る
        ' OK が押された時の処理
        If DialogResult.OK = result Then
            ' 選択されたフォルダを表示
            TextBoxProgramFiles.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    ' Phase1 のCheckBoxの状態を監視
    ' Caller - [ CheckBoxAgreement.CheckedChanged ] via an Event
    Private Sub CheckBoxAgreement_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxAgreement.CheckedChanged
        ' This is the only place that enables ButtonOK1, so the folder page cannot be reached
        ' before agreement.
        If CheckBoxAgreement.Checked = True Then
            ButtonOK1.Enabled = True
            ButtonOK1.Select()
        Else
            ButtonOK1.Enabled = False
        End If
    End Sub

    Private Sub ButtonReadMe_Click(sender As Object, e As EventArgs) Handles ButtonReadMe.Click
        ' Both buttons show the same default Form2 instance. They differ only in which of its
        ' radio buttons they check after showing it.
        Form2.Show()
        Form2.RadioButton1.Checked = True
    End Sub

    Private Sub ButtonOpen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOpen.Click
        Form2.Show()
        Form2.RadioButton2.Checked = True
    End Sub

    Private Sub CheckBoxAllOptions_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAllOptions.CheckedChanged
        ' Only the desktop, quick launch and startup options follow this box. The two Start Menu
        ' options keep their state, which may be locked on Windows 8 and later. Unchecking clears
        ' all three, even ones the user ticked one by one.
        If CheckBoxAllOptions.Checked = True Then

            CheckBoxMainShortCutDeskTop.Checked = True
            CheckBoxMainShortCutQuickLaunch.Checked = True
            CheckBoxMainShortCutStartUp.Checked = True
        Else
            CheckBoxMainShortCutDeskTop.Checked = False
            CheckBoxMainShortCutQuickLaunch.Checked = False
            CheckBoxMainShortCutStartUp.Checked = False
        End If
    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        ' These buttons are disabled before anything else, so the install cannot be started twice
        ' or left while it runs. They are not enabled again, because the form closes on both paths
        ' below.
        Button_OK.Enabled = False
        ButtonBack4.Enabled = False
        ButtonCancel4.Enabled = False


        ' アプリケーションの起動状態を確認する
        If AppRunChkSafe(True) = False Then
            MessageBox.Show("インストールはキャンセルされました。",
                            "インストールの中断",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        ' メインプログラムの呼び出し
        MainProc()

        '<<== 終了のメッセージボックス
        Dim result As DialogResult = MessageBox.Show("この度は当アプリをインストールしていただき" & vbCrLf &
                                                    "ありがとうございました。" & vbCrLf &
                                                    vbCrLf &
                                                    "当アプリはすぐにも使い始めることができます。" & vbCrLf &
                                                    "続けて当アプリ本体を起動しますか？",
                                                    "インストールの終了",
                                                    MessageBoxButtons.YesNo,
                                                    MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If result = DialogResult.Yes Then
            ' InstalledMainPath was set by MainProc, so this launches the exe that was just
            ' written.
            Dim p As System.Diagnostics.Process =
                System.Diagnostics.Process.Start(InstalledMainPath)
        Else
            MessageBox.Show("この度は当アプリをインストールしていただき" & vbCrLf &
                            "ありがとうございました。" & vbCrLf &
                            vbCrLf &
                            "当アプリは別途スタートメニュー等からご利用いただけます。" & vbCrLf &
                            "もしお役に立ちましたら、別アプリの導入もご検討ください。",
                            "インストールの終了",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
        End If
        ' Installed is already True here, so Form1_FormClosing shows no cancellation message.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Scans the running processes for the app or one of its tools. It repeats the scan each time
    ''' the user presses OK and returns True as soon as nothing matches. Cancel ends the loop and
    ''' returns False. The final parameter only changes the message box title, telling the startup
    ''' check apart from the one run just before installing.
    ''' </summary>
    Private Function AppRunChkSafe(final As Boolean) As Boolean
        ' The result stays False unless a full scan finds nothing. That way the Cancel path, which
        ' clears MBstring to leave the loop, returns False.
        AppRunChkSafe = False
        Dim MBstring As String = ""
        Dim MyToolSet() As String = {
                    "TOOLs", "Recycler", "Uninstall"
                }
        Dim MsgTitle As String = ""


        If final = False Then
            MsgTitle = "インストーラ起動時チェック"
        Else
            MsgTitle = "インストール直前チェック"
        End If


        Dim TitleCut3_String As String = MyAppName
        ' Only the first space is removed. For example, "My App" gives "MyApp", and "JalraNix",
        ' having no space, stays the same.
        If TitleCut3_String.Contains(" ") = True Then _
TitleCut3_String = TitleCut3_String.Remove(TitleCut3_String.IndexOf(" "), 1)
        ' スペースを除去 " " の位置 Value と、その長さ(1)


        Do
            ' Cleared at the start of each pass, so a process closed after OK is no longer
            ' reported.
            MBstring = ""
            Dim myProcs() As System.Diagnostics.Process =
                System.Diagnostics.Process.GetProcesses()
            For Each myProc As System.Diagnostics.Process In myProcs
                Try
                If myProc.ProcessName.Contains(MyAppName) Or
                    myProc.ProcessName.Contains(TitleCut3_String) Then
                    ' Among process names that contain the app name, those that also contain
                    ' "Install" are skipped, and only an exact name match is reported. A name such
                    ' as "JalraNix2" is neither reported nor checked against the tools, because it
                    ' takes this branch and not the Else branch.
                    If myProc.ProcessName.Contains("Install") = False Then
                        If myProc.ProcessName = MyAppName Then
                            MBstring = "当アプリ本体(" & MyAppName & ")"
                        End If
                    End If
                Else
                    ' Tools are matched on two things: the process name must contain "TOOLs",
                    ' "Recycler" or "Uninstall", and the main window title must contain the app
                    ' name. An unrelated uninstaller whose title lacks the app name is therefore
                    ' ignored.
                    For mytool As Integer = 0 To (MyToolSet.Count - 1)
                        If myProc.ProcessName.Contains(MyToolSet(mytool)) = True AndAlso
                            (myProc.MainWindowTitle.Contains(MyAppName) Or
                                myProc.MainWindowTitle.Contains(TitleCut3_String)) Then
                            MBstring = "当アプリ(" & MyAppName & ")の" & vbCrLf &
                                "関連ツール(" & MyToolSet(mytool) & ")"
                            Exit For
                        End If
                    Next mytool
                End If
                Catch ex As InvalidOperationException
                    ' The process ended after the list was taken (Mono reads its name only now).
                End Try

                ' The scan stops at the first match, so the message names one program at a time.
                ' Any further one is reported after the next OK.
                If MBstring <> "" Then Exit For ' 検出後の即終了処理
            Next myProc

            If MBstring = "" Then      ' 検査を無事通過した場合
                AppRunChkSafe = True
            Else

                Dim result As DialogResult = MessageBox.Show(MBstring & "が動作中のため" & vbCrLf &
                "インストール作業の開始を留保しています。" & vbCrLf &
                vbCrLf &
                "当該アプリを終了させ[OK]を押してください。",
                MsgTitle,
                MessageBoxButtons.OKCancel,
                MessageBoxIcon.Exclamation)

                ' Cancel empties MBstring only so that the Loop While condition ends. The function
                ' then returns the False set at its start.
                If result = Windows.Forms.DialogResult.Cancel Then
                    MBstring = ""
                End If
            End If
        Loop While MBstring <> ""

    End Function

    ' *****************************************************************************

    ' *****************************************************************************
    Private Sub MainProc()
        ' メインプログラムの呼び出し

        Dim myFVI As FileVersionInfo = _
            FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location)
        ' Runs the whole install in a fixed order: remove the earlier location if it moved, write
        ' the program files, write the roaming data files, clear the config on a clean reinstall,
        ' create shortcuts, write the log and delete script, save the registry values, and set
        ' Installed. The version here uses the same "major.00" format as Phase0; for example, 1.5
        ' becomes "1.05".
        _LatestVer = myFVI.ProductMajorPart.ToString &
                    "." & myFVI.ProductMinorPart.ToString("00")

        ' BOXに文字を書き込んでおく
        Label14.Text = "インストールしています。。。"
        ' Everything runs on the UI thread without pumping messages. Each label and progress
        ' change is followed by Refresh, or nothing would repaint until the install ended.
        Label14.Refresh()
        Dim BeginTimeValue As DateTime = DateTime.Now
        LabelBeginTime.Text = "インストール開始：　" & BeginTimeValue.ToString
        LabelBeginTime.Visible = True
        LabelBeginTime.Refresh()

        ' Progress Bar の目盛りをリセット
        ProgressBar1.Value = 0
        ProgressBar1.Refresh()

        LabelIndicator.Visible = True
        LabelIndicator.Text = ""
        LabelIndicator.Refresh()

        '*** ********************************************************************************************
        '*** インストール先決定～インストール～処理 ***************************************************************

        Dim commapath As String = Application.CompanyName + "\" + MyAppName

        ' フォルダの位置
        Dim TentativePath As String = TextBoxProgramFiles.Text + "\" + commapath


        '**************************************************************************
        ' 前回とインストール先が異なる場合に前回設置された物を削除・廃棄を続行する
        Dim myPathSep As String = "\"
        '**************************************************************************
        ' 再インストールの場合に従前のセッティングから設置位置を取得する
        ' Re_Install = Trueのとき
        Dim InstalledLocation As String = ""
        ' _InstPath was read in Form1_Load. On a first install it is empty, InstalledLocation
        ' stays "", and nothing old is deleted.
        If _InstPath <> "" Then
            ' Form1_Load にて先行取得
            If _InstPath.Contains(myPathSep) And _InstPath.Contains(Application.CompanyName) And
                    _InstPath.Contains(MyAppName) Then
                ' This keeps the folder of the previous exe.
                ' "C:\PF\Co\JalraNix\JalraNix.exe" becomes "C:\PF\Co\JalraNix". It stays
                ' "" unless the stored path contains the separator, the company name and the app
                ' name.
                InstalledLocation = _
                     _InstPath.Substring(0, _InstPath.LastIndexOf(myPathSep))
            End If
        End If

        ' 仮設位置と前回の設置位置を比較して異なっている場合に古い方の設置物を削除
        If TentativePath <> InstalledLocation And
            InstalledLocation <> "" Then
            ' The old folder is removed with all its contents, but only when its location is known
            ' and differs from the new one. For example, with old "C:\PF\Co\JalraNix" and new
            ' "D:\Apps\Co\JalraNix", the old folder goes. When the location is the same, the files
            ' below are simply overwritten in place.
            If Directory.Exists(InstalledLocation) Then Directory.Delete(InstalledLocation, True)

            ' This is the same name that DeleteScriptPath builds below for the previous parent.
            ' For example "C:\PF\Co\JalraNix" gives "C:\PF\Co\JalraNix_DeleteScript.vbs".
            ' The script sits beside the app folder, so the recursive delete does not remove it.
            Dim oldDeleteScriptPath As String = InstalledLocation & "_DeleteScript.vbs"
            If File.Exists(oldDeleteScriptPath) Then File.Delete(oldDeleteScriptPath)
        End If

        ' (1) ProgramFilesの方に必要なフォルダを作る
        If Directory.Exists(TentativePath) = False Then
            ' CreateDirectory also creates the missing company-name folder between the chosen
            ' parent and the app folder.
            Directory.CreateDirectory(TentativePath)
        End If

        ' The app folder is the first log entry. The executables follow as they are written.
        LogText += vbCrLf & TentativePath


        ' Fixed milestones (5, 10, 15, 20, 25, 30, then 70 and up) are set directly. The
        ' LogIncrement calls in between add 1 each. For example, 10 followed by four calls reaches
        ' 14 before 15 is set.
        ProgressBar1.Value = 5
        ProgressBar1.Refresh()
        LabelIndicator.Text = "[" & TextBoxProgramFiles.Text & "]内に専用フォルダを設置しました。"
        LabelIndicator.Refresh()


        ' (2) 必要なファイルを集める
        ' 内蔵リソースから書き込み位置へ展開する
        InstalledMainPath = TentativePath & "\" + MyAppName + ".exe"

        ' JalraNix 本体のコピー
        Dim buf1() As Byte = My.Resources.JalraNix1
        ' WriteAllBytes replaces any existing file of the same name. The app must not be running
        ' for this, which is why Button_OK_Click runs AppRunChkSafe(True) just before.
        File.WriteAllBytes(InstalledMainPath, buf1)
        LogText += vbCrLf & InstalledMainPath

        ProgressBar1.Value = 10
        ProgressBar1.Refresh()
        LabelIndicator.Text = "当アプリ本体を追加しました。"
        LabelIndicator.Refresh()


        ' MiderixFntInstler 本体のコピー
        Dim buf2() As Byte = My.Resources.MiderixFntInstler
        ' Written beside the main exe so that both can use the DotNetZip.dll copied next.
        Dim InstalledSubPath1 As String = TentativePath & "\MiderixFntInstler.exe"
        File.WriteAllBytes(InstalledSubPath1, buf2)
        LogIncrement(InstalledSubPath1)

        ' Ionic.Zip (DotNetZip.dll) のコピー
        Dim dllbuf As Byte() = My.Resources.Ionic_Zip
        ' This is placed beside the executables, where .NET's default assembly probing looks, under
        ' the file name of the assembly that JalraNix references (DotNetZip).
        Dim InstalledSubPath7 As String = TentativePath & "\DotNetZip.dll"
        File.WriteAllBytes(InstalledSubPath7, dllbuf)
        LogIncrement(InstalledSubPath7)
        LabelIndicator.Text = "付属アプリを追加しました。"
        LabelIndicator.Refresh()

        ' Recycler, Uninstall and TOOLs are the same names that AppRunChkSafe looks for among
        ' running processes. Uninstall.exe and TOOLs.exe become the registry UninstallString and
        ' ModifyPath.
        Dim buf3() As Byte = My.Resources.Recycler
        Dim InstalledSubPath4 As String = TentativePath & "\Recycler.exe"
        File.WriteAllBytes(InstalledSubPath4, buf3)
        LogIncrement(InstalledSubPath4)

        Dim buf4() As Byte = My.Resources.Uninstall
        Dim InstalledSubPath5 As String = TentativePath & "\Uninstall.exe"
        File.WriteAllBytes(InstalledSubPath5, buf4)
        LogIncrement(InstalledSubPath5)

        Dim buf5() As Byte = My.Resources.TOOLs
        Dim InstalledSubPath6 As String = TentativePath & "\TOOLs.exe"
        File.WriteAllBytes(InstalledSubPath6, buf5)
        LogIncrement(InstalledSubPath6)

        ProgressBar1.Value = 15
        ProgressBar1.Refresh()
        LabelIndicator.Text = "関連ツールを追加しました。"
        LabelIndicator.Refresh()
        '******************************************************************************
        ' 当アプリ専用データフォルダ Note that RoamingAppData Directory
        Dim RoamingAppDataPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) +
         "\" + commapath
        ' This is the folder under the roaming ApplicationData folder that holds the terms, the
        ' ReadMe and the .config file. Its creation time later dates the install log.
        If Directory.Exists(RoamingAppDataPath) = False Then
            Directory.CreateDirectory(RoamingAppDataPath)
        End If
        LogText += vbCrLf & RoamingAppDataPath


        ProgressBar1.Value = 20
        ProgressBar1.Refresh()
        LabelIndicator.Text = "当アプリ専用データフォルダを設置しました。"
        LabelIndicator.Refresh()

        ' *********************************************************************************
        ' 使うエンコーディング形式： Unicode(UTF-16) / UTF-8
        Dim enc16 As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim enc8 As System.Text.Encoding = System.Text.Encoding.UTF8

        ' 利用規約のテキストファイルを配置する
        Dim TermsOfUseText As String = My.Resources.TermsOfUse
        Dim InstalledMain_E16Path As String = RoamingAppDataPath + "\TermsOfUse.txt"

        ' File.Delete throws on a read-only file, so the attribute is cleared first. The file is
        ' made read-only again after writing, so each later reinstall goes through this same path.
        If File.Exists(InstalledMain_E16Path) Then
            Dim attr As FileAttributes = File.GetAttributes(InstalledMain_E16Path)
            If (attr And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                File.SetAttributes(InstalledMain_E16Path, attr And (Not FileAttributes.ReadOnly))
            End If
            File.Delete(InstalledMain_E16Path)
        End If

        ' Written as UTF-16 (Encoding.Unicode), which also writes a byte order mark. The ReadMe
        ' and the log use the same encoding.
        File.WriteAllText(InstalledMain_E16Path, TermsOfUseText, enc16)

        ' 読み取り専用にしておく
        Dim TermsOfUse_ReadOnlyAttrStatus As FileAttributes = File.GetAttributes(InstalledMain_E16Path)
        File.SetAttributes(InstalledMain_E16Path, TermsOfUse_ReadOnlyAttrStatus Or FileAttributes.ReadOnly)
        ' *********************************************************************************
        LogIncrement(InstalledMain_E16Path)

        ProgressBar1.Value = 25
        ProgressBar1.Refresh()
        LabelIndicator.Text = "利用規約を追加しました。"
        LabelIndicator.Refresh()

        ' *********************************************************************************
        ' ReadMe のテキストファイルを配置する
        Dim wrtBuffer As String = My.Resources.ReadMe
        Dim InstalledSub_E16Path As String = RoamingAppDataPath + "\ReadMe.txt"

        ' Same clear-attribute, delete, rewrite and set-read-only sequence as for the terms file,
        ' so a reinstall can replace a ReadMe left read-only.
        If File.Exists(InstalledSub_E16Path) Then
            Dim attr As FileAttributes = File.GetAttributes(InstalledSub_E16Path)
            If (attr And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                File.SetAttributes(InstalledSub_E16Path, attr And (Not FileAttributes.ReadOnly))
            End If
            File.Delete(InstalledSub_E16Path)
        End If

        File.WriteAllText(InstalledSub_E16Path, wrtBuffer, enc16)

        ' 読み取り専用にしておく
        Dim ReadOnlyMeAttrStatus As FileAttributes = File.GetAttributes(InstalledSub_E16Path)
        File.SetAttributes(InstalledSub_E16Path, ReadOnlyMeAttrStatus Or FileAttributes.ReadOnly)
        ' *********************************************************************************
        LogIncrement(InstalledSub_E16Path)

        ProgressBar1.Value = 30
        ProgressBar1.Refresh()
        LabelIndicator.Text = "[ReadMe]を追加しました。"
        LabelIndicator.Refresh()
        '******************************************************************************

        '-----------------------------------------------------------------------------------
        '*** クリーンインストールの場合にユーザーが設定した Config を全消去する
        '-----------------------------------------------------------------------------------
        If Re_Install = True And _Condition <> "Uninstalled" AndAlso RadioButton_ReInstallClean.Checked = True Then
            ' This path is the same folder as RoamingAppDataPath, built with Path.Combine. The
            ' config file is deleted only on a reinstall over a state that was not uninstalled and
            ' where the user kept the clean option. A version-up keeps it.
            Dim preConfigDir As String = Path.Combine(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName), MyAppName)
            Dim preConfigPath As String = preConfigDir & "\" & MyAppName & ".config"
            If File.Exists(preConfigPath) Then
                My.Computer.FileSystem.DeleteFile(preConfigPath)
            End If
        End If

        '-----------------------------------------------------------------------------------


        ProgressBar1.Value = 70
        ' The progress bar jumps from 30 to 70 here. The shortcut steps then add small increments
        ' before it is set to 90.
        ProgressBar1.Refresh()

        '-----------------------------------------------------------------------------------
        '*** [スタートメニュー内]に Shortcutを設置

        ' 生成場所
        Dim strPathSCstartmenuTools As String = ""
        ' Each of these receives, through ByRef, the path MakeShortCut computes. The path is
        ' filled even when that option was unchecked and no shortcut was made. The quick launch
        ' path stays "" only when that folder does not exist.
        Dim strPathSCstartmenuMyFolder As String = ""
        Dim strPathSCstartmenuAllPrograms As String = ""
        Dim strPathSCdesktop As String = ""
        Dim strPathSCquicklaunch As String = ""
        Dim strPathSCstartup As String = ""
        Dim strPathUninstallMain As String = ""
        Dim strPathToolsMain As String = ""

        ' スタートメニュー > すべてのプログラム
        Dim PPpath As String = Environment.GetFolderPath(Environment.SpecialFolder.Programs)

        ' ユーザーステータスを表示
        LabelIndicator.Text = "スタートメニューの「すべてのプログラム」内に [ brabetro's software ] フォルダを設置しています。"
        ' The company-name folder under Start Menu Programs is created on every install, even when
        ' no shortcut is placed in it, because the TOOLs shortcut always goes there or into its
        ' subfolder.
        LabelIndicator.Refresh()

        ProgressBar1.Value += 1
        ProgressBar1.Refresh()
        ' Progress Bar の目盛り 1回刻み前進 ... ToolとPath設定
        Dim strPathSCstartmenuFolder_CommaPath As String =
            PPpath &
            "\" & Application.CompanyName
        ' The "[TOOLs]" subfolder is used only before Windows 8. Later systems put the TOOLs
        ' shortcut directly in the company folder.
        Dim strPathSCstartmenuFolder_Tool As String =
            PPpath &
            "\" & Application.CompanyName & "\[TOOLs]"
        ProgressBar1.Value += 1
        ProgressBar1.Refresh()
        ' Progress Bar の目盛り 1回刻み前進 ... ディレクトリの制作

        If Directory.Exists(strPathSCstartmenuFolder_CommaPath) = False Then
            Directory.CreateDirectory(strPathSCstartmenuFolder_CommaPath)
        End If

        ' Only the [TOOLs] subfolder is logged. The company folder created above is not added to
        ' the log.
        If Win8L = False Then
            ' Win8 以降の場合は Tool作成していないので処理しない
            If Directory.Exists(strPathSCstartmenuFolder_Tool) = False Then
                Directory.CreateDirectory(strPathSCstartmenuFolder_Tool)
            End If
            LogText += vbCrLf & strPathSCstartmenuFolder_Tool
        End If


        ProgressBar1.Value += 1
        ProgressBar1.Refresh()
        ' Progress Bar の目盛り 1回刻み前進 ... ディレクトリの制作
        '*************************************************************************************************************
        ' ショートカットの作成手続き  Calling Sub [ MakeShortCut ]
        '     MakeShortCut(作成先フォルダ, 対象ファイル, 名称追加, Check, 作成パス, Desktop)

        '**************************************************************
        ' スタートメニュー > Programに作成するショートカットの作成
        If CheckBoxMainShortCutStartMenuAllPrograms.Checked = True Or
            CheckBoxMainShortCutStartMenuMyFolder.Checked = True Or
            CheckBoxMainShortCutDeskTop.Checked = True Or
            CheckBoxMainShortCutQuickLaunch.Checked = True Or
            CheckBoxMainShortCutStartUp.Checked = True Then
            ' The 75 mark is reached only when at least one shortcut option is ticked. Otherwise
            ' the bar keeps its small increments from 70.
            ProgressBar1.Value = 75
            ProgressBar1.Refresh()
            LabelIndicator.Text = "インストール・オプションで指定したショートカットを追加しています。。。"
            LabelIndicator.Refresh()
        End If
        ' NamePlus True with the main exe gives "JalraNix.lnk" inside the company folder. The
        ' shortcut file is made only if the "my folder" option is ticked, but the path is returned
        ' either way.
        MakeShortCut(strPathSCstartmenuFolder_CommaPath, InstalledMainPath, True, CheckBoxMainShortCutStartMenuMyFolder.Checked, strPathSCstartmenuMyFolder, False)

        If CheckBoxMainShortCutStartMenuMyFolder.Checked = True Then
            ProgressBar1.Value = 80
            ProgressBar1.Refresh()
            LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に" & vbCrLf &
                "当アプリ本体へのショートカットを追加しました。"
            LabelIndicator.Refresh()
        End If

        If Win8L = False Then
            ' The TOOLs shortcut is always created. Before Windows 8 it is "[TOOLs]
            ' JalraNix.lnk" in the subfolder. Later it is "JalraNix [TOOLs].lnk" in the
            ' company folder.
            MakeShortCut(strPathSCstartmenuFolder_Tool, InstalledSubPath6 _
                        , True, True, strPathSCstartmenuTools, False)
        Else
            ' On Windows 8 and later the TOOLs shortcut is placed beside the app's own shortcut.
            ' MakeShortCut then names it "JalraNix [TOOLs].lnk", so the two stay apart.
            MakeShortCut(strPathSCstartmenuFolder_CommaPath, InstalledSubPath6 _
                        , True, True, strPathSCstartmenuTools, False)
        End If
        ' These feed the registry values UninstallString and ModifyPath written near the end of
        ' this method.
        strPathUninstallMain = InstalledSubPath5
        strPathToolsMain = InstalledSubPath6
        ProgressBar1.Value = 85
        ProgressBar1.Refresh()
        LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に" & vbCrLf &
            "[TOOLs] へのショートカットを追加しました。"
        LabelIndicator.Refresh()


        ' スタートメニュー > すべてのプログラム直下
        MakeShortCut(PPpath, InstalledMainPath,
                     False, CheckBoxMainShortCutStartMenuAllPrograms.Checked, strPathSCstartmenuAllPrograms,
                     False)

        ' NamePlus False names this shortcut after the exe file name, so the main exe gives
        ' "JalraNix.lnk" directly under Programs.
        If CheckBoxMainShortCutStartMenuAllPrograms.Checked = True Then
            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
            LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の直下に、当アプリ本体のショートカットを追加しました。"
            LabelIndicator.Refresh()
        End If


        ' Desktop上
        Dim DeskTop_Path As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        ' DT True always names the desktop shortcut MyAppName plus ".lnk" and gives it the app
        ' description.
        MakeShortCut(DeskTop_Path, InstalledMainPath,
                     False, CheckBoxMainShortCutDeskTop.Checked, strPathSCdesktop, True)

        '*** JalraNix「デスクトップ」
        If CheckBoxMainShortCutDeskTop.Checked = True Then
            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
            LabelIndicator.Text = "当アプリ本体へのショートカットを、デスクトップに追加しました。"
            LabelIndicator.Refresh()
        End If

        ' クイック起動（Window内にディレクトリが存在する場合のみ動作処理する）
        Dim Quick_Launch_Path As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) +
                        "\Microsoft\Internet Explorer\Quick Launch"
        ' The quick launch folder is used only if it already exists. It is never created, and
        ' without it the delete script receives an empty EX_SHORTCUT5.
        If Directory.Exists(Quick_Launch_Path) Then
            MakeShortCut(Quick_Launch_Path, InstalledMainPath _
                         , False, CheckBoxMainShortCutQuickLaunch.Checked, strPathSCquicklaunch, False)
            '*** JalraNix「クイック起動」
            If CheckBoxMainShortCutQuickLaunch.Checked = True Then
                ProgressBar1.Value += 1
                ProgressBar1.Refresh()
                LabelIndicator.Text = "当アプリ本体へのショートカットを、クイック起動に追加しました。"
                LabelIndicator.Refresh()
            End If
        End If


        Dim Start_Up_Path As String = Environment.GetFolderPath(Environment.SpecialFolder.Startup)
        ' A shortcut in the Startup folder starts the app at each sign-in of this user.
        MakeShortCut(Start_Up_Path, InstalledMainPath,
                     False, CheckBoxMainShortCutStartUp.Checked, strPathSCstartup, False)

        '*** JalraNix「スタートアップ」
        If CheckBoxMainShortCutStartUp.Checked = True Then
            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
            LabelIndicator.Text = "当アプリ本体へのショートカットを、スタートアップに追加しました。"
            LabelIndicator.Refresh()
        End If


        ' Every shortcut step adds 1 at most, so the bar stays below 90 and can be set to 90 here.
        ProgressBar1.Value = 90
        ProgressBar1.Refresh()
        LabelIndicator.Text = "設置作業を終了中です。。。"
        LabelIndicator.Refresh()
        '******************************************************************************
        ' 追記の途中でその日付を変更してはいけないので
        Dim InstalledLogDate As Date = Directory.GetCreationTime(RoamingAppDataPath)

        ' The creation time of the roaming data folder is used, not the current time. On a
        ' reinstall where that folder was kept, the log therefore still starts with the first
        ' install time, followed by this run's paths.
        LogText = InstalledLogDate.ToString & LogText

        ' インストールログのテキストファイルを配置する
        Dim InstalledLogPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) +
            "\" + Application.CompanyName + "\" + MyAppName + "_InstalledLog.txt"

        ' The log lives in the company folder under ApplicationData, next to the app's data
        ' folder. It follows the same read-only replacement pattern as the text files above.
        If File.Exists(InstalledLogPath) Then
            Dim attr As FileAttributes = File.GetAttributes(InstalledLogPath)
            If (attr And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                File.SetAttributes(InstalledLogPath, attr And (Not FileAttributes.ReadOnly))
            End If
            File.Delete(InstalledLogPath)
        End If

        ' False means the StreamWriter overwrites the file. The file was just deleted anyway, so
        ' it is always a new file in UTF-16.
        Dim sw1 As StreamWriter = New StreamWriter(InstalledLogPath, False, System.Text.Encoding.Unicode)
        sw1.Write(LogText)
        sw1.Close()

        ' 読み取り専用にしておく
        Dim InstalledLogAttrStatus As FileAttributes = File.GetAttributes(InstalledLogPath)
        File.SetAttributes(InstalledLogPath, InstalledLogAttrStatus Or FileAttributes.ReadOnly)

        ' The script sits in the company folder under the chosen parent, beside the app folder,
        ' not inside it. Its name follows the same pattern that oldDeleteScriptPath rebuilds on a
        ' later move.
        Dim DeleteScriptPath As String = TextBoxProgramFiles.Text & "\" & Application.CompanyName & "\" & MyAppName & "_DeleteScript.vbs"

        ' 削除用スクリプトの雛形に、アプリ名と設置したフォルダ・ショートカットを差し込む
        Dim HtmlPart As String = My.Resources.ScriptBase
        ' The template uses "**********" for the app name and EX_ placeholders for the created
        ' paths. On Windows 8 and later, EX_FOLDERNAME is left as it stands, because no [TOOLs]
        ' folder exists there.
        HtmlPart = HtmlPart.Replace("**********", MyAppName)
        If Win8L = False Then HtmlPart = HtmlPart.Replace("EX_FOLDERNAME", strPathSCstartmenuFolder_Tool)
        ' Each shortcut placeholder gets the path MakeShortCut computed, whether or not that
        ' shortcut was created. The quick launch one may be empty.
        HtmlPart = HtmlPart.Replace("EX_SHORTCUT1", strPathSCstartmenuTools)
        HtmlPart = HtmlPart.Replace("EX_SHORTCUT2", strPathSCstartmenuMyFolder)
        HtmlPart = HtmlPart.Replace("EX_SHORTCUT3", strPathSCstartmenuAllPrograms)
        HtmlPart = HtmlPart.Replace("EX_SHORTCUT4", strPathSCdesktop)
        HtmlPart = HtmlPart.Replace("EX_SHORTCUT5", strPathSCquicklaunch)
        HtmlPart = HtmlPart.Replace("EX_SHORTCUT6", strPathSCstartup)

        ' Writes the file
        Dim sw2 As StreamWriter = New StreamWriter(DeleteScriptPath, False, System.Text.Encoding.Unicode)
        sw2.Write(HtmlPart)
        sw2.Close()

        ' ****************************************************************************************************
        ' "CurrentVersion" レジストリ・ルートフォルダ / "Uninstall" レジストリ・サブフォルダ を用いる
        ' レジストリsubfolderの内部に、[ 表示名 / アンインストール先パス /  インストール階層パス / バージョン] 文字列等を保存
        ' ====================================================================================================

        ' ユーザーステータスを表示
        Dim DateValue2 As DateTime = DateTime.Now
        Dim FreeMsg As String = "ご利用ありがとうございます。" & vbCrLf &
            "当アプリの機能をフルにお楽しみください。"


        Dim Status As String = "Free"
        ' Form1_Load reads this exe path back as _InstPath on the next run. The "Free" condition
        ' makes the next run a reinstall that offers version-up or clean install.
        Settings.SaveToRegistrySTR("00_Installed AppPath", TentativePath & "\" & MyAppName & ".exe")
        Settings.SaveToRegistrySTR("03_Latest Version", _LatestVer)
        Settings.SaveToRegistrySTR("04_Latest Update", DateValue2.ToString)
        Settings.SaveToRegistrySTR("99_Condition", Status)
        ProgressBar1.Value = 95
        ProgressBar1.Refresh()
        LabelIndicator.Text = "アンインストール用の情報をレジストリに保存しています。"
        LabelIndicator.Refresh()

        '******************************************************************************
        ' アンインストーラ登録環境 レジストリ Uninstaller 呼び出し記録
        Dim InstallSourcePath As String = Reflection.Assembly.GetExecutingAssembly.Location
        ' For example "JalraNix   (version 1.05)".
        Dim DisplayName As String = MyAppName & "   (version " & _LatestVer & ")"

        ' The major and minor version are also stored as DWORD numbers under the Windows uninstall
        ' entry, together with the folder the files went to.
        Settings.SaveToRegistryUNinstallerDWORD("VersionMajor", myFVI.ProductMajorPart)
        Settings.SaveToRegistryUNinstallerDWORD("VersionMinor", myFVI.ProductMinorPart)
        Settings.SaveToRegistryUNINSTALLER("InstallLocation", TentativePath)


        Const ValueDisplayIcon As String = "DisplayIcon"
        Const ValueDisplayName As String = "DisplayName"
        Const Path_InstallSource As String = "InstallSource"

        ' The ",0" suffix selects the first icon resource of the exe for the Programs and Features
        ' list. MakeShortCut uses the same suffix for shortcut icons.
        Settings.SaveToRegistryUNINSTALLER(ValueDisplayIcon, InstalledMainPath + ",0")
        Settings.SaveToRegistryUNINSTALLER("Publisher", Application.CompanyName)
        ' ModifyPath points to TOOLs.exe, and UninstallString below points to Uninstall.exe. Both
        ' are exes written earlier in this method.
        Settings.SaveToRegistryUNINSTALLER("ModifyPath", strPathToolsMain)
        Settings.SaveToRegistryUNINSTALLER(Path_InstallSource, InstallSourcePath)
        Settings.SaveToRegistryUNINSTALLER("Readme", InstalledSub_E16Path)
        Const Value_InstallDate As String = "InstallDate"
        ' 日付は "/" を除いた8文字
        Settings.SaveToRegistryUNINSTALLER(Value_InstallDate, DateValue2.ToShortDateString.Replace("/", ""))
        Settings.SaveToRegistryUNINSTALLER(ValueDisplayName, DisplayName)

        Const Value_DisplayVersion As String = "DisplayVersion"
        ' DisplayVersion holds the full product version string, while DisplayName and "03_Latest
        ' Version" use the shorter "major.00" form.
        Settings.SaveToRegistryUNINSTALLER(Value_DisplayVersion, myFVI.ProductVersion.ToString)


        Const UnInstall_Path As String = "UninstallString"
        Settings.SaveToRegistryUNINSTALLER(UnInstall_Path, strPathUninstallMain)

        ' *Confirmed_IE用URLs*
        Settings.SaveToRegistryUNINSTALLER("URLUpdateInfo", "https://apps.example")
        Settings.SaveToRegistryUNINSTALLER("URLInfoAbout", "https://apps.example/Overview/JalraNix.html")
        Settings.SaveToRegistryUNINSTALLER("HelpLink", "https://apps.example/Overview/JalraNix.html")

        ' 99 and then 100 are set even when earlier increments left the bar lower. The bar always
        ' ends full.
        ProgressBar1.Value = 99
        ProgressBar1.Refresh()

        ' Progress Bar の目盛りを左端から右端にして終了
        ' <== 100% へもってゆく処理
        ProgressBar1.Value = 100
        ProgressBar1.Refresh()
        LabelIndicator.Text = "インスートル完了：　" & DateValue2.ToString
        LabelIndicator.Refresh()

        Label14.Text = "インストールが終了しました。"
        Label14.Refresh()
        LabelBeginTime.Text = LabelBeginTime.Text & vbCrLf &
                    "インスートル終了：　" & DateValue2.ToString
        LabelBeginTime.Refresh()

        '*** ******************************************************************************************
        ' インストール待機時刻 Sleep... 時刻をForm上へ表示
        Me.Refresh()
        ' After the final repaint the UI thread waits one second, so the finished state is visible
        ' before the success message box covers it.
        Threading.Thread.Sleep(1000)

        '*** ******************************************************************************************
        ' インストール成功告知・インストール終了メッセージの表示
        ' Message Box の表示
        If Re_Install = False Then
            ' Only the title and wording differ between a first install and a reinstall. Installed
            ' is set after this message, so an exception in any earlier step leaves it False.
            MessageBox.Show("おめでとうございます。" & vbCrLf &
"[ " & MyAppName & " ] のインストールが正常に終了しました。" & vbCrLf & FreeMsg,
                            "インストール成功",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
        Else
            MessageBox.Show("おめでとうございます。" & vbCrLf &
"[ " & MyAppName & " ] の再インストールが正常に終了しました。" & vbCrLf & FreeMsg,
                            "再インストール成功",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
        End If

        ' あらゆる事柄が成功して終わったはずのタイミングで以下を入れること
        Installed = True
    End Sub

    ''' <summary>
    ''' Adds one path to the install log and advances the progress bar by one step.
    ''' </summary>
    Private Sub LogIncrement(ByVal txt As String)
        LogText += vbCrLf & txt
        ' The guard keeps Value from going past 100, the value MainProc finishes on.
        If ProgressBar1.Value < 100 Then ProgressBar1.Value += 1
        ProgressBar1.Refresh()
    End Sub

    'ショートカット作成には WScript.Shell を遅延バインディングで用いる
    Private Sub MakeShortCut(ByVal strPath As String, ByVal objPath As String,
                            ByVal NamePlus As Boolean, ByVal chkbox As Boolean,
                            ByRef shortcutPath As String, ByVal DT As Boolean)

        '*************************************************************
        ' 対象となるインストール先のファイルパスから ".exe" を除き、
        ' ショートカットの名称を作る方法

        ' 最終の文字列 "\" を含む場所 = Value_Bar 1st 文字
        Dim Value_Bar As Integer = objPath.LastIndexOf("\")

        ' 対象の objPath（ファイル全パス）から、ファイル名部分を取り出す
        Dim Value_ABC As String = _
            objPath.Substring(Value_Bar + 1, objPath.Length _
                              - Value_Bar - 1)


        ' 拡張子を消した状態で
        Dim delets() As String = {".exe", ".txt"}

        ' Removes only the first of ".exe" or ".txt" found in the file name. Replace removes every
        ' occurrence of that one extension. For example, "TOOLs.exe" gives "TOOLs".
        For i3 As Integer = 0 To delets.Length - 1
            If Value_ABC.Contains(delets(i3)) = True Then
                Value_ABC = Value_ABC.Replace(delets(i3), "")
                Exit For
            End If
        Next

        ' デスクトップへの作成では親フォルダを含める要素がないため
        ' [DT = Desktop]ではアプリをフルネームで認識させることにした。
        ' Shortcutの作用上必要
        If DT = True Then
            ' A desktop shortcut is always named after the app, whatever target it points to.
            Value_ABC = MyAppName & ".lnk"
        Else

            ' NamePlus False keeps the target's own file name. For example, "C:\...\JalraNix.exe"
            ' gives "JalraNix.lnk".
            If NamePlus = False Then
                ' ファイル名 + ".lnk"
                Value_ABC = Value_ABC & ".lnk"
            Else

                ' With NamePlus True, only the TOOLs exe gets a bracketed name. Any other target
                ' is named after the app, which is how the main exe gets "JalraNix.lnk" in the
                ' company folder.
                If Value_ABC = "TOOLs" Then
                    If Win8L = False Then
                        ' スタートメニュー[ brabetro's software ] フォルダ内
                        ' 例) [TOOLs] JalraNix.lnk

                        Value_ABC =
                                "[" & Value_ABC & "] " & MyAppName & ".lnk"
                    Else
                        ' 例) JalraNix [TOOLs].lnk

                        Value_ABC =
                                MyAppName & " " & "[" & Value_ABC & "]" & ".lnk"
                    End If

                Else
                    ' ショートカット名を決定（Mainの場合）'アプリ本体名
                    ' 例) JalraNix.lnk
                    Value_ABC = MyAppName + ".lnk"
                End If

            End If
        End If

        '*************************************************
        shortcutPath = Path.Combine(strPath, Value_ABC)


        ' shortcutPath was already set above, so callers and the delete script receive the path
        ' even when chkbox is False. In that case no file is created and nothing is logged.
        If chkbox = True Then
            LogText += vbCrLf & shortcutPath
            ' shortcutの作成
            ' WorkingDirectoryの設定
            Dim obj_shortcutTargetPath As String = objPath

            ' 規定設定の作成
            Dim shellType As Type = CreateObject("WScript.Shell").GetType()
            ' The object is created from its ProgId and called late-bound, so no interop
            ' reference is needed.
            Dim shell As Object = Activator.CreateInstance(shellType)
            ' CreateShortcut returns the shortcut object, which is typed as Object. The property
            ' sets below are therefore resolved at run time by late binding, which matches names
            ' without regard to case.
            Dim scObj As Object =
                shellType.InvokeMember("CreateShortcut",
                                       Reflection.BindingFlags.InvokeMethod,
                                       Nothing, shell, New Object() {shortcutPath})

            ' Point to the program I need
            scObj.TargetPath = obj_shortcutTargetPath
            ' The working directory is the folder that holds the shortcut, not the folder of the
            ' target exe.
            scObj.WorkingDirectory = strPath
            ' In the shell shortcut object, a WindowStyle of 1 opens the target in a normal
            ' window, neither minimized nor maximized.
            scObj.WindowStyle = 1

            If DT Then
                scObj.Description = MyAppDescription
            Else
                ' "JalraNix [TOOLs].lnk" starts with the app name, so it gets the app
                ' description. "[TOOLs] JalraNix.lnk" gets the tool description.
                If Value_ABC.StartsWith(MyAppName) Then
                    scObj.Description = MyAppDescription
                Else
                    scObj.description = MyToolDescription
                End If
            End If

            ' The icon is taken from the first icon resource of the target exe, so the TOOLs
            ' shortcut shows the TOOLs icon.
            scObj.IconLocation = objPath + ",0"
            ' Save writes the .lnk file at shortcutPath and replaces a shortcut of the same name
            ' left by an earlier install.
            scObj.Save()

            ' Both COM objects are released as soon as the shortcut is saved, so no references to
            ' them are kept until garbage collection. This runs once for each shortcut made.
            If System.Runtime.InteropServices.Marshal.IsComObject(scObj) Then System.Runtime.InteropServices.Marshal.FinalReleaseComObject(scObj)
            If System.Runtime.InteropServices.Marshal.IsComObject(shell) Then System.Runtime.InteropServices.Marshal.FinalReleaseComObject(shell)

        End If
    End Sub

End Class
