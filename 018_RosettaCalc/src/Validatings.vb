' Enforces a 30-day trial and key-based activation by cross-checking three copies of the install
' record: the registry strings, a binary settings array whose first entry holds the serial, and
' the creation time of the app's data folder. ValidationMethod runs the full check and reports
' through ByRef flags whether the app may run and whether it is still a trial. TrialPeriodChecker
' repeats the lighter consistency checks and warns about the remaining period. Both clear and
' reload the shared fields before use, and TrialPeriodChecker expects the serial that
' ValidationMethod writes into the binary store. A mismatch marks the condition HACKED and starts
' the uninstaller, while expiry offers activation, registration or removal through executables in
' the app folder.
Imports System.IO

<Serializable()> _
Public Class Validatings

    ''' <summary>
    ''' Backing store for the instance property, the only per-object state here; every check below
    ''' works on Shared fields instead.
    ''' </summary>
    Private _valid() As String
    Property Valid() As String()
        Get
            Return _valid
        End Get
        Set(value As String())
            _valid = value
        End Set
    End Property

    ''' <summary>
    ''' Replaced wholesale by Settings.Instance.Settei after each binary load; only element 0, the
    ''' bound serial, is read or written here.
    ''' </summary>
    Shared settei(1) As String
    ''' <summary>
    ''' Serial taken from the binary store, either the placeholder "Settei" or a bracketed serial;
    ''' it is compared with the registry serial in TrialPeriodChecker.
    ''' </summary>
    Private Shared BINDserial As String = ""
    ''' <summary>
    ''' Date part parsed out of BINDserial by BinarySerialDATE, or the folder creation time when the
    ''' binary store still holds "Settei"; stays empty if neither applies.
    ''' </summary>
    Private Shared BINDinstDT As String = ""
    Private Shared _InstPath As String = ""
    Private Shared _InstDate As String = ""
    Private Shared _SerialNo As String = ""
    Private Shared _LatestVer As String = ""
    Private Shared _RegistKey As String = ""
    ''' <summary>
    ''' Lifecycle state read from "99_Condition"; ValidationMethod accepts only Installed, Trial,
    ''' Reg.Pend., FINISHED, Activated or Uninstalled, and HACKED forces removal.
    ''' </summary>
    Private Shared _Condition As String = ""

