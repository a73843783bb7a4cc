Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "外字エディタ"

    ''' <summary>
    ''' True while the EUDC editor runs: the user is told and the editor is brought forward, so the
    ''' caller leaves its settings alone.
    ''' </summary>
    Private Function EUDCeditCheck() As Boolean
        If Not EUDCexitCheck(False) Then Return False
        MessageBox.Show("先に外字エディタを終了させてください。" & vbCrLf &
                        "外字エディタの起動中は精度や色を変更できません。" & vbCrLf & vbCrLf &
                        "起動中の外字エディタに切り替えます。",
                        "外字エディタが起動中です", MessageBoxButtons.OK, MessageBoxIcon.Information)
        EUDCexitCheck(True)
        Return True
    End Function

    Private Sub EUDCeditExecute()
        Process.Start("eudcedit.exe")
    End Sub

    Private Sub Button_EUDCedit1_Click(sender As Object, e As EventArgs) Handles Button_EUDCedit1.Click

        ' EUDCEDIT is running?
        If EUDCeditCheck() = True Then Exit Sub

        ' The size written is the slider's, so any even size the slider allows can be used.
        SettingColors()

        SaveToRegistryEUDCEDITbmp("BitmapSize", TrackBar1.Value)
        System.Threading.Thread.Sleep(500)

        EUDCeditExecute()

    End Sub

    Private Sub CheckBox_PitchReCover_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBox_PitchReCover.CheckStateChanged
        Select Case CheckBox_PitchReCover.CheckState
            Case CheckState.Checked
                CheckBox_PitchReCover.Text = "当アプリの終了時、可能であれば標準値（64×64）に戻す"
            Case CheckState.Indeterminate
                CheckBox_PitchReCover.Text = "当アプリの終了時、外字エディタの終了を待って標準値（64×64）に戻す"
            Case CheckState.Unchecked
                CheckBox_PitchReCover.Text = "当アプリの終了時、精度を標準値（64×64）に戻さない"
        End Select
    End Sub

#End Region

