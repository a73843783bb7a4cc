' Runs a launcher window that offers four related tools of the application and carries out the one
' the user picks. On load it fills labels and link targets from MyAppName, reads install values
' from the registry through Settings, and records in Win7V whether Windows reports version 6.0 or
' 6.1. Radio buttons or single clicks on pictures choose a tool, and OK or a double-click on a
' picture runs Proc3 through Proc6. Each of these starts another program, the Control Panel or a
' text file, and then exits or waits. SetShieldIcon, with the SendMessage import, shows the
' elevation shield on OK only while the uninstall choice is selected.
Imports System.Security.Principal
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Namespace JalraNixTOOL
Public Class Form1
    Public MyAppName As String = "JalraNix"
    ''' <summary>
    ''' Holds the folder of the running executable; Proc3 and Proc4 build the paths to Recycler.exe
    ''' and Uninstall.exe from it.
    ''' </summary>
    Private myAppFolder As String = My.Application.Info.DirectoryPath
    ''' <summary>	'初期化完了時に[ True ]
    ''' </summary>
    Dim Initialized As Boolean = False
    ''' <summary>
    ''' Set again on every call of Proc5 or Proc6, so it holds whichever text file was opened last.
    ''' </summary>
    Dim TextsBasePath As String = ""
    Dim AppRoamPath As String = ""
    Dim _InstPath As String = ""
    Dim _InstDate As String = ""
    Dim _SerialNo As String = ""
    Dim _RegistKey As String = ""
    Dim _Condition As String = ""
    ''' <summary>
    ''' Holds "7" or "Vista" when Load detects Windows 6.1 or 6.0, and stays empty otherwise; Proc4
    ''' uses it to decide how to uninstall.
    ''' </summary>
    Dim Win7V As String = ""


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "TOOLs : " & MyAppName & " の関連ツール起動ランチャー"
        Label1.Text = "ご利用の [ " & MyAppName & " ] の関連ツールを起動できます。"
        LabelLabel.Text = "【 " & MyAppName & " 】 をご利用いただき、ありがとうございます。"
        ' Both ReadMe.txt and TermsOfUse.txt are looked up in this per-user roaming folder,
        ' AppData\CompanyName\JalraNix.
        AppRoamPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName + "\" + MyAppName)

        ' The first two arguments mark which characters of the label are clickable; the third is
        ' stored as LinkData, and LinkLabelS_LinkClicked reads it back to open the target.
        LinkLabel1.Links.Add(0, 10, "https://dl.example/")
        LinkLabel2.Links.Add(0, 2, "https://dl.example/Overview/" + MyAppName + ".html")
        LinkLabel3.Links.Add(0, 2, "https://dl.example/Details/" + MyAppName + "_Detail.html")
        LinkLabel4.Links.Add(0, 3, "https://dl.example/About/co-operation.html")

        Dim ApplicationDataFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Dim MyAppPath As String = Path.Combine(Path.Combine(ApplicationDataFolder, Application.CompanyName), MyAppName)
        Dim MyAppFolderWriteTime As Date = Directory.GetCreationTime(MyAppPath)

        ' When the key exists, the five named values are loaded into the underscore fields;
        ' otherwise an order error is shown and the application is asked to exit.
        If Settings.regkeyExist() Then
            Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
            Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
            Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
            Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
            Settings.LoadFromRegistrySTR("99_Condition", _Condition)
        Else
            MessageBox.Show("処理の順番が間違っています。" & vbCrLf _
                                        & "当処理は終了します。", System.Windows.Forms.Application.ProductName & " 処理順序エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Application.Exit()
        End If

        RadioButton4.TextImageRelation = TextImageRelation.TextBeforeImage
        ' shieldBitmap is built by its field initializer before Load runs, so it is ready here.
        RadioButton4.Image = shieldBitmap
        Initialized = True

        Dim os As System.OperatingSystem = System.Environment.OSVersion
        '次に、プラットフォームが Win32NT か調べ
        If os.Platform = PlatformID.Win32NT Then
            'プラットフォームがWindows NT系かどうかを調べる
            'バージョンを調べる
            If os.Version.Major = 6 And (os.Version.Minor = 1 Or os.Version.Minor = 0) Then
                'Windows 7/Vista の場合
                If os.Version.Minor = 1 Then
                    Win7V = "7"
                Else
                    Win7V = "Vista"
                End If
                LabelMessage.Text = "コントロールパネル項目" & vbCrLf & "「プログラムの" & vbCrLf & "　アンインストールと変更」" & vbCrLf & "　　　経由で起動されます。"
                LabelMessage.BorderStyle = BorderStyle.FixedSingle
            End If
        End If
    End Sub

    Private Sub LinkLabelS_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked
        Dim clobj As LinkLabel = DirectCast(sender, LinkLabel)
        Dim target As String

        clobj.LinkVisited = True
        ' Only the first link is read; Load adds exactly one link to each of the four labels.
        target = clobj.Links.Item(0).LinkData.ToString
        ' A URL passed to Process.Start is opened by the shell's default handler for that scheme.
        System.Diagnostics.Process.Start(target)
    End Sub

    Private Sub RadioButtonS_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged, RadioButton5.CheckedChanged,
                                                                                    RadioButton4.CheckedChanged, RadioButton3.CheckedChanged
        ' Shared by four radio buttons; it fires for the one being unchecked and the one being
        ' checked, and each time the shield follows RadioButton4's current state.
        If RadioButton4.Checked Then
            SetShieldIcon(Me.ButtonOK, True)
        Else
            SetShieldIcon(Me.ButtonOK, False)
        End If
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Dim pp As Boolean = True
        ' Select Case True runs the first branch whose Checked value is True; if no radio button
        ' is checked, nothing runs.
        Select Case pp
            Case RadioButton3.Checked
                Proc3()
            Case RadioButton4.Checked
                Proc4()
            Case RadioButton5.Checked
                Proc5()
            Case RadioButton6.Checked
                Proc6()
        End Select
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Application.Exit()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        RadioButton3.Checked = True
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        RadioButton4.Checked = True
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        RadioButton5.Checked = True
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        RadioButton6.Checked = True
    End Sub

    Private Sub PictureBox3_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox3.DoubleClick
        ' A double-click raises Click first, so the matching radio button is checked and then the
        ' tool runs without waiting for OK.
        Proc3()
    End Sub

    Private Sub PictureBox4_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox4.DoubleClick
        Proc4()
    End Sub

    Private Sub PictureBox5_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox5.DoubleClick
        Proc5()
    End Sub

    Private Sub PictureBox6_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox6.DoubleClick
        Proc6()
    End Sub

    Private Sub Proc3()
        ' The launcher does not wait for the started program; it closes right after starting it.
        Dim form3 As Process = Process.Start(myAppFolder + "\Recycler.exe")
        Application.Exit()
    End Sub

    Private Sub Proc4()
        Dim form4 As Process
        If Win7V <> "" Then
            MessageBox.Show("Windows " + Win7V + " でのアンインストール（削除）は" & vbCrLf _
            & "コントロールパネルにある" & vbCrLf _
            & "「プログラムのアンインストールまたは変更」の画面から" & vbCrLf _
            & "ユーザーが選択しておこなう規定になっています。" & vbCrLf & "" & vbCrLf _
            & "この右下のＯＫボタンを押すと、コントロールパネルの" & vbCrLf _
            & "「プログラムのアンインストールまたは変更」の画面が開きます。" & vbCrLf & "" & vbCrLf _
            & "お手数ですが、表示される一覧から、今回の削除対象アプリ" & vbCrLf _
            & "[ " + MyAppName + " ] をお選びいただき、" & vbCrLf _
            & "一覧の上部に表示される「アンインストール」ボタン、" & vbCrLf _
            & "もしくは右クリックから「アンインストール」を選んで" & vbCrLf _
            & "削除処理へ進んでください。", _
           "Windows " + Win7V + " でのアンインストール", _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Information)
            ' On Vista and 7, after the notice is closed, Programs and Features opens and the user
            ' uninstalls from there instead of through Uninstall.exe.
            Process.Start("control.exe", "appwiz.cpl")
        Else
            form4 = Process.Start(myAppFolder + "\Uninstall.exe")
        End If
        Application.Exit()
    End Sub

    Private Sub Proc5()
        TextsBasePath = AppRoamPath + "\ReadMe.txt"
        ' The file is made read-only before it is opened, so the editor cannot save over it.
        ' When a process is returned, WaitForExit blocks this form until the editor closes. Then the attribute is reset.
        ' Normal also clears any other attributes the file had.
        File.SetAttributes(TextsBasePath, FileAttributes.ReadOnly)
        Try
            Dim editor5 As Process = Process.Start(TextsBasePath)
            If editor5 IsNot Nothing Then
                editor5.WaitForExit()
            End If
        Catch ex As System.ComponentModel.Win32Exception
            ' The exception's message is shown, and Finally still returns the file to Normal.
            MessageBox.Show(ex.Message, System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            File.SetAttributes(TextsBasePath, FileAttributes.Normal)
        End Try
    End Sub

    Private Sub Proc6()
        TextsBasePath = AppRoamPath + "\TermsOfUse.txt"
        ' Uses the same read-only guard and wait as Proc5, applied to TermsOfUse.txt.
        File.SetAttributes(TextsBasePath, FileAttributes.ReadOnly)
        Try
            Dim editor6 As Process = Process.Start(TextsBasePath)
            If editor6 IsNot Nothing Then
                editor6.WaitForExit()
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MessageBox.Show(ex.Message, System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            File.SetAttributes(TextsBasePath, FileAttributes.Normal)
        End Try
    End Sub

    Private Sub PictureBoxH0_Click(sender As Object, e As EventArgs) Handles PictureBoxH0.Click
        Process.Start("https://dl.example/Introduction/Tools.html")
    End Sub

    Private Sub PictureBoxH1_Click(sender As Object, e As EventArgs) Handles PictureBoxH1.Click
        ' Spaces are removed from the name before it goes into the page address; "JalraNix" has
        ' none, so it opens the same overview page as LinkLabel2.
        Process.Start("https://dl.example/Overview/" + MyAppName.Replace(" ", "") + ".html")
    End Sub

    Private shieldIcon As Icon = New Icon(SystemIcons.Shield, New Size(16, 16))
    Private shieldBitmap As Bitmap = shieldIcon.ToBitmap()

    Private Const BCM_FIRST As Integer = &H1600
    ''' <summary>
    ''' 0x1600 + 0xC gives 0x160C, the button message that turns the shield on or off.
    ''' </summary>
    Private Const BCM_SETSHIELD As Integer = (BCM_FIRST + &HC)

    ' Button の Flat Style を System にし、シールドアイコンを設定する。
    Public Shared Sub SetShieldIcon(ByVal targetButton As Button, ByVal showShield As Boolean)
        If targetButton Is Nothing Then
            Throw New ArgumentNullException("targetButton")
        End If

        ' Returns without any change on non-NT platforms and below major version 6, so callers may
        ' call it on any system.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then
            'Win32NTでなければ、処理を中止する
            Exit Sub
        End If

        If Environment.OSVersion.Version.Major < 6 Then
            'Windows Vista以上ではなければ、処理を中止する
            Exit Sub
        End If

        ' Win32 の Shield アイコンを設定するには Button などのコントロール の FlatStyle を System にする必要がある。
        targetButton.FlatStyle = FlatStyle.System

        ' HandleRef keeps the button alive for the length of the native call. Reading Handle
        ' creates the window handle if it does not exist yet. An lParam of 1 shows the shield and
        ' zero removes it.
        SendMessage(New HandleRef(targetButton, targetButton.Handle), CUInt(BCM_SETSHIELD), IntPtr.Zero, If(showShield, New IntPtr(1), IntPtr.Zero))

    End Sub

    ''' <summary>
    ''' Declares user32's SendMessage with pointer-sized wParam and lParam so that SetShieldIcon can
    ''' send the shield message.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
    Private Shared Function SendMessage(ByVal hWnd As HandleRef, ByVal Msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

End Class
End Namespace
