' Installs the application in one sequential pass: it clears earlier install folders where needed,
' then writes the embedded executables into a Program Files subfolder and the text and document
' resources into a per-user AppData folder, with optional custom-character font files. It then
' creates shortcuts and writes a read-only install log and a delete script built from a template.
' Finally it records condition, serial and uninstall entries through Settings and reports with
' message boxes. It reads flags and values set elsewhere on the form, such as AncientVer,
' Re_Install, Win8L, _InstPath, _Condition, _InstDate, _SerialNo and EudcFonts. It appends to
' LogText and fills InstalledMainPath, which later steps read back. The order matters: the data
' folder must exist before its creation time is read for the log and serial, and the shortcut
' variables must be filled before the delete script is built.
Imports System.IO

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Runs the whole installation synchronously, updating Label14, LabelIndicator and ProgressBar1
    ''' as each stage finishes. It leaves Installed set to True once the completion message has been
    ''' dismissed.
    ''' </summary>
    Private Sub MainProc()
        Dim fvi As FileVersionInfo = _
            FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Builds the version text from the executing assembly's product version, padding the minor
        ' part to two digits. For example, major 2 and minor 5 give "2.05", and major 3 and minor
        ' 12 give "3.12".
        _LatestVer = fvi.ProductMajorPart.ToString & "." & fvi.ProductMinorPart.ToString("00")

        Label14.Text = "インストールしています。。。"
        ' Refresh forces an immediate repaint, so each status change is shown while the rest of
        ' this method is still working. The same pattern repeats after every label and progress
        ' change below.
        Label14.Refresh()

        Dim rBeginTime As DateTime = DateTime.Now
        LabelBeginTime.Text = "インストール開始：　" & rBeginTime.ToString
        LabelBeginTime.Visible = True
        LabelBeginTime.Refresh()

        ProgressBar1.Value = 0
        ProgressBar1.Refresh()
        LabelIndicator.Visible = True
        LabelIndicator.Text = ""
        LabelIndicator.Refresh()

        Dim rCompanyProductPath As String
        ' Holds the relative "company\app" path. It is reused under the chosen Program Files
        ' folder here and under the roaming AppData folder for the data directory.
        rCompanyProductPath = Application.CompanyName & "\" & MyAppName
        Dim rSelectedFullPath As String
        rSelectedFullPath = TextBoxProgramFiles.Text & "\" & rCompanyProductPath

        Dim sepChr As String = "\"
        Dim rPreviousInstallParentPath As String = ""
        ' Derives a previous install folder only when the stored path contains a backslash, the
        ' company name and the app name. Otherwise rPreviousInstallParentPath stays empty, and
        ' both cleanup blocks below skip it.
        If _InstPath <> "" AndAlso (_InstPath.Contains(sepChr) And _
            _InstPath.Contains(Application.CompanyName) And _
            _InstPath.Contains(MyAppName)) Then
            ' Cuts the stored path at its last backslash. For example, "C:\Apps\Co\App\App.exe"
            ' gives "C:\Apps\Co\App", the folder holding the old executable.
            rPreviousInstallParentPath = _InstPath.Substring(0, _InstPath.LastIndexOf(sepChr))
        End If
        ' For AncientVer installs, the target folder, its sibling delete script and any previous
        ' install folder are all removed before anything new is written. Each delete is guarded by
        ' an Exists check, so missing items are simply skipped.
        If AncientVer Then
            If IO.Directory.Exists(rSelectedFullPath) Then
                IO.Directory.Delete(rSelectedFullPath, True)
            End If
            Dim rDeleteScriptName As String = rSelectedFullPath & "_DeleteScript.vbs"
            If IO.File.Exists(rDeleteScriptName) Then
                IO.File.Delete(rDeleteScriptName)
            End If

            If rPreviousInstallParentPath <> "" Then
                If IO.Directory.Exists(rPreviousInstallParentPath) Then
                    IO.Directory.Delete(rPreviousInstallParentPath, True)
                End If
                Dim rDeleteScriptName1 As String = rPreviousInstallParentPath & "_DeleteScript.vbs"
                If IO.File.Exists(rDeleteScriptName1) Then
                    IO.File.Delete(rDeleteScriptName1)
                End If
            End If
        End If
        ' Removes the previous install folder when it differs from the newly chosen target, so
        ' moving the install location does not leave the old copy behind. When the AncientVer
        ' block above already deleted it, the Exists checks make this a no-op.
        If rSelectedFullPath <> rPreviousInstallParentPath And rPreviousInstallParentPath <> "" Then
            If IO.Directory.Exists(rPreviousInstallParentPath) Then
                IO.Directory.Delete(rPreviousInstallParentPath, True)
            End If
            Dim rDeleteScriptName1 As String = rPreviousInstallParentPath & "_DeleteScript.vbs"
            If IO.File.Exists(rDeleteScriptName1) Then
                IO.File.Delete(rDeleteScriptName1)
            End If
        End If

        If Directory.Exists(rSelectedFullPath) = False Then
            Directory.CreateDirectory(rSelectedFullPath)
        End If
        ' LogText collects CRLF-separated paths of everything created. It is written to the
        ' install log near the end, after a timestamp is put in front of it.
        LogText &= Chr(13) & Chr(10) & rSelectedFullPath
        ProgressBar1.Value = 5
        ProgressBar1.Refresh()
        LabelIndicator.Text = "[" & TextBoxProgramFiles.Text & "]" & "内に専用フォルダを設置しました。"
        LabelIndicator.Refresh()

        ' InstalledMainPath is reused later as the target of every main shortcut and as the
        ' DisplayIcon uninstall value.
        InstalledMainPath = rSelectedFullPath & "\" & MyAppName & ".exe"
        Dim buf As Byte() = My.Resources.RosettaCalc
        ' WriteAllBytes replaces any existing file, so a reinstall overwrites the old executable
        ' in place.
        System.IO.File.WriteAllBytes(InstalledMainPath, buf)
        LogText &= Chr(13) & Chr(10) & InstalledMainPath
        ProgressBar1.Value = 10
        ProgressBar1.Refresh()
        LabelIndicator.Text = "当アプリ本体を追加しました。"
        LabelIndicator.Refresh()

        Dim buf0 As Byte() = My.Resources.Registration
        Dim rRegistrationPath As String = rSelectedFullPath & "\Registration.exe"
        IO.File.WriteAllBytes(rRegistrationPath, buf0)
        LogIncrement(rRegistrationPath)

        Dim buf1 As Byte() = My.Resources.Activation
        Dim rActivationPath As String = rSelectedFullPath & "\Activation.exe"
        IO.File.WriteAllBytes(rActivationPath, buf1)
        LogIncrement(rActivationPath)

        Dim buf2 As Byte() = My.Resources.Recycler
        Dim rRecyclerPath As String = rSelectedFullPath & "\Recycler.exe"
        IO.File.WriteAllBytes(rRecyclerPath, buf2)
        LogIncrement(rRecyclerPath)

        Dim buf3 As Byte() = My.Resources.Uninstall
        Dim rUnistallerPath As String = rSelectedFullPath & "\Uninstall.exe"
        IO.File.WriteAllBytes(rUnistallerPath, buf3)
        LogIncrement(rUnistallerPath)

        Dim buf4 As Byte() = My.Resources.TOOLs
        Dim rTOOLsPath As String = rSelectedFullPath & "\TOOLs.exe"
        IO.File.WriteAllBytes(rTOOLsPath, buf4)
        LogIncrement(rTOOLsPath)

        ProgressBar1.Value = 15
        ProgressBar1.Refresh()
        LabelIndicator.Text = "関連ツールを追加しました。"
        LabelIndicator.Refresh()

        ' フォルダの作成（あるいは再作成または既存を利用）
        Dim MacDir As String = Environment.GetFolderPath _
            (Environment.SpecialFolder.ApplicationData) & "\" & rCompanyProductPath
        ' For AncientVer installs, the per-user data folder is removed completely. Read-only
        ' attributes are cleared on every file first, because a recursive Directory.Delete cannot
        ' remove read-only files and would throw.
        If AncientVer Then
            If System.IO.Directory.Exists(MacDir) Then
                Dim FileNames As String() = System.IO.Directory.GetFiles _
                    (MacDir, "*", System.IO.SearchOption.AllDirectories)
                For i As Integer = 0 To FileNames.Length - 1
                    Dim attr As System.IO.FileAttributes =
                        System.IO.File.GetAttributes(FileNames(i))
                    If (attr And System.IO.FileAttributes.ReadOnly) =
                        System.IO.FileAttributes.ReadOnly Then
                        System.IO.File.SetAttributes(FileNames(i),
                                                     attr And (Not System.IO.FileAttributes.ReadOnly))
                    End If
                Next i
                System.IO.Directory.Delete(MacDir, True)
            End If
        End If
        ' Recreates the data folder after the AncientVer wipe, or reuses it when it already
        ' exists.
        If Not System.IO.Directory.Exists(MacDir) Then
            System.IO.Directory.CreateDirectory(MacDir)
        End If
        LogText &= Chr(13) & Chr(10) & MacDir
        ProgressBar1.Value = 20
        ProgressBar1.Refresh()
        LabelIndicator.Text = "当アプリ専用データフォルダを設置しました。"
        LabelIndicator.Refresh()


        Dim utf16 As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim utf8 As System.Text.Encoding = System.Text.Encoding.UTF8


        Dim buf5 As String = My.Resources.TermsOfUse
        Dim TOUName As String = MacDir & "\TermsOfUse.txt"
        ' TermsOfUse.txt is left read-only by the previous install (see below). Its ReadOnly flag
        ' must be cleared before File.Delete, which otherwise throws.
        If IO.File.Exists(TOUName) Then
            Dim attr As System.IO.FileAttributes =
                        System.IO.File.GetAttributes(TOUName)
            If (attr And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly Then
                System.IO.File.SetAttributes(TOUName,
                     attr And (Not System.IO.FileAttributes.ReadOnly))
            End If
            IO.File.Delete(TOUName)
        End If
        ' Writes the text as UTF-16 with a byte-order mark, then sets ReadOnly. That is why the
        ' next install has to clear the flag before replacing the file.
        System.IO.File.WriteAllText(TOUName, buf5, utf16)
        Dim attr0 As System.IO.FileAttributes = System.IO.File.GetAttributes(TOUName)
        System.IO.File.SetAttributes(TOUName, (attr0 Or System.IO.FileAttributes.ReadOnly))
        LogIncrement(TOUName)
        ProgressBar1.Value = 25
        ProgressBar1.Refresh()
        LabelIndicator.Text = "利用規約を追加しました。"
        LabelIndicator.Refresh()


        Dim buf8n As String = My.Resources.ReadMe
        Dim ReadMeName As String = MacDir & "\ReadMe.txt"
        ' Same clear-delete-write-lock sequence as the terms file, applied to ReadMe.txt.
        ' ReadMeName is also stored later as the Readme uninstall value.
        If IO.File.Exists(ReadMeName) Then
            Dim attr As System.IO.FileAttributes =
                        System.IO.File.GetAttributes(ReadMeName)
            If (attr And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly Then
                System.IO.File.SetAttributes(ReadMeName,
                     attr And (Not System.IO.FileAttributes.ReadOnly))
            End If
            IO.File.Delete(ReadMeName)
        End If
        System.IO.File.WriteAllText(ReadMeName, buf8n, utf16)
        Dim attr1 As System.IO.FileAttributes = System.IO.File.GetAttributes(ReadMeName)
        System.IO.File.SetAttributes(ReadMeName, (attr1 Or System.IO.FileAttributes.ReadOnly))
        LogIncrement(ReadMeName)
        ProgressBar1.Value = 30
        ProgressBar1.Refresh()
        LabelIndicator.Text = "[ReadMe]を追加しました。"
        LabelIndicator.Refresh()

        LabelIndicator.Text = "専用基礎データの追加中。。。"
        LabelIndicator.Refresh()


        Dim FILESPATH As String = MacDir & "\FILES"
        If System.IO.Directory.Exists(FILESPATH) = False Then
            Directory.CreateDirectory(FILESPATH)
        End If

        ' Keeps the user's existing FILES data when this is a version-up reinstall of a
        ' non-AncientVer install that was not marked "Uninstalled". In every other case the user
        ' files below are overwritten with the bundled defaults.
        Dim SkipFILESOverwrite As Boolean = False
        If Not AncientVer And Re_Install And _Condition <> "Uninstalled" AndAlso
            RadioButton_ReInstallVerUP.Checked Then SkipFILESOverwrite = True
        If SkipFILESOverwrite = False Then
            Dim buf6 As String = My.Resources.UserADD
            Dim UserADDname As String = FILESPATH & "\UserADD.txt"
            IO.File.WriteAllText(UserADDname, buf6, utf16)
            LogIncrement(UserADDname)

            Dim buf6n As String = My.Resources.UserBrailleManJP
            Dim UserBrailleManJPname As String = FILESPATH & "\UserBrailleManJP.txt"
            IO.File.WriteAllText(UserBrailleManJPname, buf6n, utf16)
            LogIncrement(UserBrailleManJPname)

            Dim buf6o As String = My.Resources.UserBrailleModJP
            Dim UserBrailleModJPname As String = FILESPATH & "\UserBrailleModJP.txt"
            IO.File.WriteAllText(UserBrailleModJPname, buf6o, utf16)
            LogIncrement(UserBrailleModJPname)

            Dim buf7 As String = My.Resources.UserDic
            Dim UserDicname As String = FILESPATH & "\UserDic.txt"
            IO.File.WriteAllText(UserDicname, buf7, utf16)
            LogIncrement(UserDicname)

            Dim buf7n As String = My.Resources.UserUnits
            Dim UserUnitsname As String = FILESPATH & "\UserUnits.txt"
            IO.File.WriteAllText(UserUnitsname, buf7n, utf16)
            LogIncrement(UserUnitsname)

            Dim buf8 As String = My.Resources.UserWP3
            Dim UserWP3name As String = FILESPATH & "\UserWP3.txt"
            IO.File.WriteAllText(UserWP3name, buf8, utf16)
            LogIncrement(UserWP3name)

            Dim buf8h As String = My.Resources.UserWP3T
            Dim UserWP3Tname As String = FILESPATH & "\UserWP3T.txt"
            IO.File.WriteAllText(UserWP3Tname, buf8h, utf16)
            LogIncrement(UserWP3Tname)

            Dim buf8o As String = My.Resources.UserFonts
            Dim UserFontsname As String = FILESPATH & "\UserFonts.txt"
            IO.File.WriteAllText(UserFontsname, buf8o, utf16)
            LogIncrement(UserFontsname)

        End If

        ' The files with the "I" suffix are written on every install, whether or not the user
        ' files above were kept.
        Dim buf6I As String = My.Resources.UserADDI
        Dim UserADDnameI As String = FILESPATH & "\UserADDI.txt"
        IO.File.WriteAllText(UserADDnameI, buf6I, utf16)
        LogIncrement(UserADDnameI)

        Dim buf6nI As String = My.Resources.UserBrailleManJPI
        Dim UserBrailleManJPnameI As String = FILESPATH & "\UserBrailleManJPI.txt"
        IO.File.WriteAllText(UserBrailleManJPnameI, buf6nI, utf16)
        LogIncrement(UserBrailleManJPnameI)

        Dim buf6oI As String = My.Resources.UserBrailleModJPI
        Dim UserBrailleModJPnameI As String = FILESPATH & "\UserBrailleModJPI.txt"
        IO.File.WriteAllText(UserBrailleModJPnameI, buf6oI, utf16)
        LogIncrement(UserBrailleModJPnameI)

        Dim buf7I As String = My.Resources.UserDicI
        Dim UserDicnameI As String = FILESPATH & "\UserDicI.txt"
        IO.File.WriteAllText(UserDicnameI, buf7I, utf16)
        LogIncrement(UserDicnameI)

        Dim buf8I As String = My.Resources.UserWP3I
        Dim UserWP3nameI As String = FILESPATH & "\UserWP3I.txt"
        IO.File.WriteAllText(UserWP3nameI, buf8I, utf16)
        LogIncrement(UserWP3nameI)

        Dim buf8oI As String = My.Resources.UserFontsI
        Dim UserFontsnameI As String = FILESPATH & "\UserFontsI.txt"
        IO.File.WriteAllText(UserFontsnameI, buf8oI, utf16)
        LogIncrement(UserFontsnameI)

        Dim DESKPATH As String = MacDir & "\Descriptions"
        ' The Descriptions folder is logged only when this run creates it. The PDF inside it is
        ' overwritten every time.
        If Not My.Computer.FileSystem.DirectoryExists(DESKPATH) Then
            My.Computer.FileSystem.CreateDirectory(DESKPATH)
            LogIncrement(DESKPATH)
        End If
        Dim bufDoc0 As Byte() = My.Resources.RosettaDoc000_Calculator
        Dim RosettaDoc0Name As String = DESKPATH & "\RosettaDoc000_Calculator.pdf"
        System.IO.File.WriteAllBytes(RosettaDoc0Name, bufDoc0)
        LogIncrement(RosettaDoc0Name)

        ' Only runs when the custom-character option is checked. It places the .EUF and .TTE files
        ' in the per-user Windows EUDC folder, creating that folder if needed.
        If CheckBoxAddEUDC.Checked Then
            Dim strEudcFolder As String = Environment.GetFolderPath _
                (Environment.SpecialFolder.LocalApplicationData) & "\Microsoft\Windows\EUDC"
            If Not IO.Directory.Exists(strEudcFolder) Then
                IO.Directory.CreateDirectory(strEudcFolder)
                LogIncrement(strEudcFolder)
            End If

            ' Both font files are written between EUDC_Reset.Disabled and EUDC_Reset.Enabled, which
            ' runs even when a write fails.
            EUDC_Reset.Disabled()
            Try
            Dim bufEuf As Byte() = My.Resources.RosettaCalcTokuteiGaiji
            Dim strEUFName As String = strEudcFolder & "\RosettaCalcTokuteiGaiji.EUF"
            IO.File.WriteAllBytes(strEUFName, bufEuf)
            LogIncrement(strEUFName)

            Dim bufTte As Byte() = My.Resources.RosettaCalcTokuteiGaiji1
            Dim strTTEName As String = strEudcFolder & "\RosettaCalcTokuteiGaiji.TTE"
            IO.File.WriteAllBytes(strTTEName, bufTte)
            LogIncrement(strTTEName)
            Finally
                EUDC_Reset.Enabled()
            End Try

            ' When at least one font name is known, the first entry of EudcFonts is written into
            ' the font settings files. Every entry is then registered against the installed TTE
            ' file.
            If EudcFonts.Length > 0 Then
                Dim bufFont As String = My.Resources.UserTokuteiGaijiFont
                Dim UserTokuteiGaijiFontName As String = FILESPATH & "\UserTokuteiGaijiFont.txt"
                ' The font settings file is created from the resource only when missing, so an
                ' existing one is kept. SaveUserTokuteiGaijiFont is called in both cases.
                If Not IO.File.Exists(UserTokuteiGaijiFontName) Then
                    IO.File.WriteAllText(UserTokuteiGaijiFontName, bufFont, utf16)
                    LogIncrement(UserTokuteiGaijiFontName)
                End If
                SaveUserTokuteiGaijiFont(UserTokuteiGaijiFontName, EudcFonts(0))

                ' UserFonts.txt is updated only when it was rewritten during this run.
                ' UserFontsI.txt was always rewritten, so it is always updated.
                If SkipFILESOverwrite = False Then UserTokuteiGaijiFontNameReSet(FILESPATH & "\UserFonts.txt", EudcFonts(0))
                UserTokuteiGaijiFontNameReSet(FILESPATH & "\UserFontsI.txt", EudcFonts(0))


                ' Rebuilds the same path the TTE file was written to above, and passes that path
                ' with each font name to Settings.SaveToRegistryEUDC.
                Dim strTTEpath As String = Environment.GetFolderPath _
                    (Environment.SpecialFolder.LocalApplicationData) & "\Microsoft\Windows\EUDC\RosettaCalcTokuteiGaiji.TTE"
                For i As Integer = 0 To EudcFonts.Length - 1
                    Settings.SaveToRegistryEUDC(EudcFonts(i), strTTEpath)
                Next
            End If
        End If

        Dim buf9 As Byte() = My.Resources.RosettaGaijiLink
        Dim rGaijLinkName As String = rSelectedFullPath & "\RosettaGaijiLink.exe"
        IO.File.WriteAllBytes(rGaijLinkName, buf9)
        LogIncrement(rGaijLinkName)

        Dim buf10 As Byte() = My.Resources.RosettaExtra
        Dim rExtraPath As String = rSelectedFullPath & "\RosettaExtra.exe"
        IO.File.WriteAllBytes(rExtraPath, buf10)
        LogIncrement(rExtraPath)

        Dim buf11 As Byte() = My.Resources.MultiReStarter
        Dim rMultiPath As String = rSelectedFullPath & "\MultiReStarter.exe"
        IO.File.WriteAllBytes(rMultiPath, buf11)
        LogIncrement(rMultiPath)

        ' For a clean reinstall of an existing (non-AncientVer, not "Uninstalled") install, the
        ' saved settings file "<app>.config" is deleted. It lives in the same AppData company\app
        ' folder as MacDir.
        If Not AncientVer And Re_Install And _Condition <> "Uninstalled" AndAlso
            RadioButton_ReInstallClean.Checked Then
            Dim MyAppDataPath = System.IO.Path.Combine _
                (Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName)
            Dim saveDirPath As String = System.IO.Path.Combine(MyAppDataPath, MyAppName)
            Dim saveFilePath As String = saveDirPath & "\" & MyAppName & ".config"

            If IO.File.Exists(saveFilePath) Then
                My.Computer.FileSystem.DeleteFile(saveFilePath)
            End If
        End If

        ProgressBar1.Value = 70
        ProgressBar1.Refresh()

        ' These start empty and are passed to MakeShortCut. Whatever they hold afterwards is
        ' substituted into the delete-script placeholders EX_SHORTCUT1 to EX_SHORTCUT6.
        Dim MacProdShortCutUnins As String = ""
        Dim MacProdShortCutTOOLsStartMenu As String = ""
        Dim MacProdShortCutStartMenuMyFolder As String = ""
        Dim MacProdShortCutDeskTop As String = ""
        Dim MacProdShortCutQuickLaunch As String = ""
        Dim MacProdShortCutStartUp As String = ""
        Dim MacProdShortCutUninsFull As String = ""
        Dim MacProdShortCutTOOLsFull As String = ""

        Dim rProgramsStartMenuFolderPath As String = Environment.GetFolderPath _
            (Environment.SpecialFolder.Programs)

        LabelIndicator.Text = "スタートメニューの「すべてのプログラム」内に [ brabetro's software ] フォルダを設置しています。"
        LabelIndicator.Refresh()
        ' Steps the bar from 70 up to 73 while the Start menu folders are prepared.
        ProgressBar1.Value += 1
        ProgressBar1.Refresh()

        Dim MacProdStartMenuMyFolderPath As String = rProgramsStartMenuFolderPath & "\" & Application.CompanyName
        Dim MacProdStartMenuTOOLsFolderPath As String = rProgramsStartMenuFolderPath & "\" & Application.CompanyName & "\[TOOLs]"
        ProgressBar1.Value += 1
        ProgressBar1.Refresh()

        If Not IO.Directory.Exists(MacProdStartMenuMyFolderPath) Then
            IO.Directory.CreateDirectory(MacProdStartMenuMyFolderPath)
        End If
        If Not Win8L Then   '限定処理　Win8L("Toggles")は[TOOLs]フォルダが作成できないため
            If Not IO.Directory.Exists(MacProdStartMenuTOOLsFolderPath) Then
                IO.Directory.CreateDirectory(MacProdStartMenuTOOLsFolderPath)
            End If
            ' The TOOLs folder path is logged only in this branch. On Win8L no such folder is
            ' created.
            LogText &= Chr(13) & Chr(10) & MacProdStartMenuTOOLsFolderPath
        End If
        ProgressBar1.Value += 1
        ProgressBar1.Refresh()

        ' The bar jumps to 75 only when at least one main-shortcut option is checked.
        If CheckBoxMainShortCutStartMenuAllPrograms.Checked Or CheckBoxMainShortCutStartMenuMyFolder.Checked Or CheckBoxMainShortCutDeskTop.Checked Or CheckBoxMainShortCutQuickLaunch.Checked Or CheckBoxMainShortCutStartUp.Checked Then
            ProgressBar1.Value = 75
            ProgressBar1.Refresh()
            LabelIndicator.Text = "インストール・オプションで指定したショートカットを追加しています。。。"
            LabelIndicator.Refresh()
        End If

        ' The fourth argument is the user's checkbox choice for each main shortcut, while the
        ' TOOLs shortcuts below always pass True.
        MakeShortCut(MacProdStartMenuMyFolderPath, InstalledMainPath, True, CheckBoxMainShortCutStartMenuMyFolder.Checked, MacProdShortCutStartMenuMyFolder, False)
        If CheckBoxMainShortCutStartMenuMyFolder.Checked Then
            ProgressBar1.Value = 80
            ProgressBar1.Refresh()
            LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に" & Chr(13) & Chr(10) & "当アプリ本体へのショートカットを追加しました。"
            LabelIndicator.Refresh()
        End If

        If Not Win8L Then   '限定処理　Win8L("Toggles")は[TOOLs]フォルダが作成できないため
            MakeShortCut(MacProdStartMenuTOOLsFolderPath, rTOOLsPath, True, True, MacProdShortCutTOOLsStartMenu, False)
        Else
            MakeShortCut(MacProdStartMenuMyFolderPath, rTOOLsPath, True, True, MacProdShortCutTOOLsStartMenu, False)
        End If

        ' These full executable paths, not shortcut paths, become the ModifyPath and
        ' UninstallString uninstall values.
        MacProdShortCutUninsFull = rUnistallerPath
        MacProdShortCutTOOLsFull = rTOOLsPath
        ProgressBar1.Value = 85
        ProgressBar1.Refresh()
        LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に" & Chr(13) & Chr(10) & "[TOOLs] へのショートカットを追加しました。"
        LabelIndicator.Refresh()

        ' The All Programs shortcut is returned through MacProdShortCutUnins, which fills the
        ' EX_SHORTCUT3 placeholder in the delete script.
        MakeShortCut(rProgramsStartMenuFolderPath, InstalledMainPath, False, CheckBoxMainShortCutStartMenuAllPrograms.Checked, MacProdShortCutUnins, False)
        If CheckBoxMainShortCutStartMenuAllPrograms.Checked Then
            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
            LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の直下に、当アプリ本体のショートカットを追加しました。"
            LabelIndicator.Refresh()
        End If

        Dim DeskTopFolderPath As String = Environment.GetFolderPath _
            (Environment.SpecialFolder.DesktopDirectory)
        MakeShortCut(DeskTopFolderPath, InstalledMainPath, False, CheckBoxMainShortCutDeskTop.Checked, MacProdShortCutDeskTop, True)
        If CheckBoxMainShortCutDeskTop.Checked Then
            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
            LabelIndicator.Text = "当アプリ本体へのショートカットを、デスクトップに追加しました。"
            LabelIndicator.Refresh()
        End If

        Dim QuickLaunchFolderPath As String = Environment.GetFolderPath _
                (Environment.SpecialFolder.ApplicationData) & "\Microsoft\Internet Explorer\Quick Launch"
        ' A Quick Launch shortcut is attempted only when that folder already exists. Otherwise
        ' MacProdShortCutQuickLaunch stays empty.
        If IO.Directory.Exists(QuickLaunchFolderPath) Then
            MakeShortCut(QuickLaunchFolderPath, InstalledMainPath, False, CheckBoxMainShortCutQuickLaunch.Checked, MacProdShortCutQuickLaunch, False)
            If CheckBoxMainShortCutQuickLaunch.Checked Then
                ProgressBar1.Value += 1
                ProgressBar1.Refresh()
                LabelIndicator.Text = "当アプリ本体へのショートカットを、クイック起動に追加しました。"
                LabelIndicator.Refresh()
            End If
        End If

        Dim StartUpFolderPath As String = Environment.GetFolderPath _
                (Environment.SpecialFolder.Startup)
        MakeShortCut(StartUpFolderPath, InstalledMainPath, False, CheckBoxMainShortCutStartUp.Checked, MacProdShortCutStartUp, False)
        If CheckBoxMainShortCutStartUp.Checked Then
            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
            LabelIndicator.Text = "当アプリ本体へのショートカットを、スタートアップに追加しました。"
            LabelIndicator.Refresh()
        End If
        ProgressBar1.Value = 90
        ProgressBar1.Refresh()
        LabelIndicator.Text = "設置作業を終了中です。。。"
        LabelIndicator.Refresh()
        'Logの記録
        Dim rInstDate2 As DateTime = IO.Directory.GetCreationTime(MacDir)
        LogText = rInstDate2.ToString & LogText
        Dim lpath1 As String = Environment.GetFolderPath _
            (Environment.SpecialFolder.ApplicationData) & "\" & Application.CompanyName & "\" & MyAppName & "_InstalledLog.txt"
        ' The previous log was made read-only, so its flag is cleared before deletion. The new log
        ' is written as UTF-16 and locked again.
        If System.IO.File.Exists(lpath1) Then
            Dim attr As System.IO.FileAttributes =
                        System.IO.File.GetAttributes(lpath1)
            If (attr And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly Then
                System.IO.File.SetAttributes(lpath1,
                     attr And (Not System.IO.FileAttributes.ReadOnly))
            End If
            System.IO.File.Delete(lpath1)
        End If
        Dim sw1 As New System.IO.StreamWriter(lpath1, False, System.Text.Encoding.Unicode)
        sw1.Write(LogText)
        sw1.Close()
        Dim attr3 As System.IO.FileAttributes = System.IO.File.GetAttributes(lpath1)
        System.IO.File.SetAttributes(lpath1, (attr3 Or System.IO.FileAttributes.ReadOnly))

        ' Resolves to the same file as rDeleteScriptName: it sits next to the app folder, not
        ' inside it, so deleting the app folder leaves the script behind.
        Dim lstr As String = TextBoxProgramFiles.Text & "\" & Application.CompanyName &
            "\" & MyAppName & "_DeleteScript.vbs"
        If AncientVer Then
            If IO.File.Exists(lstr) Then
                IO.File.Delete(lstr)
            End If
        End If

        ' Fills the script template by plain text replacement. The "**********" marker becomes the
        ' app name, and each EX_ marker becomes a path collected above. EX_FOLDERNAME is replaced
        ' only when not Win8L.
        Dim DeleteScript As String = My.Resources.ScriptBase
        DeleteScript = DeleteScript.Replace("**********", MyAppName)
        If Not Win8L Then
            DeleteScript = DeleteScript.Replace("EX_FOLDERNAME", rProgramsStartMenuFolderPath & "\" & Application.CompanyName & "\[TOOLs]")
        End If
        DeleteScript = DeleteScript.Replace("EX_SHORTCUT1", MacProdShortCutTOOLsStartMenu)
        DeleteScript = DeleteScript.Replace("EX_SHORTCUT2", MacProdShortCutStartMenuMyFolder)
        DeleteScript = DeleteScript.Replace("EX_SHORTCUT3", MacProdShortCutUnins)
        DeleteScript = DeleteScript.Replace("EX_SHORTCUT4", MacProdShortCutDeskTop)
        DeleteScript = DeleteScript.Replace("EX_SHORTCUT5", MacProdShortCutQuickLaunch)
        DeleteScript = DeleteScript.Replace("EX_SHORTCUT6", MacProdShortCutStartUp)

        ' The second argument False makes the writer overwrite any existing script, and the text
        ' is encoded as UTF-16.
        Dim sw As New System.IO.StreamWriter(lstr, False, System.Text.Encoding.Unicode)
        sw.Write(DeleteScript)
        sw.Close()

        ' For AncientVer installs, the app's registry data is removed before new values are
        ' written.
        If AncientVer Then Settings.DeleteMyAppRegistry()
        Dim rInstDate As DateTime = DateTime.Now
        Dim rifText As String = ""

        Dim tmpCondition As String = ""
        ' The condition resets to "Trial" for a first install with no stored condition, an
        ' AncientVer install, or a reinstall after uninstall. Otherwise the stored condition
        ' carries over.
        If _Condition = "" Or AncientVer Or (Not AncientVer And Re_Install _
            And _Condition = "Uninstalled") Then
            tmpCondition = "Trial"
        Else
            tmpCondition = _Condition
        End If
        ' If the registry key already exists, the stored install date is validated and the trial
        ' time is recomputed. Otherwise this is treated as a fresh registration, and a 30-day
        ' message is shown.
        If Settings.regkeyExist() = True Then
            Dim rInstallDate As DateTime
            Dim strElapsed As String = ""
            Dim error01 As Boolean = False
            Try
                ' If _InstDate cannot be converted to a date, a warning is shown and error01 is
                ' set, which forces the "HACKED" condition below.
                rInstallDate = CDate(_InstDate)
            Catch ex As Exception
                MessageBox.Show( _
                    "インストーラは不正行為を検出しました。",
                   MyAppName & " のインストール",
                   MessageBoxButtons.OK,
                   MessageBoxIcon.Exclamation)
                error01 = True
            End Try

            If error01 = True Or _Condition = "HACKED" Then
                tmpCondition = "HACKED"
                rifText = Chr(13) & Chr(10) & _
                         "ただしインストーラは異常を検知しており" & Chr(13) & Chr(10) & _
                         "当アプリ本体は利用不可となります。"
            Else
                ' An "Activated" condition is kept as is; no trial time is computed for it.
                If tmpCondition = "Activated" Then
                    rifText = Chr(13) & Chr(10) & _
                         "ご登録状況は保護されています。" & Chr(13) & Chr(10) & _
                         "当アプリをご愛用くださり、誠にありがとうございます。"
                Else
                    Dim Elapsed As System.TimeSpan = System.TimeSpan.FromDays(30)
                    ' Remaining time is 30 days minus the time since the stored install date.
                    ' Installed 10.5 days ago gives 19.5 days, shown as 19 days and 12 hours.
                    ' Installed 29.9 days ago gives about 2.4 hours, so Days is 0 and the text
                    ' switches to 2 hours and 24 minutes.
                    Elapsed -= DateTime.Now - rInstallDate
                    strElapsed = ""
                    ' When no time remains, strElapsed stays empty, and the branches below mark
                    ' the condition "FINISHED" instead.
                    If Elapsed.TotalDays > 0 Then
                        If Elapsed.Days = 0 And Elapsed.Hours > 0 Then
                            strElapsed = Elapsed.Hours.ToString & " 時間と " & Elapsed.Minutes.ToString & " 分"
                        Else
                            strElapsed = Elapsed.Days.ToString & " 日と " & Elapsed.Hours.ToString & " 時間"
                        End If
                    End If
                    If _InstDate = "" Then
                        If Elapsed.TotalDays <= 0 Then
                            tmpCondition = "FINISHED"
                            rifText = Chr(13) & Chr(10) & _
                             "ただし試用期間はすでに満了していますので" & Chr(13) & Chr(10) & _
                             "当アプリ本体は実質的に利用不可となります。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                             "なお関連ツールは現在も利用可能で" & Chr(13) & Chr(10) & _
                             "シェアウェア登録やアンインストール等の必要な処理が可能です。"
                        Else
                            rifText = "試用期間は【残り " & strElapsed & " 】です。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                             "制限は日数だけで、機能上の制限はありません。" & Chr(13) & Chr(10) & _
                             "当アプリの機能をフルにお楽しみください。" & Chr(13) & Chr(10) & _
                             "ご利用ありがとうございます。"
                        End If
                    Else
                        ' The stored date text must equal the parsed date formatted back with
                        ' ToString. Any difference in the text, even for the same moment, sets the
                        ' condition to "HACKED".
                        If _InstDate = rInstallDate.ToString Then
                            If Elapsed.TotalDays <= 0 Then
                                tmpCondition = "FINISHED"
                                rifText = Chr(13) & Chr(10) & _
                                 "ただし試用期間はすでに満了していますので" & Chr(13) & Chr(10) & _
                                 "当アプリ本体は実質的に利用不可となります。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                                 "なお関連ツールは現在も利用可能で" & Chr(13) & Chr(10) & _
                                 "シェアウェア登録やアンインストール等の必要な処理が可能です。"
                            Else
                                rifText = "試用期間は【残り " & strElapsed & " 】です。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                                 "制限は日数だけで、機能上の制限はありません。" & Chr(13) & Chr(10) & _
                                 "当アプリの機能をフルにお楽しみください。" & Chr(13) & Chr(10) & _
                                 "ご利用ありがとうございます。"
                            End If
                        Else
                            tmpCondition = "HACKED"
                            rifText = Chr(13) & Chr(10) & _
                                     "ただしインストーラは異常を検知しており" & Chr(13) & Chr(10) & _
                                     "当アプリ本体は利用不可となります。"
                        End If
                    End If

                End If
                ' Path, version and update time are written only outside the "HACKED" branch. The
                ' condition at 598 is written in every case where the key already exists.
                Settings.SaveToRegistrySTR("00_Installed AppPath", rSelectedFullPath & "\" & MyAppName & ".exe")
                Settings.SaveToRegistrySTR("03_Latest Version", _LatestVer)
                Settings.SaveToRegistrySTR("04_Latest Update", rInstDate.ToString)
            End If
            Settings.SaveToRegistrySTR("99_Condition", tmpCondition)
        Else
            Settings.SaveToRegistrySTR("00_Installed AppPath", rSelectedFullPath & "\" & MyAppName & ".exe")
            Settings.SaveToRegistrySTR("03_Latest Version", _LatestVer)
            Settings.SaveToRegistrySTR("99_Condition", tmpCondition)
            ' A serial is generated for AncientVer installs or when none is stored. An existing
            ' serial is kept otherwise, together with its installed date.
            If AncientVer Or _SerialNo = "" Then
                Dim rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
                Dim rndBytes(3) As Byte
                rng.GetBytes(rndBytes)
                ' Takes 4 random bytes and masks off the sign bit, giving 0 to 7FFFFFFF.
                ' Nine-digit hex always starts with 0, so Substring(1, 8) keeps eight hex digits.
                ' For example, &H1A2B3C4D formats as "01a2b3c4d" and becomes "1a2b3c4d".
                Dim n As Integer = BitConverter.ToInt32(rndBytes, 0) And &H7FFFFFFF
                Dim nn As String = n.ToString("x9")
                _SerialNo = "【 " & MyAppName & "_" & rInstDate2.ToString & "-" & nn.Substring(1, 8) & " 】"
                Settings.SaveToRegistrySTR("01_Installed Date", rInstDate2.ToString)
                Settings.SaveToRegistrySTR("02_Serial Number", _SerialNo)
            End If

            rifText = "試用期間は只今より【３０日間】です。" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                     "制限は日数だけで、機能上の制限はありません。" & Chr(13) & Chr(10) & _
                     "当アプリの機能をフルにお楽しみください。" & Chr(13) & Chr(10) & _
                     "ご利用ありがとうございます。"
        End If

        ProgressBar1.Value = 95
        ProgressBar1.Refresh()
        LabelIndicator.Text = "アンインストール用の情報をレジストリに保存しています。"
        LabelIndicator.Refresh()

        Dim HalfPath1 As String = System.Reflection.Assembly.GetExecutingAssembly.Location
        Dim rVersionString As String = MyAppName & "   (version " & _LatestVer & ")"

        ' The value names below are the standard entries read by the Windows installed-programs
        ' list. The major and minor versions are written as DWORDs, the rest as strings.
        Settings.SaveToRegistryUNinstallerDWORD("VersionMajor", fvi.ProductMajorPart)
        Settings.SaveToRegistryUNinstallerDWORD("VersionMinor", fvi.ProductMinorPart)
        Settings.SaveToRegistryUNINSTALLER("InstallLocation", rSelectedFullPath)
        Settings.SaveToRegistryUNINSTALLER("DisplayIcon", InstalledMainPath & ",0")
        Settings.SaveToRegistryUNINSTALLER("Publisher", Application.CompanyName)
        Settings.SaveToRegistryUNINSTALLER("ModifyPath", MacProdShortCutTOOLsFull)
        Settings.SaveToRegistryUNINSTALLER("InstallSource", HalfPath1)
        Settings.SaveToRegistryUNINSTALLER("Readme", ReadMeName)
        ' Strips slashes from the culture's short date, so a year/month/day format becomes digits
        ' only. Other separators are left in place.
        Settings.SaveToRegistryUNINSTALLER("InstallDate", rInstDate.ToShortDateString.Replace("/", ""))
        Settings.SaveToRegistryUNINSTALLER("DisplayName", rVersionString)
        Settings.SaveToRegistryUNINSTALLER("DisplayVersion", fvi.ProductVersion.ToString)
        Settings.SaveToRegistryUNINSTALLER("UninstallString", MacProdShortCutUninsFull)
        Settings.SaveToRegistryUNINSTALLER("URLUpdateInfo", "https://software.example")
        Settings.SaveToRegistryUNINSTALLER("URLInfoAbout", "https://software.example/Overview/RosettaCalc.html")
        Settings.SaveToRegistryUNINSTALLER("HelpLink", "https://software.example/Overview/RosettaCalc.html")
        ProgressBar1.Value = 99
        ProgressBar1.Refresh()
        ProgressBar1.Value = 100
        ProgressBar1.Refresh()
        LabelIndicator.Text = "インスートル完了：　" & rInstDate.ToString
        LabelIndicator.Refresh()

        Label14.Text = "インストールが終了しました。"
        Label14.Refresh()
        LabelBeginTime.Text = LabelBeginTime.Text & Chr(13) & Chr(10) & _
            "インスートル終了：　" & rInstDate.ToString
        LabelBeginTime.Refresh()
        Me.Refresh()
        ' Holds the finished status on screen for one second before the modal message box appears.
        ' The form does not respond during this time.
        System.Threading.Thread.Sleep(1000)

        ' Re_Install only selects between the install and reinstall wording. The condition text
        ' built above is appended in both cases.
        If Re_Install = False Then
            MessageBox.Show( _
            "おめでとうございます。" & Chr(13) & Chr(10) & _
             "[ " & MyAppName & " ] のインストールが正常に終了しました。" & Chr(13) & Chr(10) & _
             rifText, _
            "インストール成功", _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Information)
        Else
            MessageBox.Show( _
            "おめでとうございます。" & Chr(13) & Chr(10) & _
             "[ " & MyAppName & " ] の再インストールが正常に終了しました。" & Chr(13) & Chr(10) & _
             rifText, _
            "再インストール成功", _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Information)
        End If
        Installed = True

        If CheckBoxAddEUDC.Checked Then
            Dim msg2 As String = "なお「特定外字を追加」のご指定により" & Chr(13) & Chr(10) & _
                        "外字の表示用に字形を登録した「外字ファイル」も" & Chr(13) & Chr(10) & _
                        "所定の場所にインストールされました。"
            Dim msg3 As String = "外字ファイルはフォントにリンクさせることで有効化されます。" & Chr(13) & Chr(10) & _
                        "フォントへのリンクは設定画面からもおこなうことができます。"
            ' When a font link was registered, the generic activation text is replaced by one
            ' naming the first linked font.
            If EudcFonts.Length > 0 Then
                msg3 = "特定外字と [ " & EudcFonts(0) & " ] フォントとの" & Chr(13) & Chr(10) & _
                        "リンクの設定も追加されました。" & Chr(13) & Chr(10) & _
                        "当アプリ本体にて、特定外字の表示を一度ご確認ください。" & Chr(13) & Chr(10) & _
                        "（外字リンクの設定は設定画面からも起動できます。）"
            End If

            Dim msg4 As String = "特定外字の表示を事前に確認するために" & Chr(13) & Chr(10) & _
                        "外字リンク用のサブアプリを起動しますか？"
            Dim result As System.Windows.Forms.DialogResult = _
                MessageBox.Show(msg2 & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                                msg3 & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                                msg4, "追加情報：外字ファイルの有効化について", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If (result = System.Windows.Forms.DialogResult.Yes) Then
                Dim args As String = "RosettaGaijiLink"
                ' Starts the link tool with a fixed argument and waits for it to exit, so this
                ' method does not return until the user closes that tool.
                Dim p As System.Diagnostics.Process = _
                    System.Diagnostics.Process.Start(rGaijLinkName, args)
                p.WaitForExit()
            End If
        End If
    End Sub
End Class
