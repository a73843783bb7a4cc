' Manages the operation and folder controls of a form that saves, installs, moves, copies, renames
' and deletes paired .TTE/.EUF files between two folder lists, A and B. RadioControl responds to
' the chosen operation: it enables only the source list, writes the arrow caption, stores the
' action caption in ButtonAdvance.Tag and sets how the lists select items. The folder buttons put
' a path in Label_B.Tag, then call FolderLabel_Visualize, Get_EUDCfiles and SameFolderCheck in
' that order. Selecting a list item builds a full path and passes it to PairFilesCheck, which
' fills the two pair-file labels and decides whether ButtonAdvance is enabled. In rename modes,
' TextBox_ReName_TextChanged adds its own name check.
Option Explicit On
Option Strict On
Imports System.IO
Imports System.Security.Cryptography
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the operation-dependent UI from whichever operation radio button is checked. Each
    ''' Select Case True takes the first checked button in its list, and when none matches, that
    ''' group leaves its controls unchanged. It writes ButtonAdvance.Tag, which PairFilesCheck and
    ''' TextBox_ReName_TextChanged later copy into the button caption, so it must run before either
    ''' reads the Tag, since ToString on a Nothing Tag would throw.
    ''' </summary>
    Private Sub RadioControl()
        ' Index for the select-all loops at the end.
        Dim var_R As Integer

        '片方のリストボックスの色を変える（選択不能の表示）
        Select Case True
            ' Operations whose source is A enable ListBox_A and grey out ListBox_B with the
            ' Control colour; the panel behind each list is recoloured too so the whole area
            ' matches.
            Case RadioButton_Save.Checked, RadioButton_SaveALL.Checked, RadioButton_MoveAtoB.Checked _
                 , RadioButton_CopyA.Checked, RadioButton_ReNameA.Checked, RadioButton_DeleteA.Checked
                ListBox_A.Enabled = True
                ListBox_A.BackColor = Color.FromKnownColor(KnownColor.Window)
                Panel_LBA.BackColor = Color.FromKnownColor(KnownColor.Window)
                ListBox_B.Enabled = False
                ListBox_B.BackColor = Color.FromKnownColor(KnownColor.Control)
                Panel_LBB.BackColor = Color.FromKnownColor(KnownColor.Control)
            ' Mirror case for operations whose source is B.
            Case RadioButton_Install.Checked, RadioButton_InstallALL.Checked, RadioButton_MoveBtoA.Checked _
                 , RadioButton_CopyB.Checked, RadioButton_ReNameB.Checked, RadioButton_DeleteB.Checked
                ListBox_A.Enabled = False
                ListBox_A.BackColor = Color.FromKnownColor(KnownColor.Control)
                Panel_LBA.BackColor = Color.FromKnownColor(KnownColor.Control)
                ListBox_B.Enabled = True
                ListBox_B.BackColor = Color.FromKnownColor(KnownColor.Window)
                Panel_LBB.BackColor = Color.FromKnownColor(KnownColor.Window)
        End Select

        '所属名を入れる（複数ある場合は枚挙する）
        Select Case True
            Case RadioButton_Save.Checked, RadioButton_MoveAtoB.Checked, RadioButton_Install.Checked _
                 , RadioButton_MoveBtoA.Checked, RadioButton_DeleteA.Checked, RadioButton_ReNameA.Checked _
                 , RadioButton_DeleteB.Checked, RadioButton_ReNameB.Checked
                '不要
        End Select


        '必要メッセージ（テキスト）を入れる
        Select Case True
            ' Each branch sets three things together: a two-line arrow caption, an arrow
            ' background taken from the checked button's FlatAppearance.CheckedBackColor, and a
            ' Tag caption without arrow marks for the action button. ButtonAdvance.BackColor later
            ' copies Label_Arrow.BackColor, so the enabled button matches the radio button's
            ' colour.
            Case RadioButton_Save.Checked
                Label_Arrow.Text = "→" & "　" & "保存" & "　" & "→" & vbCrLf & "（ Ａ → Ｂ ）"
                Label_Arrow.BackColor = RadioButton_Save.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "保存" & vbCrLf & "（ Ａ → Ｂ ）"

                ' The arrow label gets the same tooltip text as the checked radio button, so
                ' hovering either shows the same explanation.
                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_Save))

            Case RadioButton_SaveALL.Checked
                Label_Arrow.Text = "⇉" & "　" & "一括保存" & "　" & "⇉" & vbCrLf & "（ Ａ ⇉ Ｂ ）"
                Label_Arrow.BackColor = RadioButton_SaveALL.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "一括保存" & vbCrLf & "（ Ａ ⇉ Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_SaveALL))

            Case RadioButton_MoveAtoB.Checked
                Label_Arrow.Text = "⇒" & "　" & "移動" & "　" & "⇒" & vbCrLf & "（ Ａ ⇒ Ｂ ）"
                Label_Arrow.BackColor = RadioButton_MoveAtoB.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "移動" & vbCrLf & "（ Ａ ⇒ Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_MoveAtoB))

            Case RadioButton_Install.Checked
                Label_Arrow.Text = "←" & "　" & "設置" & "　" & "←" & vbCrLf & "（ Ａ ← Ｂ ）"
                Label_Arrow.BackColor = RadioButton_Install.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "設置" & vbCrLf & "（ Ａ ← Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_Install))

            Case RadioButton_InstallALL.Checked
                Label_Arrow.Text = "⇇" & "　" & "一括設置" & "　" & "⇇" & vbCrLf & "（ Ａ ⇇ Ｂ ）"
                Label_Arrow.BackColor = RadioButton_InstallALL.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "一括設置" & vbCrLf & "（ Ａ ⇇ Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_InstallALL))

            Case RadioButton_MoveBtoA.Checked
                Label_Arrow.Text = "⇐" & "　" & "移動" & "　" & "⇐" & vbCrLf & "（ Ａ ⇐ Ｂ ）"
                Label_Arrow.BackColor = RadioButton_MoveBtoA.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "移動" & vbCrLf & "（ Ａ ⇐ Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_MoveBtoA))

            Case RadioButton_CopyA.Checked
                Label_Arrow.Text = "複製" & vbCrLf & "（ Ａ ）"
                Label_Arrow.BackColor = RadioButton_CopyA.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "複製" & vbCrLf & "（ Ａ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_CopyA))

            Case RadioButton_ReNameA.Checked
                Label_Arrow.Text = "名前の変更" & vbCrLf & "（ Ａ ）"
                Label_Arrow.BackColor = RadioButton_ReNameA.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "名前の変更" & vbCrLf & "（ Ａ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_ReNameA))

            Case RadioButton_DeleteA.Checked
                Label_Arrow.Text = "削除" & vbCrLf & "（ Ａ ）"
                Label_Arrow.BackColor = RadioButton_DeleteA.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "削除" & vbCrLf & "（ Ａ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_DeleteA))

            Case RadioButton_CopyB.Checked
                Label_Arrow.Text = "複製" & vbCrLf & "（ Ｂ ）"
                Label_Arrow.BackColor = RadioButton_CopyB.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "複製" & vbCrLf & "（ Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_CopyB))

            Case RadioButton_ReNameB.Checked
                Label_Arrow.Text = "名前の変更" & vbCrLf & "（ Ｂ ）"
                Label_Arrow.BackColor = RadioButton_ReNameB.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "名前の変更" & vbCrLf & "（ Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_ReNameB))

            Case RadioButton_DeleteB.Checked
                Label_Arrow.Text = "削除" & vbCrLf & "（ Ｂ ）"
                Label_Arrow.BackColor = RadioButton_DeleteB.FlatAppearance.CheckedBackColor
                ButtonAdvance.Tag = "削除" & vbCrLf & "（ Ｂ ）"

                ToolTip1.SetToolTip(Label_Arrow, ToolTip1.GetToolTip(RadioButton_DeleteB))
        End Select

        '予備的にツールチップの説明をコピーしたが、使用していない。
        ToolTip1.SetToolTip(ButtonAdvance, ToolTip1.GetToolTip(Label_Arrow))

        '必要により、変更後の名前入力ボックスを表示する
        Select Case True
            ' The rename box appears only for the two rename operations and is hidden for every
            ' other one.
            Case RadioButton_ReNameA.Checked, RadioButton_ReNameB.Checked
                Label_ReName.Visible = True
                TextBox_ReName.Visible = True

            Case Else
                Label_ReName.Visible = False
                TextBox_ReName.Visible = False
        End Select

        'ペアファイルがないケースでは表示文字を消去する
        Select Case True
            ' The ALL operations act on every listed file at once, so the single-pair labels are
            ' hidden.
            Case RadioButton_SaveALL.Checked, RadioButton_InstallALL.Checked
                Label_PairFiles.Visible = False
                Label_TTEfileName.Visible = False
                Label_EUFfileName.Visible = False
            Case Else
                Label_PairFiles.Visible = True
                Label_TTEfileName.Visible = True
                Label_EUFfileName.Visible = True
        End Select

        '選択方法を設定する
        ListBox_A.SelectionMode = SelectionMode.One
        ' Both lists return to single selection before ClearSelections, so a MultiExtended mode
        ' left by an earlier ALL operation does not carry over.
        ListBox_B.SelectionMode = SelectionMode.One
        ClearSelections()

        'ListBoxの「選択されている項目」をすべてクリアした
        '「すべて」の場合は、さらにList内のすべてを選択して表示する
        Select Case True
            ' MultiExtended must be set before adding indices, because single selection holds at
            ' most one selected index. With 3 items, indices 0, 1 and 2 are selected; an empty
            ' list gives a loop from 0 to -1 that runs no times.
            Case RadioButton_SaveALL.Checked
                ListBox_A.SelectionMode = SelectionMode.MultiExtended
                For var_R = 0 To ListBox_A.Items.Count - 1
                    ListBox_A.SelectedIndices.Add(var_R)
                Next

            Case RadioButton_InstallALL.Checked
                ListBox_B.SelectionMode = SelectionMode.MultiExtended
                For var_R = 0 To ListBox_B.Items.Count - 1
                    ListBox_B.SelectedIndices.Add(var_R)
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Clicking the label selects the registry option.
    ''' </summary>
    Private Sub Label_SystemDefaultEUDCFont_Click(sender As Object, e As EventArgs) Handles Label_SystemDefaultEUDCFont.Click
        RadioButton_SysFontsEudcRegistry.Checked = True
    End Sub
    ''' <summary>
    ''' A click on the panel, label or list all select the file-list option.
    ''' </summary>
    Private Sub Label_F_Click(sender As Object, e As EventArgs) Handles Panel_F.Click, Label_F.Click, ListBox_F.Click
        RadioButton_SysFontsEudcFiles.Checked = True
    End Sub

    Private Sub Label_SystemDefaultEUDCFont_DoubleClick(sender As Object, e As EventArgs) Handles Label_SystemDefaultEUDCFont.DoubleClick
        Dim var_D As String

        ' The label text is taken as a full file path, and Explorer opens the folder that contains
        ' it.
        var_D = IO.Path.GetDirectoryName(Label_SystemDefaultEUDCFont.Text)
        Process.Start("EXPLORER.EXE", var_D)
    End Sub

    Private Sub Label_F_DoubleClick(sender As Object, e As EventArgs) Handles Panel_F.DoubleClick, Label_F.DoubleClick
        Dim var_D As String

        ' Label_F.Tag must hold a file path here; a Nothing Tag would throw on ToString.
        var_D = IO.Path.GetDirectoryName(Label_F.Tag.ToString)
        Process.Start("EXPLORER.EXE", var_D)
    End Sub

    Private Sub Label_A_DoubleClick(sender As Object, e As EventArgs) Handles Panel_A.DoubleClick, Label_A.DoubleClick
        ' Unlike Label_F, the Tag of Label_A is opened as a folder directly.
        Process.Start("EXPLORER.EXE", Label_A.Tag.ToString)

    End Sub

    Private Sub Label_B_DoubleClick(sender As Object, e As EventArgs) Handles Panel_B.DoubleClick, Label_B.DoubleClick
        Process.Start("EXPLORER.EXE", Label_B.Tag.ToString)
    End Sub

    ''' <summary>
    ''' Lets the user pick folder B with a dialog whose prompt and new-folder button depend on
    ''' whether B is the destination or the source of the chosen operation.
    ''' </summary>
    Private Sub Button_B_Click(sender As Object, e As EventArgs) Handles Button_B.Click
        Dim var_D As String
        Dim var_N As String
        Dim var_allowNewFolder As Boolean

        '現在指定しているフォルダがファイル名だったとしても、そこまでたどるようにする。
        var_D = Label_B.Tag.ToString
        ' The Tag may hold a file path instead of a folder; for example, an existing C:\x\a.TTE
        ' becomes C:\x, so the dialog starts on the containing folder.
        If IO.File.Exists(var_D) Then var_D = IO.Path.GetDirectoryName(var_D)

        '設定により説明をかえるので、まず初期化する。
        var_N = ""

        ' When B is a destination (save, move A to B) a new folder may be created; when B is a
        ' source it may not. Copy, rename and delete match no case, leaving an empty prompt and no
        ' new-folder button.
        var_allowNewFolder = False
        Select Case True
            Case RadioButton_Save.Checked, RadioButton_SaveALL.Checked
                var_N = "保存先（Ｂ）のフォルダを指定してください。"
                var_allowNewFolder = True
            Case RadioButton_MoveAtoB.Checked
                var_N = "移動先（Ｂ）のフォルダを指定してください。"
                var_allowNewFolder = True
            Case RadioButton_Install.Checked, RadioButton_InstallALL.Checked
                var_N = "設置元（Ｂ）のフォルダを指定してください。"
                var_allowNewFolder = False
            Case RadioButton_MoveBtoA.Checked
                var_N = "移動元（Ｂ）のフォルダを指定してください。"
                var_allowNewFolder = False
        End Select

        With New FolderBrowserDialog()
            .Description = var_N
            ' RootFolder limits the tree to the user profile, and SelectedPath sets the start
            ' folder inside it.
            .RootFolder = Environment.SpecialFolder.UserProfile
            .SelectedPath = var_D
            .ShowNewFolderButton = var_allowNewFolder
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                ' Only an OK result changes the Tag and reloads ListBox_B; cancelling keeps the
                ' previous folder and list.
                Label_B.Tag = .SelectedPath
                FolderLabel_Visualize(Label_B)
                Get_EUDCfiles(Label_B, ListBox_B)

            End If
        End With

        ' Runs after cancel as well as after a folder change.
        SameFolderCheck()
    End Sub


    Private Sub Button_B_EUDC_Click(sender As Object, e As EventArgs) Handles Button_B_EUDC.Click

        ' When RadioButton_FontsFolder is checked, B is the per-user
        ' LocalAppData\Microsoft\Windows\EUDC folder; otherwise it is the system Fonts folder.
        If RadioButton_FontsFolder.Checked Then
            Label_B.Tag = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Microsoft\Windows\EUDC"
        Else
            Label_B.Tag = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
        End If

        FolderLabel_Visualize(Label_B)
        Get_EUDCfiles(Label_B, ListBox_B)

        SameFolderCheck()
    End Sub


    Private Sub Button_B_Document_Click(sender As Object, e As EventArgs) Handles Button_B_Document.Click

        ' SpecialFolder.Personal is the user's Documents folder.
        Label_B.Tag = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        FolderLabel_Visualize(Label_B)
        Get_EUDCfiles(Label_B, ListBox_B)

        SameFolderCheck()
    End Sub
    Private Sub ListBox_A_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_A.SelectedIndexChanged
        Dim var_N As String '選択されている名前
        Dim var_D As String '親フォルダ名
        Dim var_S As String '結合された文字列

        ' Clearing the selection raises this event with SelectedItem Nothing, so no pair check is
        ' made.
        If ListBox_A.SelectedItem Is Nothing Then Exit Sub
        var_N = ListBox_A.SelectedItem.ToString
        var_D = Label_A.Tag.ToString
        ' Same file-to-folder trim as in Button_B_Click, so the item name is joined to a folder.
        If IO.File.Exists(var_D) Then var_D = IO.Path.GetDirectoryName(var_D)
        var_S = IO.Path.Combine(var_D, var_N)

        PairFilesCheck(var_S)
    End Sub

    Private Sub ListBox_B_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_B.SelectedIndexChanged
        Dim var_N As String
        Dim var_D As String
        Dim var_S As String

        ' Same path building as the ListBox_A handler, using folder B.
        If ListBox_B.SelectedItem Is Nothing Then Exit Sub
        var_N = ListBox_B.SelectedItem.ToString
        var_D = Label_B.Tag.ToString
        If IO.File.Exists(var_D) Then var_D = IO.Path.GetDirectoryName(var_D)
        var_S = IO.Path.Combine(var_D, var_N)

        PairFilesCheck(var_S)
    End Sub

    ''' <summary>
    ''' Takes the full path of a selected file and looks for its partner with the same base name in
    ''' the same folder, filling Label_TTEfileName and Label_EUFfileName. var_TF then decides
    ''' whether ButtonAdvance is enabled. Every early Exit Sub leaves both labels and the button as
    ''' the previous selection left them.
    ''' </summary>
    Private Sub PairFilesCheck(ByVal FilePath As String)
        ' Starts True; only a missing .TTE partner sets it False.
        Dim var_TF As Boolean = True ''trueはペア存在、falseは単独ファイル
        Dim var_s1, var_s2 As String ''2圧縮
        Dim var_F As String ''ファイル名
        Dim var_X As String ''拡張子
        Dim var_P As String ''パス
        Dim var_A As String ''ワークスペース

        var_F = "" : var_X = ""
        ' For example, C:\x\ABC.TTE gives var_P C:\x, var_F ABC and var_X .TTE.
        var_P = IO.Path.GetDirectoryName(FilePath)
        var_F = IO.Path.GetFileNameWithoutExtension(FilePath)
        var_X = IO.Path.GetExtension(FilePath)

        'レアケース
        If var_F = "" Or var_X = "" Then
            'ファイル名のみ、もしくは「.JPG」のように「. + 拡張子」の形式でないファイル名が選択された場合。
            MessageBox.Show("外字ファイルが正しく指定されていません。", "もう一度指定してください", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Reached for a name with no extension such as ABC, or for a name like .TTE whose base
            ' name is empty.
            Exit Sub
        End If

        var_A = ""
        var_s1 = "" : var_s2 = ""

        Select Case True
            ' Only the exact spellings .TTE and .tte take this branch. Any other extension,
            ' including .EUF and mixed-case forms such as .Tte, goes to Case Else and is treated
            ' as the data side of the pair.
            Case var_X = ".TTE" Or var_X = ".tte" '基準は変換表 .TTE

                var_A = IO.Path.Combine(var_P, var_F & var_X)
                ' The selected file itself must exist before its partner is sought.
                If IO.File.Exists(var_A) Then
                    Label_TTEfileName.Text = var_F & var_X

                Else
                    '基準ファイルの存在は決定的なので
                    'ここでエラーになったらリターン
                    MessageBox.Show("外字ファイルが正しく指定されていません。", "もう一度指定してください", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                End If

                ' The upper-case partner name is tried first, then the lower-case one.
                var_s1 = var_F & ".EUF" : var_s2 = var_F & ".euf"
                var_A = IO.Path.Combine(var_P, var_s1)

                If IO.File.Exists(var_A) Then
                    Label_EUFfileName.Text = var_s1

                Else
                    var_A = IO.Path.Combine(var_P, var_s2)
                    '必ずどちらかのファイルがなければならない

                    If IO.File.Exists(var_A) Then
                        Label_EUFfileName.Text = var_s2

                    Else
                        '.eufファイルがないのでエラーを表示するが
                        'このままにすると他でのエラーが発生するため
                        '例外的にファイルがないことを表示する
                        Label_EUFfileName.Text = "-"
                        ' Refresh repaints the labels before the modal message box blocks the UI
                        ' thread, so the "-" is visible while the message is open.
                        Label_TTEfileName.Refresh()
                        Label_EUFfileName.Refresh()

                        MessageBox.Show("この外字ファイルには [ .EUF ] 側のファイルがありません。" _
                                        & vbCrLf & vbCrLf _
                                        & "フォントとのリンクにより、外字の利用（表示）は可能ですが" & vbCrLf _
                                        & "外字エディタで字形の「編集」はできません。ご注意ください。" _
                                        , "単独の外字ファイル", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' A missing .EUF is allowed: var_TF stays True and the operation can still
                        ' proceed with the .TTE alone.
                        var_TF = True

                    End If

                End If


            ' Here the selected file is the data side, so the .TTE partner is required.
            Case Else '基準はレアケース . 言い換えればEUFファイル
                '直接的に選択された場合もある

                var_A = IO.Path.Combine(var_P, var_F & var_X)
                If IO.File.Exists(var_A) Then
                    Label_EUFfileName.Text = var_F & var_X

                Else
                    MessageBox.Show("外字ファイルが正しく指定されていません。", "もう一度指定してください", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Exit Sub
                End If

                ' Same upper-then-lower search, this time for the .TTE partner.
                var_s1 = var_F & ".TTE" : var_s2 = var_F & ".tte"
                var_A = IO.Path.Combine(var_P, var_s1)
                If IO.File.Exists(var_A) Then
                    Label_TTEfileName.Text = var_s1

                Else
                    var_A = IO.Path.Combine(var_P, var_s2)
                    '必ずどちらかのファイルがなければならない
                    If IO.File.Exists(var_A) Then
                        Label_TTEfileName.Text = var_s2

                    Else
                        '.tteファイルがないのでエラーを表示するが
                        'このままにすると他でのエラーが発生するため
                        '例外的にファイルがないことを表示する
                        Label_TTEfileName.Text = "-"
                        Label_TTEfileName.Refresh()
                        Label_EUFfileName.Refresh()

                        MessageBox.Show("ペアとなるべき [ .TTE ] 側の外字ファイルがありません。" _
                                        & vbCrLf & vbCrLf _
                                        & "[.EUF]だけでは、外字ファイルとして扱う要件を満たさないため" & vbCrLf _
                                        & "当アプリでは使えません。ファイルは別途削除するか、もしくは" & vbCrLf _
                                        & "[.TTE]ファイルを探し、同じ場所に置いてから再度お試しください。" _
                                        , "外字ファイルの要件エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Without a .TTE the pair cannot be used, so var_TF becomes False and the
                        ' button is disabled below.
                        var_TF = False

                    End If

                End If

        End Select

        ' Repaints the labels on the paths that showed no message box.
        Label_TTEfileName.Refresh()
        Label_EUFfileName.Refresh()

        If var_TF Then
            '選択されたファイルにペアがある場合
            'ただしファイル名変更の場合、入力されたものを転記してから初期化する
            If RadioButton_ReNameA.Checked Or RadioButton_ReNameB.Checked Then
                'TextBoxはリンクされているので
                '(TextBoxSystemEUDCfileName.Text.Length - 2)としてもよい。
                'Replace命令を介す方法もあるが拡張子がEUFとEUCとであったら字数が異なる。
                TextBox_ReName.Text = var_F
                ' Assigning var_F to TextBox_ReName raises TextChanged, which may enable the
                ' button or show its input error; for a.b.TTE the base name a.b holds a period, so
                ' the error appears here. The caret is placed at the end of the name, ready for
                ' editing.
                TextBox_ReName.Select()
                TextBox_ReName.SelectionStart = TextBox_ReName.TextLength
                TextBox_ReName.SelectionLength = 0

                ' Disabled after that TextChanged run, so after each new selection the button
                ' waits until the user edits the name.
                ButtonAdvance.Text = ""
                ButtonAdvance.Enabled = False
                ButtonAdvance.BackColor = Color.FromKnownColor(KnownColor.Control)

            Else
                ' The caption is the Tag written by RadioControl, and the colour matches the arrow
                ' label.
                ButtonAdvance.Text = ButtonAdvance.Tag.ToString
                ButtonAdvance.Enabled = True
                ButtonAdvance.BackColor = Label_Arrow.BackColor

            End If

        Else
            '単独ファイルが選択された場合
            ButtonAdvance.Text = ""
            ' A lone .EUF keeps the button disabled and blank.
            ButtonAdvance.Enabled = False
            ButtonAdvance.BackColor = Color.FromKnownColor(KnownColor.Control)

        End If

    End Sub

    Private Sub TextBox_ReName_TextChanged(sender As Object, e As EventArgs) Handles TextBox_ReName.TextChanged
        ' Checks apply only in rename modes. When both labels are empty, no pair has been read
        ' yet, so nothing is validated.
        If RadioButton_ReNameA.Checked Or RadioButton_ReNameB.Checked Then
            '[.tte][.euf]がセットされていてからの処理としたいので。
            If Label_EUFfileName.Text = "" And Label_TTEfileName.Text = "" Then Exit Sub
            ' The message appears on every change that leaves the box empty, such as deleting the
            ' last character.
            If TextBox_ReName.Text = "" Then
                'ファイル名変更で名前がない。
                ButtonAdvance.Text = ""
                ButtonAdvance.Enabled = False
                ButtonAdvance.BackColor = Color.FromKnownColor(KnownColor.Control)

                MessageBox.Show("ファイル名がありません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Else
                '名前に使えない禁止文字、ピリオドが含まれていたら（前提としてそもそもファイル名がないケースは除外済み）
                '使えないものが含まれています。

                Dim Invalids As Char() = IO.Path.GetInvalidFileNameChars()
                ' A period is rejected along with the characters from GetInvalidFileNameChars, so
                ' only a base name can be typed while the extensions come from the pair. For
                ' example, NEWNAME passes, while NEW.NAME and A/B fail.
                If TextBox_ReName.Text.IndexOfAny(Invalids) >= 0 Or
                   TextBox_ReName.Text.Contains(".") Then

                    ButtonAdvance.Text = ""
                    ButtonAdvance.Enabled = False
                    ButtonAdvance.BackColor = Color.FromKnownColor(KnownColor.Control)

                    MessageBox.Show("ファイル名に使用できない文字が使われています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Else
                    ' A valid name restores the caption from the Tag and the arrow colour.
                    ButtonAdvance.Text = ButtonAdvance.Tag.ToString
                    ButtonAdvance.Enabled = True
                    ButtonAdvance.BackColor = Label_Arrow.BackColor

                End If

            End If
        End If

    End Sub


End Class