#Region "ValidationMethod"
    ''' <summary>
    ''' Outputs start pessimistic (valid False, TRIAL True), so every early Return denies use; only
    ''' the activated path and the unexpired-trial path set valid True, and dtPeriod is assigned
    ''' only once the install date passes all checks.
    ''' </summary>
    Public Shared Sub ValidationMethod(ByRef valid As Boolean, ByRef TRIAL As Boolean, ByRef dtPeriod As DateTime)

        Dim dtNow As DateTime = DateTime.Now
        Dim dtINST As DateTime = dtNow


        Dim dtBase As DateTime
        ' Trial length; the expiry tested later is install time plus these 30 days.
        Dim tsPeriod As TimeSpan = TimeSpan.FromDays(30)


        valid = False
        TRIAL = True

        ' The registry marker and the base data folder must agree: one present without the other
        ' is treated as tampering.
        If Settings.registC_Exist() = False Then
            If System.IO.Directory.Exists(MyBaseDataFolderDir) Then
                MessageBox.Show("不正行為を検出しました" & vbCrLf &
                    "当アプリは利用できません。" & ChrW(&H2460) & "a", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                UnInstall(True) : Return
            End If
        Else
            If Not System.IO.Directory.Exists(MyBaseDataFolderDir) Then
                MessageBox.Show("不正行為を検出しました" & vbCrLf &
                "当アプリは利用できません。" & ChrW(&H2460) & "b", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                UnInstall(True) : Return
            End If
        End If

        ' Inside a path containing "Debug", the product-level registry and folder checks are
        ' skipped entirely.
        If Form1.myAppFolder.Contains("Debug") Then
        Else
            ' A missing product registry marker leads to removal whether or not the product folder
            ' exists; the two messages differ only in their suffix.
            If Settings.registP_Exist() = False Then
                If Not System.IO.Directory.Exists(MyAppDataFolderDir) Then
                    MessageBox.Show("不正行為を検出しました" & vbCrLf &
                    "当アプリは利用できません。" & ChrW(&H2461), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    UnInstall(True) : Return
                Else
                    MessageBox.Show("不正行為を検出しました" & vbCrLf &
                        "当アプリは利用できません。" & ChrW(&H2461) & "a", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    UnInstall(True) : Return
                End If
            Else
                If Not System.IO.Directory.Exists(MyAppDataFolderDir) Then
                    MessageBox.Show("不正行為を検出しました" & vbCrLf &
                    "当アプリは利用できません。" & ChrW(&H2461) & "b", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    UnInstall(True) : Return
                End If
            End If
        End If


        ' Folder creation time is the reference install time; its ToString form must later equal
        ' the stored install date exactly.
        dtBase = System.IO.Directory.GetCreationTime(MyAppDataFolderDir)

        ' Fields are cleared first so values from an earlier call cannot satisfy this call's
        ' comparisons.
        BINDserial = ""
        BINDinstDT = ""
        _InstPath = ""
        _InstDate = ""
        _SerialNo = ""
        _RegistKey = ""
        _Condition = ""
        _LatestVer = ""

        Settings.LoadFromRegistryBIN("")
        settei = Settings.Instance.Settei
        BINDserial = settei(0)
        ' Derives BINDinstDT from the serial just taken from the binary store; must run after
        ' settei(0) is read.
        BinarySerialDATE()

        ' Each registry value name is paired with the shared field it is loaded into.
        Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
        Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
        Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
        Settings.LoadFromRegistrySTR("03_Latest Version", _LatestVer)
        Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
        Settings.LoadFromRegistrySTR("99_Condition", _Condition)

        ' A HACKED condition always uninstalls; the message is shown only when running from a
        ' Debug folder.
        If _Condition = "HACKED" Then
            If Form1.myAppFolder.Contains("Debug") Then
                MessageBox.Show("不正行為を検出しました" & vbCrLf &
                    "当アプリは利用できません。" & ChrW(&H25A0) & "01",
                    Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            UnInstall(True) : Return
        End If
        If _Condition = "Installed" Or _Condition = "Trial" Or _Condition = "Reg.Pend." _
            Or _Condition = "FINISHED" Or _Condition = "Activated" Or _Condition = "Uninstalled" Then
        Else
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
            "当アプリは利用できません。" & ChrW(&H25A0) & "01B",
            Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End If

        ' Missing install data just denies use without uninstalling, except under Debug where the
        ' checks continue with the empty values.
        If _InstPath = "" Or _InstDate = "" Or _SerialNo = "" Or _Condition = "" Then
            If Form1.myAppFolder.Contains("Debug") = False Then
                MessageBox.Show("起動順序が間違っています。" & vbCrLf &
                "当アプリは利用できません。" & ChrW(&H25A0) & "02",
                Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        End If

        ' "Settei" marks a binary store not yet bound to a serial, so the folder creation time
        ' stands in as the expected install date.
        If BINDserial = "Settei" Then
            BINDinstDT = dtBase.ToString
        End If

        ' On a match the registry serial is written back into the binary store, so from then on
        ' the binary store holds the serial rather than "Settei".
        If _InstDate = BINDinstDT Then
            BINDserial = _SerialNo
            settei(0) = BINDserial
            Settings.Instance.Settei = settei
            Settings.SaveToRegistryBIN("")
            dtINST = dtBase
        Else
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
                "当アプリは利用できません。" & ChrW(&H25A0) & "03",
                Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End If

        Try
            ' Implicit String-to-Date conversion; text that cannot be read as a date throws and is
            ' treated as tampering.
            dtINST = BINDinstDT
        Catch ex As Exception
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
                    "当アプリは利用できません。" & ChrW(&H2462),
                    Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End Try

        Try
            ' Only proves the registry install date is parseable; the parsed value is discarded.
            Dim mtToday As DateTime = _InstDate
        Catch ex As Exception
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
        "当アプリは利用できません。" & ChrW(&H2462) & "x",
        Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End Try

        ' Round-trips the date through ToString, so the stored text must use the current default
        ' date format to match.
        If dtINST.ToString <> _InstDate Then
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
            "当アプリは利用できません。" & ChrW(&H2462) & "a",
            Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End If

        ' The parsed install date must equal the folder creation time to the second in ToString
        ' form.
        If dtINST.ToString <> dtBase.ToString Then
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
            "当アプリは利用できません。" & ChrW(&H2462) & "b",
            Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End If

        ' An install time later than now is rejected, e.g. a clock turned back after installation.
        If dtINST > dtNow Then
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
                "当アプリは利用できません。" & ChrW(&H2463),
                Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End If

        dtPeriod = dtINST + tsPeriod

        ' A key that passes CheckRegisteredKey but whose condition is not Activated falls through
        ' to the expiry test below; a key that fails uninstalls.
        If _RegistKey <> "" Then
            If CheckRegisteredKey(_RegistKey, _SerialNo) = True Then
                If _Condition = "Activated" Then
                    valid = True
                    TRIAL = False
                    Return
                End If
            Else
                MessageBox.Show("不正行為を検出しました" & vbCrLf &
                 "当アプリは利用できません。" & ChrW(&H2464),
                 Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                UnInstall(True) : Return
            End If
        End If

        ' FINISHED is sticky: once written, this branch runs on every start even if dtPeriod lies
        ' in the future.
        If dtPeriod < dtNow Or _Condition = "FINISHED" Then
            Form1.Visible = False
            Dim msgEX As String = ""
            ' Reg.Pend. is kept so the messages below keep telling the user registration is
            ' awaited.
            If _Condition = "Reg.Pend." Then
            Else
                _Condition = "FINISHED"
                Settings.SaveToRegistrySTR("99_Condition", _Condition)
            End If

            Dim rslt As DialogResult = _
                MessageBox.Show("利用期限を過ぎています。" & vbCrLf &
                                "当アプリは現状では利用できません。" & vbCrLf &
                                vbCrLf &
                                "すでに [登録キー] を取得され、保存されていれば" & vbCrLf &
                                "利用期限を解除する「アクティベーション」" & vbCrLf &
                                "（有効化）の処理へ進むことができます。" & vbCrLf &
                                vbCrLf &
                                "シェアウェア登録の完了により" & vbCrLf &
                                " [登録キー] を取得されましたか？",
                                Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            If rslt = DialogResult.Yes Then
                ' Blocks until the activation tool exits; an exit code of 1 is read as success.
                Dim p As Process = Process.Start(Form1.myAppFolder & "\Activation.exe", Application.ProductName)
                p.WaitForExit()
                Form1.Activate()

                If p.ExitCode = "1" Then
                    _InstPath = ""
                    _InstDate = ""
                    _SerialNo = ""
                    _RegistKey = ""
                    _Condition = ""
                    _LatestVer = ""

                    ' The activation tool is expected to have written new registry values, so
                    ' everything is reloaded before re-checking.
                    Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
                    Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
                    Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
                    Settings.LoadFromRegistrySTR("03_Latest Version", _LatestVer)
                    Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
                    Settings.LoadFromRegistrySTR("99_Condition", _Condition)

                    If _RegistKey <> "" Then
                        ' Success needs both a valid key and the Activated condition; anything
                        ' else after a reported success is treated as tampering.
                        If CheckRegisteredKey(_RegistKey, _SerialNo) = True And _Condition = "Activated" Then
                            Form1.Visible = True
                            MessageBox.Show("おめでとうございます！" & vbCrLf &
                                 vbCrLf &
                                "当アプリでも利用期限の解除が正しく確認されました。" & vbCrLf &
                                "以降は制限なくお使いいただけます。" & vbCrLf &
                                vbCrLf &
                                "ご愛用くださり感謝申し上げます。" & vbCrLf &
                                "この度は誠にありがとうございました。",
                                Application.ProductName & " 認証完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            valid = True
                            TRIAL = False
                            Return
                        End If
                    End If
                    MessageBox.Show("不正行為を検出しました" & vbCrLf &
                    "当アプリは利用できません。" & ChrW(&H2465),
                    Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    UnInstall(True) : Return

                Else
                    ' Prefix shown ahead of the registration prompt when activation was attempted
                    ' but did not report success.
                    msgEX = "アクティベーションは完了しませんでした。" & vbCrLf & vbCrLf
                End If
            End If


            If _Condition = "Reg.Pend." Then
                msgEX &= "もしまだ「シェアウェア登録」がお済みでない場合、" & vbCrLf &
                    "利用期限はご登録により解除できます。"
            Else
                msgEX &= "利用期限は" & vbCrLf &
                    "「シェアウェア登録」をしていただきますと" & vbCrLf &
                    "解除できます。"
            End If

            Dim rsltREG As DialogResult = _
               MessageBox.Show(msgEX & vbCrLf &
                                     vbCrLf &
                               "ご登録（レジストレーション）へ進みますか？",
                               Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

            If rsltREG = DialogResult.Yes Then
                Dim q As Process = Process.Start(Form1.myAppFolder & "\Registration.exe")
                q.WaitForExit()
                Form1.Activate()
                ' Exit code 1 from the registration tool means the registration was sent; the
                ' condition becomes Reg.Pend., and valid stays False because the period has ended.
                If q.ExitCode = "1" Then
                    MessageBox.Show("ご登録いただき、ありがとうございます。" & vbCrLf &
                    vbCrLf &
                    "当方へのご入金と照合できましたら" & vbCrLf &
                    " [登録キー] をお届けいたします 。" & vbCrLf &
                    vbCrLf &
                    "当アプリは、登録キーのお受け取り後にご利用ください。" & vbCrLf &
                    vbCrLf &
                    "利用期限は満了しておりますので" & vbCrLf &
                    "今回のご利用は中止とさせていただきます。",
                  Application.ProductName,
                  MessageBoxButtons.OK, MessageBoxIcon.Information)

                    _Condition = "Reg.Pend."
                    Settings.SaveToRegistrySTR("99_Condition", _Condition)
                    Return
                Else
                    MessageBox.Show("ご登録（レジストレーション）の処理はキャンセルされました。" & vbCrLf &
                                   vbCrLf &
                                   "利用期限の満了により" & vbCrLf &
                                   "当アプリの処理は、以上で終了します。" & vbCrLf &
                                   vbCrLf &
                                   "「シェアウェア登録」および「有効化」の処理は" & vbCrLf &
                                   "現在もなお可能です。",
                                   Application.ProductName,
                                   MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else

                ' The No button is the default here, so pressing Enter keeps the app installed.
                Dim rsltDEL As DialogResult = _
                    MessageBox.Show("ご登録（レジストレーション）の処理はおこなわれませんでした。" & vbCrLf &
                                   vbCrLf &
                                   "「シェアウェア登録」および「有効化」の処理は" & vbCrLf &
                                   "現在もなお可能ですが、もしご不要でしたら" & vbCrLf &
                                   "当アプリや関連ツール等は、安全に削除することもできます。" & vbCrLf &
                                   vbCrLf &
                                   "削除（アンインストール）をおこないますか？",
                                   Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)

                If rsltDEL = DialogResult.Yes Then
                    ' Passing False skips the HACKED mark, so a voluntary removal is not recorded
                    ' as tampering.
                    UnInstall(False) : Return
                Else
                    MessageBox.Show("当アプリおよび関連ツール等の削除は、おこなわれませんでした。" & vbCrLf &
                                   vbCrLf &
                                   "利用期限の満了により" & vbCrLf &
                                   "当アプリの処理は、以上で終了します。" & vbCrLf &
                                   vbCrLf &
                                   "当アプリ関連を削除する場合は、あらためておこなってください。" & vbCrLf &
                                   "「シェアウェア登録」および「有効化」の処理は" & vbCrLf &
                                   "現在もなお可能です。",
                                   Application.ProductName,
                                   MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

            ' Reached whenever this branch did not return earlier; valid remains False.
            MessageBox.Show("ご利用ありがとうございました。" & vbCrLf &
                            "またのご利用をお待ちしています。",
           Application.ProductName,
           MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Unexpired trial: the condition is refreshed to Trial unless registration is pending,
            ' and TRIAL stays True.
            If _Condition = "Reg.Pend." Or _Condition = "FINISHED" Then
                ' No_Change
            Else
                _Condition = "Trial"
                Settings.SaveToRegistrySTR("99_Condition", _Condition)
            End If
            valid = True
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Repeats the binary-versus-registry consistency checks, then warns only when the trial has
    ''' ended or fewer than five whole days remain, and offers registration or, if FINISHED,
    ''' removal. Its messages tell the user the app is already closing.
    ''' </summary>
    Public Shared Sub TrialPeriodChecker()
        Dim dtNow As DateTime = DateTime.Now
        Dim dtINST As DateTime = dtNow

        Dim msgVal As String
        Dim msgAdd As String
        Dim msgEnd As String
        Dim tsPeriod As TimeSpan = TimeSpan.FromDays(30)
        Dim rslt As DialogResult

        BINDserial = ""
        BINDinstDT = ""
        _InstPath = ""
        _InstDate = ""
        _SerialNo = ""
        _RegistKey = ""
        _Condition = ""
        _LatestVer = ""

        Settings.LoadFromRegistryBIN("")
        settei = Settings.Instance.Settei
        BINDserial = settei(0)
        BinarySerialDATE()

        Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
        Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
        Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
        Settings.LoadFromRegistrySTR("03_Latest Version", _LatestVer)
        Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
        Settings.LoadFromRegistrySTR("99_Condition", _Condition)

        ' Requires the binary store to hold the registry serial, which ValidationMethod writes
        ' once the install date is confirmed; a store still holding "Settei" fails here.
        If BINDserial <> _SerialNo Then
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
                "当アプリは利用できません。xx01",
                Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End If
        ' BINDinstDT comes from the date inside the bound serial, so it must equal the registry
        ' install date text.
        If BINDinstDT <> _InstDate Then
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
                "当アプリは利用できません。xx02",
                Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End If

        Try
            dtINST = BINDinstDT
        Catch ex As Exception
            MessageBox.Show("不正行為を検出しました" & vbCrLf &
                    "当アプリは利用できません。xx03",
                    Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            UnInstall(True) : Return
        End Try

        ' Activated with a valid key returns silently; an invalid key uninstalls; no key continues
        ' to the trial warning.
        If _RegistKey <> "" Then
            If CheckRegisteredKey(_RegistKey, _SerialNo) = True Then
                If _Condition = "Activated" Then
                    Return
                End If
            Else
                MessageBox.Show("不正行為を検出しました" & vbCrLf &
                "当アプリは利用できません。xx04",
                Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                UnInstall(True) : Return
            End If
        Else
            '続行
        End If

        msgVal = ""
        msgAdd = "ご利用ありがとうございます。"
        ' U+3000 is an ideographic space, padding "[はい]" to line up with "[いいえ]" on the next line.
        msgEnd = vbCrLf &
                                    vbCrLf &
                                    vbCrLf &
                                    "[はい]" & ChrW(&H3000) & "：シェアウェア登録（レジストレーション）へ進む" & vbCrLf &
                                    "[いいえ]：あとでおこなう（今はしない）"


        ' Crossing expiry writes FINISHED, so the next ValidationMethod run goes straight to the
        ' expired branch.
        If (dtINST + tsPeriod) < dtNow Then
            msgAdd &= vbCrLf & "只今のご利用で、利用期限を満了しました。" & vbCrLf &
                               "このままですと、今後は利用できなくなります。"
            If _Condition = "Reg.Pend." Then
            Else
                _Condition = "FINISHED"
                Settings.SaveToRegistrySTR("99_Condition", _Condition)
            End If
        Else
            ' Remaining time is 30 days minus the elapsed time; e.g. 26 days 20 hours elapsed
            ' leaves 3 days 4 hours, which is under 5 days and triggers the warning.
            Dim tsRemain As TimeSpan = (tsPeriod) - (dtNow - dtINST)
            If tsRemain.Days >= 5 Then
                Return
            End If
            Dim StrRemain As String = ""
            ' Under one day shows hours and minutes; a whole-day remainder with zero hours adds
            ' minutes; otherwise days and hours, e.g. 3 days 4 hours 20 minutes shows as 3 日と 4
            ' 時間.
            If tsRemain.Days = 0 Then
                StrRemain = tsRemain.Hours.ToString & " 時間と " & tsRemain.Minutes.ToString & " 分"
            ElseIf tsRemain.Hours = 0 Then
                StrRemain = tsRemain.Days.ToString & " 日と " &
                                   tsRemain.Hours.ToString & " 時間 " &
                                   tsRemain.Minutes.ToString & " 分"
            Else
                StrRemain = tsRemain.Days.ToString & " 日と " & tsRemain.Hours.ToString & " 時間"
            End If

            msgAdd &= vbCrLf & "◆◆◆ 利用期限まで、あと " & StrRemain & " です。◆◆◆"

            If _Condition = "Reg.Pend." Then
            Else
                _Condition = "Trial"
                Settings.SaveToRegistrySTR("99_Condition", _Condition)
            End If
        End If

        If _Condition = "Reg.Pend." Then
            msgVal &= "もしまだ「シェアウェア登録」がお済みでない場合、" & vbCrLf &
            "利用期限はご登録により解除できます。"
        Else
            msgVal &= "利用期限は" & vbCrLf &
            "「シェアウェア登録」をしていただきますと" & vbCrLf &
            "解除できます。"
        End If


        rslt = MessageBox.Show(msgAdd & vbCrLf &
                                     vbCrLf &
                               msgVal & vbCrLf &
                                     vbCrLf &
                               "ご登録（レジストレーション）へ進みますか？" & msgEnd,
                               Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        ' Yes runs the registration tool and waits; exit code 1 records Reg.Pend., and any other
        ' exit only informs the user.
        If rslt = DialogResult.Yes Then
            Dim p As Process = Process.Start(Form1.myAppFolder & "\Registration.exe")
            p.WaitForExit()
            Form1.Activate()
            If p.ExitCode = "1" Then
                MessageBox.Show("ご登録いただき、ありがとうございます。" & vbCrLf &
                                vbCrLf &
                                "当方へのご入金と照合できましたら" & vbCrLf &
                                " [登録キー] をお届けいたします 。" & vbCrLf &
                                vbCrLf &
                                "当アプリは、登録キーのお受け取り後にご利用ください。" & vbCrLf &
                                vbCrLf &
                                "すでに当アプリには終了が指示されておりますので" & vbCrLf &
                                "今回のご利用は、以上で終了します。",
                               Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                _Condition = "Reg.Pend."
                Settings.SaveToRegistrySTR("99_Condition", _Condition)
            Else
                MessageBox.Show("ご登録（レジストレーション）の処理はおこなわれませんでした。" & vbCrLf &
                                   vbCrLf &
                                   "すでに当アプリには終了が指示されておりますので" & vbCrLf &
                                   "今回のご利用は、以上で終了します。" & vbCrLf &
                                   vbCrLf &
                                   "「シェアウェア登録」および「有効化」の処理は" & vbCrLf &
                                   "現在もなお可能です。",
                                   Application.ProductName,
                                   MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf _Condition = "FINISHED" Then
            ' Offered only when the condition is FINISHED and registration was declined; the No
            ' button is the default.
            Dim rsltDEL As DialogResult = _
                MessageBox.Show("ご登録（レジストレーション）の処理はキャンセルされました。" & vbCrLf &
                               vbCrLf &
                               "「シェアウェア登録」および「有効化」の処理は" & vbCrLf &
                               "現在もなお可能ですが、もしご不要でしたら" & vbCrLf &
                               "当アプリや関連ツール等は、安全に削除することもできます。" & vbCrLf &
                               vbCrLf &
                               "削除（アンインストール）をおこないますか？",
                               Application.ProductName,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)

            If rsltDEL = DialogResult.Yes Then
                UnInstall(False) : Return
            Else
                MessageBox.Show("当アプリおよび関連ツール等の削除は、おこなわれませんでした。" & vbCrLf &
                               vbCrLf &
                               "すでに当アプリには終了が指示されておりますので" & vbCrLf &
                               "今回のご利用は、以上で終了します。" & vbCrLf &
                               vbCrLf &
                               "当アプリ関連を削除する場合は、あらためておこなってください。" & vbCrLf &
                               "「シェアウェア登録」および「有効化」の処理は" & vbCrLf &
                               "現在もなお可能です。",
                               Application.ProductName,
                               MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds a 14-character hex check string: the date becomes a YYYYMMDD integer and the time an
    ''' HHMMSS integer (13:05:09 gives 130509), each is shifted by a fixed offset, and each is
    ''' written as lowercase hex of at least seven digits, time part first.
    ''' </summary>
    Private Shared Sub MyValidKey(ByVal dt As DateTime, ByRef valiK As String)
        Dim kyNENGAPPI As Integer = dt.Year * 10000 + dt.Month * 100 + dt.Day
        Dim kyJIKANBYO As Integer = dt.Hour * 10000 + dt.Minute * 100 + dt.Second
        Dim kyA As Integer = kyNENGAPPI + 50365128
        Dim kyB As Integer = kyJIKANBYO + 72518704
        Dim kyM As String = kyB.ToString("x7") & kyA.ToString("x7")
        valiK = kyM
    End Sub

    ''' <summary>
    ''' The serial must be wrapped in "【 " and " 】" and contain "_" and "-"; the text between them
    ''' is a date fed to MyValidKey, and the text after "-" is prefixed to that result to form the
    ''' expected answer.
    ''' </summary>
    Private Shared Function CheckRegisteredKey(ByVal ANGOU As String, ByVal serial As String) As Boolean
        Dim ArSTR() As String

        Dim holder As String = serial


        If holder.StartsWith("【 ") And holder.EndsWith(" 】") Then

            Dim temp As String = holder

            ' TrimStart and TrimEnd remove only the bracket characters; the following Trim removes
            ' the spaces inside them.
            temp = temp.TrimStart("【")
            temp = temp.TrimEnd("】")
            temp = temp.Trim()

            holder = temp
        Else
            Return False
        End If
        Dim key1 As String = ""
        Dim key2D As String = ""
        Dim key3 As String = ""
        If holder.Contains("_") And holder.Contains("-") Then
            ' Splits at the first "_" and the first "-": key1 is before "_", key2D lies between
            ' the two, and key3 is everything after "-".
            Dim ar_ As Integer = holder.IndexOf("_")
            Dim ar__ As Integer = holder.IndexOf("-")
            key1 = holder.Substring(0, ar_)
            key2D = holder.Substring(ar_ + 1, ar__ - ar_ - 1)
            key3 = holder.Substring(ar__ + 1, holder.Length - ar__ - 1)
        Else
            Return False
        End If
        Dim valiKey As String = ""
        MyValidKey(CDate(key2D), valiKey)
        valiKey = key3 & valiKey
        ' Starts at -1 so the first pick lands at index 8 (-1 + 8 + 1); each later pick skips the
        ' listed count of characters plus one.
        Dim arNum As Integer = -1
        Dim idxNum As Integer() = New Integer(22) {8, 2, 2, 3, 2, 2, 2, 8, 5, 2, 3, 3, 2, 3, 5, 3, 2, 5, 2, 2, 3, 8, 3}
        ReDim ArSTR(21)
        ' Uses the first 22 offsets only, so the key must be long enough to reach the last pick or
        ' Substring throws.
        For g1 = 0 To (idxNum.Length - 2)
            arNum = arNum + idxNum(g1) + 1
            ArSTR(g1) = ANGOU.Substring(arNum, 1)
        Next

        Dim ANS As String = ""

        For g2 = 0 To ArSTR.Length - 1
            ANS = ANS & ArSTR(g2)
        Next
        Dim ArSTR2(21) As String
        ' J2I holds each index 0 to 21 exactly once, so every slot of ArSTR2 is filled once; the
        ' rebuilt 22 characters can therefore match only when key3 has eight characters beside the
        ' 14 from MyValidKey.
        For g3 = 0 To ArSTR.Length - 1
            ArSTR2(J2I(g3)) = (ArSTR(g3))
        Next
        ANS = ""
        For g4 = 0 To ArSTR2.Length - 1
            ANS = ANS & ArSTR2(g4)
        Next
        If ANS = valiKey Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Maps a pick's position to its slot in the reordered answer; valid for j from 0 to 21 only.
    ''' </summary>
    Private Shared Function J2I(ByVal j As Integer) As Integer
        Dim ans As Integer()
        ans = New Integer(21) {1, 3, 19, 6, 14, 7, 18, 4, 16, 8, 15, 9, 11, 0, 17, 20, 12, 21, 10, 2, 13, 5}
        Return ans(j)
    End Function

    ''' <summary>
    ''' Takes the date part of the bound serial using the same bracket and "_"/"-" layout as
    ''' CheckRegisteredKey; BINDinstDT is set only when that part parses as a date, and otherwise
    ''' stays as it was, empty after the callers' reset.
    ''' </summary>
    Private Shared Sub BinarySerialDATE()
        Dim holder As String = BINDserial
        If holder.StartsWith("【 ") And holder.EndsWith(" 】") Then
            Dim temp As String = holder

            temp = temp.TrimStart("【")
            temp = temp.TrimEnd("】")
            temp = temp.Trim()

            holder = temp
            Dim key1 As String = ""
            Dim key2D As String = ""
            Dim key3 As String = ""
            If holder.Contains("_") And holder.Contains("-") Then
                Dim ar_ As Integer = holder.IndexOf("_")
                Dim ar__ As Integer = holder.IndexOf("-")
                key1 = holder.Substring(0, ar_)
                key2D = holder.Substring(ar_ + 1, ar__ - ar_ - 1)
                key3 = holder.Substring(ar__ + 1, holder.Length - ar__ - 1)
                Dim tsDayToday As DateTime
                Try
                    tsDayToday = CDate(key2D)
                Catch ex As Exception
                    Return
                End Try
                BINDinstDT = key2D
            End If
        End If
    End Sub

    ''' <summary>
    ''' HACK True records HACKED first so later starts also remove the app; the uninstaller is
    ''' launched without waiting, and callers return right after.
    ''' </summary>
    Private Shared Sub UnInstall(ByVal HACK As Boolean)
        If HACK Then
            Settings.SaveToRegistrySTR("99_Condition", "HACKED")
        End If
        Dim p As Process = Process.Start(Form1.myAppFolder & "\Uninstall.exe")
    End Sub

    ''' <summary>
    ''' Kind 0 is the company-level config in the base folder, 1 the product config, 2 the product
    ''' regkey file; any other kind returns the product data folder itself.
    ''' </summary>
    Public Shared Function GetMyAppConfigPath(ByVal kind As Integer) As String
        Dim ans As String = MyAppDataFolderDir()
        Select Case kind
            Case 0
                ans = MyBaseDataFolderDir() & "\" & Application.CompanyName & ".config"
            Case 1
                ans = MyAppDataFolderDir() & "\" & Application.ProductName & ".config"
            Case 2
                ans = MyAppDataFolderDir() & "\" & Application.ProductName & ".regkey"
        End Select
        Return ans
    End Function

    ''' <summary>
    ''' Product data folder nested under the company folder; its creation time serves as the
    ''' reference install time.
    ''' </summary>
    Private Shared Function MyAppDataFolderDir() As String
        Dim ansDIR As String = MyBaseDataFolderDir() & "\" & Application.ProductName
        Return ansDIR
    End Function

    Private Shared Function MyBaseDataFolderDir() As String
        ' Company folder under the user's roaming application data.
        Dim ansDIR As String = Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName)
        Return ansDIR
    End Function

End Class