#Region "規定リンクの外字ファイル名の変更"

    ''' <summary>
    ''' The .TTE file to rename: the one that the default link names, or the one chosen in ListBox_F.
    ''' Empty while there is none.
    ''' </summary>
    Private Function SystemEUDCfileTarget() As String
        If RadioButton_SysFontsEudcRegistry.Checked Then
            If File.Exists(Label_SystemDefaultEUDCFont.Text) Then Return Label_SystemDefaultEUDCFont.Text
        ElseIf ListBox_F.SelectedItem IsNot Nothing Then
            Dim found As String() = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.Fonts), ListBox_F.SelectedItem.ToString & ".TTE", SearchOption.AllDirectories)
            If found.Length > 0 Then Return found(0)
        End If
        Return ""
    End Function

    Private Sub RadioButton_SysFontsEudc_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_SysFontsEudcRegistry.CheckedChanged, RadioButton_SysFontsEudcFiles.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        TextBoxSystemEUDCfileName.Text = Path.GetFileNameWithoutExtension(SystemEUDCfileTarget())
    End Sub

    Private Sub ListBox_F_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_F.SelectedIndexChanged
        If ListBox_F.SelectedItem Is Nothing Then Exit Sub
        RadioButton_SysFontsEudcFiles.Checked = True
        TextBoxSystemEUDCfileName.Text = ListBox_F.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Same checks as TextBox_ReName: the button is on only for a new, valid base name.
    ''' </summary>
    Private Sub TextBoxSystemEUDCfileName_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSystemEUDCfileName.TextChanged
        ButtonSystemEUDCfileReName.Enabled = False
        Dim target As String = SystemEUDCfileTarget()
        If target = "" Then Exit Sub
        If TextBoxSystemEUDCfileName.Text = "" Then
            MessageBox.Show("ファイル名がありません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf TextBoxSystemEUDCfileName.Text.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Or
               TextBoxSystemEUDCfileName.Text.Contains(".") Then
            MessageBox.Show("ファイル名に使用できない文字が使われています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ButtonSystemEUDCfileReName.Enabled = (TextBoxSystemEUDCfileName.Text <> Path.GetFileNameWithoutExtension(target))
        End If
    End Sub

    ''' <summary>
    ''' Renames the .TTE and its .EUF, and points every link that named the old file at the new one.
    ''' </summary>
    Private Sub ButtonSystemEUDCfileReName_Click(sender As Object, e As EventArgs) Handles ButtonSystemEUDCfileReName.Click
        CheckEUDCeditWorking()

        Dim oldTTE As String = SystemEUDCfileTarget()
        If oldTTE = "" Then Exit Sub
        Dim newTTE As String = Path.Combine(Path.GetDirectoryName(oldTTE), TextBoxSystemEUDCfileName.Text & Path.GetExtension(oldTTE))
        Dim oldEUF As String = Path.ChangeExtension(oldTTE, ".EUF")
        Dim newEUF As String = Path.ChangeExtension(newTTE, ".EUF")
        If File.Exists(newTTE) Or File.Exists(newEUF) Then
            MessageBox.Show("先に同じ名前のファイルがあります。" & vbCrLf & "処理はキャンセルされました。", "名前の変更", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If MessageBox.Show(Path.GetFileNameWithoutExtension(oldTTE) & "　→　" & TextBoxSystemEUDCfileName.Text & vbCrLf & vbCrLf &
                           "外字ファイルの名前を変更してよろしいですか？", "名前の変更",
                           MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.OK Then
            MessageBox.Show("名前の変更はキャンセルされました。", "処理不成立", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        EUDC_Reset.Disabled()
        Try
            File.Move(oldTTE, newTTE)
            If File.Exists(oldEUF) Then File.Move(oldEUF, newEUF)
            Dim keys() As String = {}
            Dim files() As String = {}
            LoadFromRegistryEUDC_ALL(keys, files)
            For i As Integer = 0 To keys.Length - 1
                If files(i) IsNot Nothing AndAlso files(i).ToLower = oldTTE.ToLower Then SaveToRegistryEUDC(keys(i), newTTE)
            Next
        Finally
            EUDC_Reset.Enabled()
        End Try

        GetEUDC_Linkage()
        Get_FontsTTE()
        MessageBox.Show("外字ファイルの名前を変更しました。", "処理完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#Region "Ａ・Ｂ間のファイル操作"

    Private Sub RadioButtons_Operation_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton_CopyA.CheckedChanged, RadioButton_CopyB.CheckedChanged, RadioButton_DeleteA.CheckedChanged, RadioButton_DeleteB.CheckedChanged,
        RadioButton_Install.CheckedChanged, RadioButton_InstallALL.CheckedChanged, RadioButton_MoveAtoB.CheckedChanged, RadioButton_MoveBtoA.CheckedChanged,
        RadioButton_ReNameA.CheckedChanged, RadioButton_ReNameB.CheckedChanged, RadioButton_Save.CheckedChanged, RadioButton_SaveALL.CheckedChanged
        If CType(sender, RadioButton).Checked Then RadioControl()
    End Sub

    ''' <summary>
    ''' Folder A is the per-user EUDC folder or the Fonts folder.
    ''' </summary>
    Private Sub RadioButton_A_Folder_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_EUDCFolder.CheckedChanged, RadioButton_FontsFolder.CheckedChanged
        ' Form1_Load gives Label_A its first folder; until then the designer's Checked is kept.
        If Not Initialized OrElse Not CType(sender, RadioButton).Checked Then Exit Sub
        If RadioButton_FontsFolder.Checked Then
            Label_A.Tag = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
        Else
            Label_A.Tag = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Microsoft\Windows\EUDC"
        End If
        FolderLabel_Visualize(Label_A)
        Get_EUDCfiles(Label_A, ListBox_A)

        SameFolderCheck()
    End Sub

    ''' <summary>
    ''' With A and B in one folder, the operations between them are turned off.
    ''' </summary>
    Private Sub SameFolderCheck()
        Dim dirA As String = Label_A.Tag.ToString
        Dim dirB As String = Label_B.Tag.ToString
        If IO.File.Exists(dirA) Then dirA = Path.GetDirectoryName(dirA)
        If IO.File.Exists(dirB) Then dirB = Path.GetDirectoryName(dirB)
        Dim between As Boolean = (dirA <> dirB)
        For Each rb As RadioButton In {RadioButton_Save, RadioButton_SaveALL, RadioButton_MoveAtoB, RadioButton_Install, RadioButton_InstallALL, RadioButton_MoveBtoA}
            rb.Enabled = between
        Next
    End Sub

#End Region

End Class
