' Keeps the labels and enabled states of several three-state option check boxes consistent with
' one another, opens up to three color-list windows below this form, toggles the two panes of
' SplitContainer3, and runs a maintenance dialog for each of three color data files. Each
' maintenance routine works on a working file, a backup and an initial copy kept in one folder. It
' can restore the working file from either copy, or open it in the associated editor, then check
' and reload it, repeating the edit while the check reports problems. The check-box routines all
' route through CheckBoxWB_TextChanger, because that label depends on the other two states.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "セレクター連続表示関連、色一覧ボタン"

#Region "透過セレクター連続表示関連"
    ''' <summary>
    ''' Sets CheckBoxGD's label from its three states (Checked hue circle, Indeterminate linear,
    ''' Unchecked rectangle). It then refreshes CheckBoxWB's label and enables CheckBoxCW,
    ''' CheckBoxReverser and the two rotation controls only in the Checked state.
    ''' </summary>
    Private Sub CheckBoxGD_TextChanger()
        Select Case CheckBoxGD.CheckState
            Case CheckState.Checked
                CheckBoxGD.Text = "色相環"
            Case CheckState.Indeterminate
                CheckBoxGD.Text = "線型"
            Case CheckState.Unchecked
                CheckBoxGD.Text = "四角形"
        End Select

        ' Must run whenever GD changes, since the WB text is chosen from GD's state as well as its
        ' own.
        CheckBoxWB_TextChanger()

        If CheckBoxGD.CheckState = CheckState.Checked Then
            CheckBoxCW.Enabled = True
            ' CheckBoxBL additionally requires CheckBoxCW not to be Indeterminate;
            ' CheckBoxCW_TextChanger applies the same rule, so both paths agree. Example: GD
            ' Checked with CW Indeterminate leaves BL disabled.
            CheckBoxBL.Enabled = (CheckBoxCW.CheckState <> CheckState.Indeterminate)
            CheckBoxReverser.Enabled = True
            NumericUpDownRotate.Enabled = True
            TrackBarRotate.Enabled = True
        Else
            ' Outside the Checked state every dependent control is disabled, but their check
            ' states and labels are left as they are.
            CheckBoxCW.Enabled = False
            CheckBoxBL.Enabled = False
            CheckBoxReverser.Enabled = False
            NumericUpDownRotate.Enabled = False
            TrackBarRotate.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets CheckBoxCW's label from its three states and refreshes CheckBoxWB, whose label set
    ''' depends on whether CW is Unchecked.
    ''' </summary>
    Private Sub CheckBoxCW_TextChanger()
        Select Case CheckBoxCW.CheckState
            Case CheckState.Checked
                CheckBoxCW.Text = "円弧+360"
            Case CheckState.Indeterminate
                CheckBoxCW.Text = "360度"
            Case CheckState.Unchecked
                CheckBoxCW.Text = "円弧"
        End Select

        CheckBoxWB_TextChanger()

        ' CheckBoxBL is enabled only when CW is not Indeterminate and GD is Checked, matching
        ' CheckBoxGD_TextChanger; CheckBoxBL's own label is not touched here.
        If CheckBoxCW.CheckState = CheckState.Indeterminate Then
            CheckBoxBL.Enabled = False
        Else
            If CheckBoxGD.CheckState = CheckState.Checked Then
                CheckBoxBL.Enabled = True
            Else
                CheckBoxBL.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Chooses CheckBoxWB's label from three check states, so it has to be called after CheckBoxGD
    ''' or CheckBoxCW changes as well as after WB itself. It only reads GD and CW and writes nothing
    ''' but WB's text.
    ''' </summary>
    Private Sub CheckBoxWB_TextChanger()
        Select Case CheckBoxGD.CheckState
            Case CheckState.Checked
                ' With GD Checked and CW Unchecked, WB's Checked and Indeterminate states share
                ' one label, so they look alike on screen although the state values differ.
                If CheckBoxCW.CheckState = CheckState.Unchecked Then
                    Select Case CheckBoxWB.CheckState
                        Case CheckState.Checked
                            CheckBoxWB.Text = "中埋め"
                        Case CheckState.Indeterminate
                            CheckBoxWB.Text = "中埋め"
                        Case CheckState.Unchecked
                            CheckBoxWB.Text = "中空き"
                    End Select
                Else
                    Select Case CheckBoxWB.CheckState
                        Case CheckState.Checked
                            CheckBoxWB.Text = "中黒（暗）"
                        Case CheckState.Indeterminate
                            CheckBoxWB.Text = "色埋め"
                        Case CheckState.Unchecked
                            CheckBoxWB.Text = "中白（明）"
                    End Select
                End If
            ' GD Indeterminate has a label set of its own and ignores CW entirely.
            Case CheckState.Indeterminate
                Select Case CheckBoxWB.CheckState
                    Case CheckState.Checked
                        CheckBoxWB.Text = "明暗"
                    Case CheckState.Indeterminate
                        CheckBoxWB.Text = "標準"
                    Case CheckState.Unchecked
                        CheckBoxWB.Text = "下灰色"
                End Select
            Case CheckState.Unchecked
                Select Case CheckBoxWB.CheckState
                    Case CheckState.Checked
                        CheckBoxWB.Text = "中黒（暗）"
                    Case CheckState.Indeterminate
                        CheckBoxWB.Text = "色埋め"
                    Case CheckState.Unchecked
                        CheckBoxWB.Text = "中白（明）"
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Two-label switch; an Indeterminate state, if ever set, shows the first label because Checked
    ''' is True for it.
    ''' </summary>
    Private Sub CheckBoxBL_TextChanger()
        If CheckBoxBL.Checked Then
            CheckBoxBL.Text = "枠線あり"
        Else
            CheckBoxBL.Text = "枠線なし"
        End If
    End Sub

    ''' <summary>
    ''' Same two-label pattern for CheckBoxReverser, forward versus reversed.
    ''' </summary>
    Private Sub CheckBoxReverser_TextChanger()
        If CheckBoxReverser.Checked Then
            CheckBoxReverser.Text = "反転"
        Else
            CheckBoxReverser.Text = "正転"
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Also fires when the maintenance routines below change SelectedIndex after reloading data, so
    ''' the picture is redrawn for the restored selection.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        PictureBoxGradiation()
    End Sub


    ''' <summary>
    ''' Gives focus to whichever combo box the pointer enters, so the mouse wheel acts on it without
    ''' a click. The cast relies on only ComboBox controls being wired to this handler.
    ''' </summary>
    Private Sub ComboBoxS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseEnter, ComboBox2.MouseEnter
        Dim i As ComboBox = CType(sender, ComboBox)
        i.Focus()
    End Sub

    ''' <summary>
    ''' Opens a new non-modal Form4 below this form unless IchranCNT already equals 3, in which case
    ''' a warning explains the limit and nothing opens. This handler only reads the counter.
    ''' </summary>
    Private Sub ButtonColorList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColorList.Click, ButtonColorList2.Click
        ' Runs before the limit check, so it takes effect even when no window is opened.
        ColorPickerEnabler()

        '同時に起動しうるウィンドウ数の制限数に達している場合 =>
        If Me.IchranCNT = 3 Then
            MessageBox.Show(
                    "本体画面の下に開く「色一覧」は固定色が多いため" & vbNewLine &
                    "同時に開くことのできるウィンドウは３つまでにしています。" & vbNewLine & vbNewLine &
                    "ウィンドウの位置はタイトルバーのドラッグ操作により" & vbNewLine &
                    "自由に動かせますが、当初はウィンドウが重なっていますので" & vbNewLine &
                    "表示画面の切り替えはタスクバーで確認してください。" & vbNewLine & vbNewLine &
                    "使っていない画面を閉じれば新しく開くことができますし" & vbNewLine &
                    "当アプリを複数起動すれば増やすこともできます。",
                    "画面数の制限", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        '呼び出したボタンにフォーカスはいつも戻す
        ButtonColorPicker.Focus()

        'ウィンドウの表示位置を決定
        Dim i As New Point(Left, Bottom)
        ' Starts at the form's lower-left corner; if that point lies within 20 pixels of the
        ' working area's right or bottom edge, or beyond it, the window opens at the screen origin
        ' instead. Example: working area 1920 by 1040 and form bottom at 1030 gives 1030 > 1020,
        ' so (0, 0) is used.
        If i.X > (Screen.GetWorkingArea(CType(Me, Control)).Width - 20) Or i.Y > (Screen.GetWorkingArea(CType(Me, Control)).Height - 20) Then '１ｍｍ以上ずれている（はず）の場合
            i = New Point(0, 0)
        End If

        Dim Childform4 As New Form4
        ' As an owned form the list window stays in front of this form and is minimized with it;
        ' its width copies this form's so it lines up beneath it.
        Childform4.Owner = Me
        Childform4.Width = Width
        Childform4.Location = i
        ' Show returns at once, so several list windows stay usable alongside the main form;
        ' Activate brings the new one forward.
        Childform4.Show() : Childform4.Activate()
    End Sub
#End Region

#Region "Form2 → Form1 へのコントロール操作（色選択）コード"

    ''' <summary>
    ''' Hover highlight for the collapse label; MouseLeave restores the standard control color.
    ''' </summary>
    Private Sub LabelCollapser_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCollapser.MouseEnter
        LabelCollapser.BackColor = Color.LightBlue
    End Sub

    Private Sub LabelCollapser_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCollapser.MouseLeave
        LabelCollapser.BackColor = Color.FromKnownColor(KnownColor.Control)
    End Sub

    ''' <summary>
    ''' Both the collapse label and Label6 run the same toggle.
    ''' </summary>
    Private Sub LabelCollapser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCollapser.Click
        SplitContainer3_Collapser()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        SplitContainer3_Collapser()
    End Sub

    ''' <summary>
    ''' Toggles which of the two SplitContainer3 panels is visible. In each branch the panel to show
    ''' is uncollapsed before the other is collapsed, so the container is never asked to hide both
    ''' at once.
    ''' </summary>
    Private Sub SplitContainer3_Collapser()
        If Me.SplitContainer3.Panel2Collapsed = False Then
            Me.SplitContainer3.Panel1Collapsed = False
            Me.SplitContainer3.Panel2Collapsed = True

            ' After switching back to Panel1, ComboBox1 is repainted and ButtonColorPicker takes
            ' focus.
            ComboBox1.Refresh() : ButtonColorPicker.Select()
        Else
            Me.SplitContainer3.Panel1Collapsed = True
            Me.SplitContainer3.Panel2Collapsed = False
        End If
    End Sub

#End Region

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Ignored until initialized is True, so index changes made before then are not stored in
        ' settei.
        If Not initialized Then Exit Sub

        ' Stores the index as text in slot 13 of settei; index 2 is stored as "2", no selection as
        ' "-1".
        settei(13) = ComboBox3.SelectedIndex.ToString
    End Sub

#Region "データのファイル仕様"

    ''' <summary>
    ''' Maintains BasicColors.txt with two copies beside it: BasicColorsBackUp.txt, overwritten
    ''' after each edit that passes the check, and BasicColorsInit.txt, which is only read. Yes
    ''' leads to restoring a copy, No to editing, Cancel (the default button) stops before any file
    ''' is touched.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim answer As DialogResult = MessageBox.Show("" &
                       "基本色のデータをメンテナンスします。" & vbNewLine & vbNewLine &
                       "「初期化」をするか、もしくは [メモ帳] を使って" & vbNewLine &
                       "具体的な中味を「編集」するかを選んでください。" & vbNewLine & vbNewLine &
                       "初期化しますか？" & vbNewLine & vbNewLine &
                       "初期化する場合は「はい」を" & vbNewLine &
                       "ファイルを編集する場合は「いいえ」を選んでください。",
                       "基本色データのメンテナンス", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3)
        If answer = DialogResult.Cancel Then
            MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The files sit in a FILES folder under the user's roaming application-data directory,
        ' below company-name and product-name subfolders.
        Dim folderset As String = IO.Path.Combine(
                        Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                        Application.CompanyName & "\" & Application.ProductName & "\FILES")
        Dim filename1, filename2, filename9 As String
        filename1 = "BasicColors.txt"
        filename2 = "BasicColorsBackUp.txt"
        filename9 = "BasicColorsInit.txt"
        Dim filename1full As String = folderset & "\" & filename1
        Dim filename2full As String = folderset & "\" & filename2
        Dim filename9full As String = folderset & "\" & filename9
        ' Saved before any reload so the selection can be put back afterwards while it is still in
        ' range.
        Dim seltime As Integer = ComboBox2.SelectedIndex

        ' Extra message line, filled only when the saved selection had to be reset.
        Dim addline As String = ""

        If answer = DialogResult.Yes Then
            answer = MessageBox.Show("" &
                            "基本色の内容を初期化しようとしています。" & vbNewLine & vbNewLine &
                            "インストール直後の初期値に戻しますか？" & vbNewLine & vbNewLine &
                            "当初の初期値に戻す場合は「はい」を" & vbNewLine &
                            "前回確認済みの元の状態に戻す場合は「いいえ」を" & vbNewLine &
                            "初期化を実施しない場合は「キャンセル」を選んでください。",
                            "初期化の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            Select Case answer
                Case DialogResult.Yes
                    ' File.Copy is called without overwrite and throws on an existing target,
                    ' hence the Delete first; Delete accepts a missing working file, but Copy
                    ' throws if the source copy is missing.
                    IO.File.Delete(filename1full)
                    IO.File.Copy(filename9full, filename1full)
                    ReadBasicColors()
                    ReadBasicColorsD()
                    ' Restoring the initial file always selects index 3 rather than the saved one,
                    ' so the reloaded list needs at least four items.
                    ComboBox2.SelectedIndex = 3
                    MessageBox.Show("" &
                                    "基本色の状態を初期値に戻しました。" & vbNewLine & vbNewLine &
                                    "これまでの変更はすべて無効になっています。",
                                    "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                ' No restores the backup, which holds the last edit that passed the check further
                ' down.
                Case DialogResult.No
                    IO.File.Delete(filename1full)
                    IO.File.Copy(filename2full, filename1full)
                    ReadBasicColors()
                    ReadBasicColorsD()
                    ' The saved index is kept only if the reloaded list still has that many
                    ' entries. Example: saved 5 with 4 items reloaded falls back to 0 and adds the
                    ' reset note; a saved -1 passes the test and leaves nothing selected.
                    If seltime < ComboBox2.Items.Count Then
                        ComboBox2.SelectedIndex = seltime
                    Else : ComboBox2.SelectedIndex = 0 : addline = vbNewLine & "色相環の選択は先頭にリセットされています。"
                    End If
                    MessageBox.Show("" &
                                    "基本色の状態を元に戻しました。" & addline,
                                    "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case DialogResult.Cancel
                    MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
            End Select
        End If

        ' Reached after No in the first dialog; Cancel here ends the handler before the editor
        ' opens.
        answer = MessageBox.Show("" &
                        "基本色のファイルを開こうとしています。" & vbNewLine & vbNewLine &
                        "このファイルの書き方には一定の仕様があります。" & vbNewLine &
                        "理解が不十分な場合は、不用意に変更しないようにしてください。" & vbNewLine & vbNewLine &
                        "開いてよろしいですか？" & vbNewLine & vbNewLine &
                        "ファイル内の各項目は[タブ区切り]で" & vbNewLine &
                        "色データは[#]つきの１６進６桁表記になっています。" & vbNewLine &
                        "内容をすべてコピーして、表計算ソフト等へ貼り付けると" & vbNewLine &
                        "編集しやすくなる場合があります。",
                        "【ご注意】色データのファイルを開こうとしています", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        If answer = DialogResult.Cancel Then
            MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Loop flag: True after a failed check when the user chooses to edit again, False
        ' otherwise.
        Dim jikkou As Boolean = False

        Do
            ' Opens the working file with its associated application and blocks this form's thread
            ' until that process exits, so the check only sees the finished edit.
            Using start As Process = Process.Start(filename1full)
                start.WaitForExit()
            End Using

            ' The branch below reads jikkou right after this call, so the check is expected to set
            ' it: False leads to reload and backup, True to the retry dialog.
            CheckBasicColors(filename1, jikkou)

            If jikkou = False Then
                ReadBasicColors()
                ReadBasicColorsD()
                ' Same range test as in the restore branch above.
                If seltime < ComboBox2.Items.Count Then
                    ComboBox2.SelectedIndex = seltime
                Else : ComboBox2.SelectedIndex = 0 : addline = vbNewLine & "色相環の選択は先頭にリセットされています。"
                End If
                MessageBox.Show("" &
                                "基本色の編集が終了しました。" & vbNewLine & vbNewLine &
                                "編集した内容は正常値で、問題ありませんでした。" & vbNewLine &
                                "新しい一覧を表示すれば変更が確認できます。" & addline,
                                "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Only a file that passed the check becomes the new backup, which is what every No
                ' choice restores as the last confirmed state.
                IO.File.Delete(filename2full)
                IO.File.Copy(filename1full, filename2full)
            Else
                ' A failed check offers three ways out: edit again (Yes, the default), restore the
                ' backup (No), or restore the initial file (Cancel); only Yes repeats the loop.
                answer = MessageBox.Show("" &
                                "基本色のチェックが終わりました。" & vbNewLine & vbNewLine &
                                "しかしながら編集した内容には前述の問題が残っており" & vbNewLine &
                                "この問題は解消される必要があります。" & vbNewLine & vbNewLine &
                                "もう一度編集しますか？" & vbNewLine & vbNewLine &
                                "もう一度編集する場合は「はい」を" & vbNewLine &
                                "前回確認済みの元の状態に戻す場合は「いいえ」を" & vbNewLine &
                                "インストール直後の初期値に戻す場合は「キャンセル」を" & vbNewLine &
                                "それぞれ選んでください。",
                                "色データの編集", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

                ' No and Cancel both end with jikkou False, so the loop exits after the restore; a
                ' dialog closed any other way leaves jikkou as the check set it.
                Select Case answer
                    Case DialogResult.Yes
                        jikkou = True
                    Case DialogResult.No
                        IO.File.Delete(filename1full)
                        IO.File.Copy(filename2full, filename1full)
                        ReadBasicColors()
                        ReadBasicColorsD()
                        If seltime < ComboBox2.Items.Count Then
                            ComboBox2.SelectedIndex = seltime
                        Else : ComboBox2.SelectedIndex = 0 : addline = vbNewLine & "色相環の選択は先頭にリセットされています。"
                        End If
                        MessageBox.Show("" &
                                        "基本色の状態を元に戻しました。" & vbNewLine & vbNewLine &
                                        "今回の変更は無効になっています。" & addline,
                                        "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        jikkou = False
                    Case DialogResult.Cancel
                        IO.File.Delete(filename1full)
                        IO.File.Copy(filename9full, filename1full)
                        ReadBasicColors()
                        ReadBasicColorsD()
                        ComboBox2.SelectedIndex = 3
                        MessageBox.Show("" &
                                        "基本色の状態を初期値に戻しました。" & vbNewLine & vbNewLine &
                                        "これまでの変更はすべて無効になっています。",
                                        "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        jikkou = False
                End Select
            End If

        Loop While jikkou = True
    End Sub

    ''' <summary>
    ''' Same flow as Button1_Click for NamedColors.txt and its BackUp and Init copies, but reloading
    ''' through ReadNamedColors alone and leaving the ComboBox2 selection untouched.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim answer As DialogResult = MessageBox.Show("" &
                        "色名リストのデータをメンテナンスします。" & vbNewLine & vbNewLine &
                        "「初期化」をするか、もしくは [メモ帳] を使って" & vbNewLine &
                        "具体的な中味を「編集」するかを選んでください。" & vbNewLine & vbNewLine &
                        "初期化しますか？" & vbNewLine & vbNewLine &
                        "初期化する場合は「はい」を" & vbNewLine &
                        "ファイルを編集する場合は「いいえ」を選んでください。",
                        "色名リストのメンテナンス", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3)
        If answer = DialogResult.Cancel Then
            MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim folderset As String = IO.Path.Combine(
                        Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                        Application.CompanyName & "\" & Application.ProductName & "\FILES")
        Dim filename1, filename2, filename9 As String
        filename1 = "NamedColors.txt"
        filename2 = "NamedColorsBackUp.txt"
        filename9 = "NamedColorsInit.txt"
        Dim filename1full As String = folderset & "\" & filename1
        Dim filename2full As String = folderset & "\" & filename2
        Dim filename9full As String = folderset & "\" & filename9

        If answer = DialogResult.Yes Then
            answer = MessageBox.Show("" &
                            "色名リストの内容を初期化しようとしています。" & vbNewLine & vbNewLine &
                            "インストール直後の初期値に戻しますか？" & vbNewLine & vbNewLine &
                            "当初の初期値に戻す場合は「はい」を" & vbNewLine &
                            "前回確認済みの元の状態に戻す場合は「いいえ」を" & vbNewLine &
                            "初期化を実施しない場合は「キャンセル」を選んでください。",
                            "初期化の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            Select Case answer
                Case DialogResult.Yes
                    ' Delete before Copy for the same reason as in Button1_Click: Copy does not
                    ' overwrite.
                    IO.File.Delete(filename1full)
                    IO.File.Copy(filename9full, filename1full)
                    ReadNamedColors()
                    MessageBox.Show("" &
                                    "色名リストの状態を初期値に戻しました。" & vbNewLine & vbNewLine &
                                    "これまでの変更はすべて無効になっています。",
                                    "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case DialogResult.No
                    IO.File.Delete(filename1full)
                    IO.File.Copy(filename2full, filename1full)
                    ReadNamedColors()
                    MessageBox.Show("" &
                                    "色名リストの状態を元に戻しました。",
                                    "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case DialogResult.Cancel
                    MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
            End Select
        End If

        answer = MessageBox.Show("" &
                        "色名リストのファイルを開こうとしています。" & vbNewLine & vbNewLine &
                        "このファイルの書き方には一定の仕様があります。" & vbNewLine &
                        "理解が不十分な場合は、不用意に変更しないようにしてください。" & vbNewLine & vbNewLine &
                        "開いてよろしいですか？" & vbNewLine & vbNewLine &
                        "ファイル内の各項目は[タブ区切り]で" & vbNewLine &
                        "色データは[#]つきの１６進６桁表記になっています。" & vbNewLine &
                        "内容をすべてコピーして、表計算ソフト等へ貼り付けると" & vbNewLine &
                        "編集しやすくなる場合があります。",
                        "【ご注意】色データのファイルを開こうとしています", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        If answer = DialogResult.Cancel Then
            MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim jikkou As Boolean = False

        Do
            Using start As Process = Process.Start(filename1full)
                start.WaitForExit()
            End Using

            ' Validation reuses CheckBasicColors, handed the named-colors file name in place of
            ' the basic one; jikkou is read right after, as in Button1_Click.
            CheckBasicColors(filename1, jikkou)

            If jikkou = False Then
                ReadNamedColors()
                MessageBox.Show("" &
                                "色名リストの編集が終了しました。" & vbNewLine & vbNewLine &
                                "編集した内容は正常値で、問題ありませんでした。" & vbNewLine &
                                "新しい一覧を表示すれば変更が確認できます。",
                                "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' After a passing check the backup is replaced with the edited file, so a later No
                ' restores this version.
                IO.File.Delete(filename2full)
                IO.File.Copy(filename1full, filename2full)
            Else
                answer = MessageBox.Show("" &
                                "色名リストのチェックが終わりました。" & vbNewLine &
                                "しかしながら編集した内容には前述の問題が残っています。" & vbNewLine &
                                "問題は解消される必要があります。もう一度編集しますか？" & vbNewLine & vbNewLine &
                                "もう一度編集する場合は「はい」を" & vbNewLine &
                                "前回確認済みの元の状態に戻す場合は「いいえ」を" & vbNewLine &
                                "インストール直後の初期値に戻す場合は「キャンセル」を" & vbNewLine &
                                "それぞれ選んでください。",
                                "色データの編集", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

                Select Case answer
                    Case DialogResult.Yes
                        jikkou = True
                    Case DialogResult.No
                        IO.File.Delete(filename1full)
                        IO.File.Copy(filename2full, filename1full)
                        ReadNamedColors()
                        MessageBox.Show("" &
                                        "色名リストの状態を元に戻しました。" & vbNewLine & vbNewLine &
                                        "今回の変更は無効になっています。",
                                        "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        jikkou = False
                    Case DialogResult.Cancel
                        IO.File.Delete(filename1full)
                        IO.File.Copy(filename9full, filename1full)
                        ReadNamedColors()
                        MessageBox.Show("" &
                                        "色名リストの状態を初期値に戻しました。" & vbNewLine & vbNewLine &
                                        "これまでの変更はすべて無効になっています。",
                                        "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        jikkou = False
                End Select
            End If

        Loop While jikkou = True
    End Sub

    ''' <summary>
    ''' Button3 only delegates; the routine itself is Public and can be called from outside this
    ''' form.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CollectedColorMaintenance()
    End Sub

    ''' <summary>
    ''' Maintenance dialog for CollectedColors.txt with the same Yes/No/Cancel structure as the
    ''' other two. It writes the working file before editing, validates with CheckCollectedColors,
    ''' and never refreshes the backup file, so No restores whatever CollectedColorsBackUp.txt
    ''' already holds; the dialogs call that the state at this start.
    ''' </summary>
    Public Sub CollectedColorMaintenance()
        Dim answer As DialogResult = MessageBox.Show("" &
                        "コレクションのデータをメンテナンスします。" & vbNewLine & vbNewLine &
                        "「初期化」をするか、もしくは [メモ帳] を使って" & vbNewLine &
                        "具体的な中味を「編集」するかを選んでください。" & vbNewLine & vbNewLine &
                        "初期化しますか？" & vbNewLine & vbNewLine &
                        "初期化する場合は「はい」を" & vbNewLine &
                        "ファイルを編集する場合は「いいえ」を選んでください。",
                        "コレクションデータのメンテナンス", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3)
        If answer = DialogResult.Cancel Then
            MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim folderset As String = IO.Path.Combine(
                        Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                        Application.CompanyName & "\" & Application.ProductName & "\FILES")
        Dim filename1, filename2, filename9 As String
        filename1 = "CollectedColors.txt"
        filename2 = "CollectedColorsBackUp.txt"
        filename9 = "CollectedColorsInit.txt"
        Dim filename1full As String = folderset & "\" & filename1
        Dim filename2full As String = folderset & "\" & filename2
        Dim filename9full As String = folderset & "\" & filename9

        If answer = DialogResult.Yes Then
            answer = MessageBox.Show("" &
                            "コレクションの内容を初期化しようとしています。" & vbNewLine & vbNewLine &
                            "インストール直後の初期値に戻しますか？" & vbNewLine & vbNewLine &
                            "当初の初期値に戻す場合は「はい」を" & vbNewLine &
                            "今回起動時の元の状態に戻す場合は「いいえ」を" & vbNewLine &
                            "初期化を実施しない場合は「キャンセル」を選んでください。",
                            "初期化の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            Select Case answer
                Case DialogResult.Yes
                    IO.File.Delete(filename1full)
                    IO.File.Copy(filename9full, filename1full)
                    ' Reloads with True and an empty string, the same call used after every
                    ' restore and after a passing edit in this routine.
                    ReadCollectedColors(True, "")
                    MessageBox.Show("" &
                                    "コレクションの状態を初期値に戻しました。" & vbNewLine & vbNewLine &
                                    "これまでの変更はすべて無効になっています。",
                                    "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case DialogResult.No
                    IO.File.Delete(filename1full)
                    IO.File.Copy(filename2full, filename1full)
                    ReadCollectedColors(True, "")
                    MessageBox.Show("" &
                                    "コレクションの状態を元に戻しました。" & vbNewLine & vbNewLine &
                                    "今回の変更は無効になっています。",
                                    "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case DialogResult.Cancel
                    MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
            End Select
        End If

        answer = MessageBox.Show("" &
                        "コレクションのファイルを開こうとしています。" & vbNewLine & vbNewLine &
                        "このファイルの書き方には一定の仕様があります。" & vbNewLine &
                        "理解が不十分な場合は、不用意に変更しないようにしてください。" & vbNewLine & vbNewLine &
                        "開いてよろしいですか？" & vbNewLine & vbNewLine &
                        "ファイル内の各項目は[タブ区切り]で" & vbNewLine &
                        "色データは[#]つきの１６進６桁表記になっています。" & vbNewLine &
                        "内容をすべてコピーして、表計算ソフト等へ貼り付けると" & vbNewLine &
                        "編集しやすくなる場合があります。",
                        "【ご注意】色データのファイルを開こうとしています", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        If answer = DialogResult.Cancel Then
            MessageBox.Show("処理はキャンセルされました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Called with False and the working file's path before the editor starts, so the editor
        ' opens the file as this call left it.
        WriteCollectedColors(False, filename1full)

        Dim jikkou As Boolean = False

        Do
            Using start As Process = Process.Start(filename1full)
                start.WaitForExit()
            End Using

            ' Unlike the other two routines, the check gets True and an empty string instead of a
            ' file name; jikkou is read right after.
            CheckCollectedColors(True, "", jikkou)

            ' A passing check reloads but does not copy the file to the backup.
            If jikkou = False Then
                ReadCollectedColors(True, "")
                MessageBox.Show("" &
                                "コレクションの編集が終了しました。" & vbNewLine & vbNewLine &
                                "編集した内容は正常値で、問題ありませんでした。" & vbNewLine &
                                "一覧にはすでに変更が反映されています。",
                                "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                answer = MessageBox.Show("" &
                                "コレクションのチェックが終わりました。" & vbNewLine & vbNewLine &
                                "しかしながら編集した内容には前述の問題が残っており" & vbNewLine &
                                "この問題は解消される必要があります。" & vbNewLine & vbNewLine &
                                "もう一度編集しますか？" & vbNewLine & vbNewLine &
                                "もう一度編集する場合は「はい」を" & vbNewLine &
                                "今回起動時の元の状態に戻す場合は「いいえ」を" & vbNewLine &
                                "インストール直後の初期値に戻す場合は「キャンセル」を" & vbNewLine &
                                "それぞれ選んでください。",
                                "色データの編集", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

                Select Case answer
                    Case DialogResult.Yes
                        jikkou = True
                    ' No restores CollectedColorsBackUp.txt, which this routine only reads.
                    Case DialogResult.No
                        IO.File.Delete(filename1full)
                        IO.File.Copy(filename2full, filename1full)
                        ReadCollectedColors(True, "")
                        MessageBox.Show("" &
                                        "コレクションの状態を元に戻しました。" & vbNewLine & vbNewLine &
                                        "今回の変更は無効になっています。",
                                        "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        jikkou = False
                    Case DialogResult.Cancel
                        IO.File.Delete(filename1full)
                        IO.File.Copy(filename9full, filename1full)
                        ReadCollectedColors(True, "")
                        MessageBox.Show("" &
                                        "コレクションの状態を初期値に戻しました。" & vbNewLine & vbNewLine &
                                        "これまでの変更はすべて無効になっています。",
                                        "色データの編集", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        jikkou = False
                End Select
            End If

        Loop While jikkou = True

    End Sub


#End Region

End Class
