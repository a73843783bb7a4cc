' Carries out the file operation chosen by the form's radio buttons on font file pairs (.TTE/.EUF)
' in the two folders held in the tags of Label_A and Label_B. Single-pair modes take their names
' from Label_TTEfileName and Label_EUFfileName, where "-" means no file. The two batch modes take
' their names from the selected items of ListBox_A or ListBox_B and add each file's partner. Each
' branch first settles name clashes or asks for confirmation, makes its file changes between
' EUDC_Reset.Disabled() and EUDC_Reset.Enabled(), and then reloads both folder labels and lists. A
' run that finishes ends with GetEUDC_Linkage and ClearSelections, which an early Exit Sub skips.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Basic Button Panel"
    ''' <summary>
    ''' Reads the two folder paths and the two file-name labels, then uses Select Case True so that
    ''' the first checked radio button, in the order listed below, picks the branch. If no button is
    ''' checked, no branch runs and only the two closing calls at the end happen. Each branch
    ''' reports its own result in a message box. Any Exit Sub inside a branch (a cancelled prompt, a
    ''' clash or a failure) also skips those closing calls. They therefore run only after a branch
    ''' succeeds or when nothing was chosen.
    ''' </summary>
    Private Sub ButtonAdvance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdvance.Click
        ' ラジオボタンのCheck状況で、処理プロシージャを呼び分ける
        ' ファイル操作に関して使用する変数を設定
        ' ラベルのタグからフォルダフルパスを取得する
        CheckEUDCeditWorking()

        ' parent_A_Directory and parent_B_Directory are the only folders the paths below are built
        ' from. Every branch reads side A, side B or both from these two and never reads the tags
        ' again.
        Dim parent_A_Directory As String
        Dim parent_B_Directory As String
        ' fileName_A and fileName_B change meaning by branch. In the batch modes they hold the
        ' selected file's name and its partner's name. In the duplicate modes they hold the new
        ' base name without its extension.
        Dim fileName_A As String
        Dim fileName_B As String
        ' FileExtension and fileOnlyName both hold extensions, not names. FileExtension goes with
        ' the TTE-side path and fileOnlyName with the EUF-side path. In the batch modes
        ' fileOnlyName receives the partner's extension.
        Dim FileExtension As String
        Dim fileOnlyName As String
        Dim fileName_TTE As String
        Dim fileName_EUF As String
        ' The four full paths are named after TTE and EUF. In the batch modes, however, the _TTE
        ' pair holds the selected file and the _EUF pair holds its partner, so a selected .EUF
        ' file travels through the _TTE variables.
        Dim fullpathFileSource_TTE As String = ""
        Dim fullpathFileDestination_TTE As String = ""
        Dim fullpathFileSource_EUF As String = ""
        Dim fullpathFileDestination_EUF As String = ""
        ' Each flag first means "the destination name is taken". After it is cleared, it is reused
        ' to mean "the file operation failed". In the move branches the first meaning is kept so
        ' that it can drive deletion of the old destination.
        Dim boolError_TTE As Boolean
        Dim boolError_EUF As Boolean
        ' InputString holds the operation's Japanese label, which is spliced into every prompt and
        ' result message of the branch.
        Dim InputString As String


        ' フォルダ名の取得
        Dim path_A As String = Label_A.Tag.ToString
        ' Both tags go through ToString, so they must be set before the button is clicked. A tag
        ' that is Nothing raises an exception here, before any file is touched.
        Dim path_B As String = Label_B.Tag.ToString
        parent_A_Directory = ""
        parent_B_Directory = ""

        ' A tag that names an existing file is cut down to its folder, so "C:\Fonts\EUDC.TTE"
        ' becomes "C:\Fonts". Any other tag is used as the folder itself.
        If IO.File.Exists(path_A) Then
            parent_A_Directory = Path.GetDirectoryName(path_A)
        Else
            ' A folder tag is taken exactly as written, including any trailing backslash. This
            ' matters for the equality test below.
            parent_A_Directory = path_A
        End If

        ' The same rule as for A: a tag naming an existing file is cut down to its folder, and any
        ' other tag is used as the folder.
        If IO.File.Exists(path_B) Then
            parent_B_Directory = Path.GetDirectoryName(path_B)
        Else
            parent_B_Directory = path_B
        End If

        ' フォルダ検査
        If (RadioButton_Save.Checked Or RadioButton_Install.Checked Or RadioButton_MoveAtoB.Checked _
            Or RadioButton_MoveBtoA.Checked) _
            AndAlso (parent_A_Directory = parent_B_Directory) Then
            ' Only the four single-pair transfers between A and B are refused when both sides name
            ' one folder, because source and destination would then be the same file. The test is
            ' plain string equality, so "C:\Fonts" and "C:\Fonts\" count as different folders and
            ' pass.
            System.Windows.Forms.MessageBox.Show("異なるフォルダを指定してください。" & vbCrLf & _
                                                 "処理はキャンセルされました。", _
                                                 "ＡとＢが同じ場所です", _
                                                 MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Exclamation)
            ' Leaving here skips GetEUDC_Linkage and ClearSelections at the end, and no file has
            ' been touched yet.
            Exit Sub
        End If


        ' ファイル名はRadiobutton未選択時、[-]と表示されているため、 
        ' [-]　は空欄と見なす。
        ' [-]　を検出した場合、ファイル系処理を行わないものとする

        fileName_TTE = Label_TTEfileName.Text
        ' A label showing "-" means no file of that kind was chosen. The single-pair branches
        ' compare against "-" before building each path, so a pair with only a TTE or only an EUF
        ' name is handled as a single file.
        fileName_EUF = Label_EUFfileName.Text
        FileExtension = ""
        fileName_A = ""
        fileName_B = ""
        fileOnlyName = ""
        boolError_TTE = False
        boolError_EUF = False
        fullpathFileSource_TTE = ""
        fullpathFileDestination_TTE = ""
        fullpathFileSource_EUF = ""
        fullpathFileDestination_EUF = ""
        InputString = ""


        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 共通部分は下記で処理される
        '    直接に名前を変えるものとそうでないものに分かれる
        '       直接に名前を変える切り分け作業
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Select Case True
            ' Save copies the named pair from A to B and keeps the names. Select Case True runs
            ' only the first Case that is True, so this ordering is the priority if more than one
            ' button were checked.
            Case RadioButton_Save.Checked
                ' 保存 [A]から[B]へ複写。ファイル名は変えない
                ' ファイル名は上書きされるため、配慮する

                InputString = "保存"

                ' Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    ' Source and destination share one file name and only the folder changes.
                    ' Example: A = C:\Work, B = D:\Backup and label EUDC.TTE give C:\Work\EUDC.TTE
                    ' as the source and D:\Backup\EUDC.TTE as the destination.
                    fullpathFileSource_TTE = Path.Combine(parent_A_Directory, fileName_TTE)
                    fullpathFileDestination_TTE = Path.Combine(parent_B_Directory, fileName_TTE)
                    If File.Exists(fullpathFileDestination_TTE) Then
                        ' Here the flag only records that the destination name is already taken;
                        ' nothing has been written yet.
                        boolError_TTE = True
                    End If
                End If

                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_A_Directory, fileName_EUF)
                    fullpathFileDestination_EUF = Path.Combine(parent_B_Directory, fileName_EUF)
                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If
                End If

                ' 同名ファイルの検査終了『boolError』変数にTrueが代入されていれば中断を促す
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' デフォルトボタンを[ Cancel ] にする
                    Dim result As DialogResult
                    ' One prompt covers both files. MessageBoxDefaultButton.Button2 makes Cancel
                    ' the default, so pressing Enter declines the overwrite.
                    result = System.Windows.Forms.MessageBox.Show(InputString & "先に同じ名前のファイルがあります。" & vbCrLf & vbCrLf & _
                                        "[ＯＫ]を選ぶと" & "外字ファイルは上書きされます。" & vbCrLf & _
                                            "本当に上書きしてよろしいですか？", _
                                            "同名ファイルの上書き確認", _
                                            MessageBoxButtons.OKCancel, _
                                            MessageBoxIcon.Exclamation, _
                                            MessageBoxDefaultButton.Button2)

                    ' Closing the box with Escape or the title-bar button also returns Cancel, so
                    ' only an explicit OK reaches the copy.
                    If result = Windows.Forms.DialogResult.Cancel Then
                        System.Windows.Forms.MessageBox.Show("キャンセルボタンが押されました。", _
                                                             InputString & "処理はキャンセルされました", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                End If

                ' 同名ファイルの検査終了
                ' 前のエラーの初期化
                boolError_TTE = False
                ' From here on the two flags mean "copy failed". The clash results must be cleared
                ' first, or a confirmed overwrite would be reported as an error.
                boolError_EUF = False
                '  保存を開始する
                ' システム部分：EUDC_Resetモジュール内の作業 
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()

                ' Overwrite is True because the user has already approved replacing any existing
                ' file. Without it, File.Copy would throw for an existing destination.
                If fileName_TTE <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_TTE, _
                                  fullpathFileDestination_TTE, _
                                  True)
                    Catch ex As System.Exception
                        ' A failed TTE copy does not stop the EUF copy, and nothing is undone, so
                        ' a failure can leave only one half of the pair in B.
                        boolError_TTE = True
                    End Try
                End If

                If fileName_EUF <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_EUF, _
                                  fullpathFileDestination_EUF, _
                                  True)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' 処理の結果
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要

                    System.Windows.Forms.MessageBox.Show("ファイルコピーでエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' The lists were already reloaded above, so they show whatever part of the
                    ' copy succeeded. This exit skips only the closing linkage and selection
                    ' calls.
                    Exit Sub
                End If
                ' 処理は正常に終了した
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                                            "対象のファイルは" & InputString & "先にコピーされており" & vbCrLf & _
                                            InputString & "元にも残っています。", _
                                            InputString & "処理成功", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)

            ' Batch save copies each item selected in ListBox_A from A to B, together with its
            ' partner file of the other extension. Clashes are asked about item by item, and an
            ' item the user refuses is skipped while the rest continue.
            Case RadioButton_SaveALL.Checked
                ' 一括保存 [A]から[B]へ複写。ファイル名は変えない
                ' ファイル名は上書きされるため、配慮する

                InputString = "一括保存"

                '選択されたファイル数を処理（ディレクトリは無視する）

                'Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                ' ファイル名の末尾にはそれぞれ「.euf」または「.tte」が付与されているため
                ' ファイル名には冗長部分を含む
                ' 冗長部分を取り除いたファイル名を使用して、ファイルアドレスを生成・利用する

                'エラー発生の検知
                Dim ShowErrorMessage As Boolean = False
                'メッセージボックスに[キャンセル]選択されたことを示す変数
                Dim Cancel As Boolean = False
                'boolError_Combine 「・・・・・」の形式の文字列
                Dim boolError_Combine As String = ""

                ' Each selected item is read by index on every pass. With no item selected the
                ' loop body never runs, and the success message is still shown.
                For Loop_Count As Integer = 0 To ListBox_A.SelectedItems.Count - 1
                    ' 項目ごとに上書き確認用の真偽値を初期化
                    boolError_TTE = False
                    ' Clearing the flags per item keeps one item's clash from blocking the next
                    ' item.
                    boolError_EUF = False

                    ' Path.GetFileNameWithoutExtension　は選択されたファイルの拡張子を除くファイル名
                    ' stringとしての冗長な拡張子を以下の処理で除去する
                    fileName_A = Path.GetFileNameWithoutExtension(ListBox_A.SelectedItems(Loop_Count).ToString)
                    ' Each selected item's text is taken as a file name inside folder A.
                    ' fileName_A and fileName_B start as the same base name and receive different
                    ' extensions below.
                    fileName_B = Path.GetFileNameWithoutExtension(ListBox_A.SelectedItems(Loop_Count).ToString)
                    ' Path.GetExtension keeps the leading dot and the original case, for example
                    ' ".TTE" or ".tte".
                    FileExtension = Path.GetExtension(ListBox_A.SelectedItems(Loop_Count).ToString)

                    ' 対象となるファイルの拡張子にそって対応する外字ファイルの拡張子を
                    ' 　コンバートによって生成します(.tte/.euf)
                    If FileExtension = ".TTE" Then
                        ' Only these four exact spellings are mapped to a partner, and the mapping
                        ' keeps the case: .TTE and .EUF pair with each other, as do .tte and .euf.
                        fileOnlyName = ".EUF"
                    ElseIf FileExtension = ".tte" Then
                        fileOnlyName = ".euf"
                    ElseIf FileExtension = ".EUF" Then
                        fileOnlyName = ".TTE"
                    ElseIf FileExtension = ".euf" Then
                        fileOnlyName = ".tte"
                    End If

                    ' 文字列の結合
                    fileName_A = fileName_A & FileExtension
                    ' Example: item "EUDC.TTE" gives fileName_A = "EUDC.TTE" and fileName_B =
                    ' "EUDC.EUF". Item "font.euf" gives "font.euf" and "font.tte".
                    fileName_B = fileName_B & fileOnlyName

                    ' ファイルが存在している場合、上書き対象のファイル名 を 「・・・・」で
                    ' カプセルして $boolError_Combine の後に追加する
                    boolError_Combine = ""
                    ' フルパスファイル名が入力される
                    fullpathFileSource_TTE = Path.Combine(parent_A_Directory, fileName_A)
                    ' The name stays the same and only the folder changes, so the selected file
                    ' goes from A to B as it is.
                    fullpathFileDestination_TTE = Path.Combine(parent_B_Directory, _
                                                               fileName_A)
                    If File.Exists(fullpathFileDestination_TTE) Then
                        ' Each clashing name is wrapped as "[ name ]" so the prompt can list it.
                        boolError_Combine = boolError_Combine & _
                                            "[ " & fileName_A & " ]"
                        boolError_TTE = True
                    End If
                    ' The partner file is looked up in A under the same base name with the mapped
                    ' extension.
                    fullpathFileSource_EUF = Path.Combine(parent_A_Directory, fileName_B)
                    fullpathFileDestination_EUF = Path.Combine(parent_B_Directory, _
                                                               fileName_B)

                    If File.Exists(fullpathFileDestination_EUF) Then
                        If boolError_Combine <> "" Then
                            ' A line break is added only when a name is already in the list. One
                            ' clash therefore shows one line and two clashes show two.
                            boolError_Combine = boolError_Combine & vbCrLf
                        End If
                        boolError_Combine = boolError_Combine & _
                                            "[ " & fileName_B & " ]"
                        boolError_EUF = True
                    End If

                    ' The prompt names exactly the clashing files of this item, and Cancel is the
                    ' default button.
                    If boolError_TTE = True Or boolError_EUF = True Then
                        ' ファイルが存在しているのでその名前を追加して警告

                        Dim result As DialogResult
                        result = System.Windows.Forms.MessageBox.Show( _
                                                                    InputString & "先に同じ名前のファイルがあります。" & vbCrLf & _
                                                                    boolError_Combine & vbCrLf & vbCrLf & _
                                                                    "この外字ファイルを上書きしますか？" & vbCrLf & _
                                                                    "[ＯＫ]を選ぶと外字ファイルは上書きされます。", _
                                                                    "同名ファイルの上書き確認", _
                                                                    MessageBoxButtons.OKCancel, _
                                                                    MessageBoxIcon.Exclamation, _
                                                                    MessageBoxDefaultButton.Button2)

                        ' OK clears both flags, which lets the copy below run with overwrite.
                        ' Cancel leaves the flags set, so only this item's copy is skipped, and
                        ' Cancel records that at least one item was passed over.
                        If result = Windows.Forms.DialogResult.OK Then
                            ' OK ボタンがクリックされたとき
                            ' boolErrorを初期化して、「上書き」処理を選択する
                            boolError_TTE = False
                            boolError_EUF = False
                        Else
                            ' Cancel ボタンがクリックされたとき
                            ' ファイル操作をキャンセルさせる
                            Cancel = True
                        End If
                    End If

                    ' Both files are copied only when neither clashes or the user accepted the
                    ' overwrite. If both halves of one pair are selected, that pair is processed
                    ' twice. The second pass finds the files just copied and asks again.
                    If boolError_TTE = False And boolError_EUF = False Then
                        ' システム部分：EUDC_Resetモジュール内の作業
                        ' Disabled() はEUDC.EUFに至る全てのシンボリックリンクを停止する
                        EUDC_Reset.Disabled()
                        Try
                            ' The source is not checked before copying. If a selected file's
                            ' partner is absent from A, the partner's copy throws and sets
                            ' ShowErrorMessage.
                            File.Copy(fullpathFileSource_TTE,
                                      fullpathFileDestination_TTE,
                                      True)
                        Catch ex As System.Exception
                            ' Errors are collected rather than acted on, so later items are still
                            ' processed and one error message covers the whole run.
                            ShowErrorMessage = True
                        End Try

                        Try
                            File.Copy(fullpathFileSource_EUF,
                                      fullpathFileDestination_EUF,
                                      True)
                        Catch ex As System.Exception
                            ShowErrorMessage = True
                        End Try

                        ' システム部分：EUDC_Resetモジュール内の作業終わり
                        ' Enabled() は　EUDC.EUFに至る全てのシンボリックリンクを回復する

                        EUDC_Reset.Enabled()

                    End If

                Next Loop_Count

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                '答えの出し方
                If ShowErrorMessage Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show("ファイルコピーでエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' A single failure anywhere in the batch replaces the success message, even if
                    ' other items were copied. The lists reloaded above show what was actually
                    ' written.
                    Exit Sub
                End If
                ' 処理は正常に終了した。上書き保護を要求した場合というしないケースがある

                boolError_Combine = ""
                ' boolError_Combine is reused here as the optional note that some items were
                ' skipped.
                If Cancel Then
                    boolError_Combine = vbCrLf & vbCrLf & "（いくつかの処理はキャンセルされました）"
                End If

                ' The success text is the same whether all items or only some were copied; the
                ' appended note is the only difference.
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                                        "対象のファイルは" & InputString & "先にコピーされており" & vbCrLf & _
                                                InputString & "元にも残っています。" & boolError_Combine, _
                                                InputString & "処理成功", _
                                                MessageBoxButtons.OK, _
                                                MessageBoxIcon.Information)
                ' 一括保存　処理完了

            Case RadioButton_MoveAtoB.Checked
                ' 移動 [A]から[B]へ移動。ファイル名は変えない
                ' ファイル名は上書きされるため、配慮する
                InputString = "移動"

                ' Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    ' Move A to B uses the same clash check as Save. It then moves the files
                    ' instead of copying them, so they leave A.
                    fullpathFileSource_TTE = Path.Combine(parent_A_Directory, fileName_TTE)
                    fullpathFileDestination_TTE = Path.Combine(parent_B_Directory, fileName_TTE)
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_TTE = True
                    End If
                End If

                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_A_Directory, fileName_EUF)
                    fullpathFileDestination_EUF = Path.Combine(parent_B_Directory, fileName_EUF)
                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If
                End If

                ' 同名ファイルの検査終了『boolError』変数にTrueが代入されていれば中断を促す
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' デフォルトボタンを[ Cancel ] にする
                    Dim result As DialogResult
                    ' The same Cancel-default prompt as Save. Declining here exits before any
                    ' deletion or move.
                    result = System.Windows.Forms.MessageBox.Show(InputString & "先に同じ名前のファイルがあります。" & vbCrLf & vbCrLf & _
                                        "[ＯＫ]を選ぶと" & "外字ファイルは上書きされます。" & vbCrLf & _
                                            "本当に上書きしてよろしいですか？", _
                                            "同名ファイルの上書き確認", _
                                            MessageBoxButtons.OKCancel, _
                                            MessageBoxIcon.Exclamation, _
                                            MessageBoxDefaultButton.Button2)

                    If result = Windows.Forms.DialogResult.Cancel Then
                        System.Windows.Forms.MessageBox.Show("キャンセルボタンが押されました。", _
                                                             InputString & "処理はキャンセルされました", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                End If

                ' 同名ファイルの検査終了
                ' 前のエラーの初期化は不必要

                ' 移動を開始する
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()

                ' The clash flags are not cleared after the prompt, because they now mark which
                ' destinations must be deleted. File.Move with two arguments throws when the
                ' destination exists.
                If boolError_TTE = True Then
                    ' 目的地の古いファイルを削除する
                    boolError_TTE = False
                    Try
                        File.Delete(fullpathFileDestination_TTE)
                    Catch ex As System.Exception
                        ' If the old destination cannot be deleted, the flag stays True. The move
                        ' below then skips this file and leaves its source in A.
                        boolError_TTE = True
                    End Try
                End If
                If boolError_EUF = True Then
                    ' 目的地の古いファイルを削除する
                    boolError_EUF = False
                    Try
                        File.Delete(fullpathFileDestination_EUF)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' A file is moved only when it was named and its destination is free. Example: the
                ' TTE destination is deleted but the EUF delete fails, so the TTE moves, the EUF
                ' stays in A and the error box appears.
                If fileName_TTE <> "-" And boolError_TTE = False Then
                    Try
                        ' fullpathFileSourceの指しているファイルが
                        ' fullpathFileDestinationの指している場所へ完全移動
                        File.Move(fullpathFileSource_TTE, _
                                  fullpathFileDestination_TTE)
                    Catch ex As System.Exception
                        ' A move failure sets the same flag as a delete failure. If a clash was
                        ' resolved above, the old destination has already been deleted by this
                        ' point.
                        boolError_TTE = True
                    End Try
                End If

                If fileName_EUF <> "-" And boolError_EUF = False Then
                    Try
                        ' fullpathFileSourceの指しているファイルが
                        ' fullpathFileDestinationの指している場所へ完全移動
                        File.Move(fullpathFileSource_EUF, _
                                  fullpathFileDestination_EUF)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' This one error message covers both delete failures and move failures, because
                ' both set the same flags.
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要

                    System.Windows.Forms.MessageBox.Show("ファイルの移動でエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                '処理は正常に終了した
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                                            InputString & "元にあったファイルは" & vbCrLf & _
                                            InputString & "先へ移動しています。", _
                                            InputString & "処理成功", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)


            ' Install copies the named pair the other way, from B into A, with the same flow as
            ' Save. Its prompt warns that overwriting may affect what is currently in effect.
            Case RadioButton_Install.Checked
                ' 設置 [B]から[A]へ複写。ファイル名は変えない
                ' ファイル名は上書きされるため、配慮する
                InputString = "設置"

                ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    ' The source is now built from folder B and the destination from folder A.
                    fullpathFileSource_TTE = Path.Combine(parent_B_Directory, fileName_TTE)
                    fullpathFileDestination_TTE = Path.Combine(parent_A_Directory, fileName_TTE)
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_TTE = True
                    End If
                End If

                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_B_Directory, fileName_EUF)
                    fullpathFileDestination_EUF = Path.Combine(parent_A_Directory, fileName_EUF)
                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If
                End If

                ' 同名ファイルの検査終了『boolError』変数にTrueが代入されていれば中断を促す
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' デフォルトボタンを[ Cancel ] にする
                    Dim result As DialogResult
                    ' Cancel is again the default button, so pressing Enter leaves A unchanged.
                    result = System.Windows.Forms.MessageBox.Show(InputString & "先に同じ名前のファイルがあります。" & vbCrLf & _
                                            "上書きすると反映情況に影響を与える恐れがあります。" & vbCrLf & vbCrLf & _
                                            "本当に上書きしてよろしいですか？", _
                                            "同名ファイルの上書き確認", _
                                            MessageBoxButtons.OKCancel, _
                                            MessageBoxIcon.Exclamation, _
                                            MessageBoxDefaultButton.Button2)
                    If result = Windows.Forms.DialogResult.Cancel Then
                        System.Windows.Forms.MessageBox.Show("キャンセルボタンが押されました。", _
                                                             InputString & "処理はキャンセルされました", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                End If

                ' 同名ファイルの検査終了
                ' 前のエラーの初期化
                boolError_TTE = False
                ' As in Save, the clash flags are cleared so that they can record copy failures.
                boolError_EUF = False
                ' 外字設置を開始する
                ' システム部分：EUDC_Resetモジュール内の作業
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()

                ' Overwrite is True for both copies because the clash was accepted above.
                If fileName_TTE <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_TTE, _
                                  fullpathFileDestination_TTE, _
                                  True)
                    Catch ex As System.Exception
                        boolError_TTE = True
                    End Try
                End If

                If fileName_EUF <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_EUF, _
                                  fullpathFileDestination_EUF, _
                                  True)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' Either copy failing shows the error box; the other file may still have been
                ' written into A.
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要

                    System.Windows.Forms.MessageBox.Show("ファイルコピーでエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                '処理は正常に終了した
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                            "対象のファイルは" & InputString & "先にコピーされており" & vbCrLf & _
                                                 InputString & "元にも残っています。", _
                                            InputString & "処理成功", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)

            ' Batch install mirrors batch save, with ListBox_B as the source list and A as the
            ' destination. The extension mapping, the per-item prompt and the skip-on-Cancel rule
            ' are the same.
            Case RadioButton_InstallALL.Checked
                ' 一括設置、選択されたファイルの数を処理、ただしディレクトリは無視する
                InputString = "一括設置"

                ' ファイル名の末尾にはそれぞれ「.euf」または「.tte」が付与されているため
                ' ファイル名には冗長部分を含む
                ' 冗長部分を取り除いたファイル名を使用して、ファイルアドレスを生成・利用する

                'エラー発生の検知
                Dim ShowErrorMessage As Boolean = False
                'メッセージボックスに[キャンセル]選択されたことを示す変数
                Dim Cancel As Boolean = False
                'boolError_Combine 「・・・・・」の形式の文字列
                Dim boolError_Combine As String = ""
                ' Items are read from ListBox_B, so their names are looked up in folder B.
                For Loop_Count As Integer = 0 To ListBox_B.SelectedItems.Count - 1
                    ' 項目ごとに上書き確認用の真偽値を初期化
                    boolError_TTE = False
                    boolError_EUF = False

                    ' Path.GetFileNameWithoutExtension　は選択されたファイルの拡張子を除くファイル名
                    ' stringとしての冗長な拡張子を以下の処理で除去する
                    fileName_A = Path.GetFileNameWithoutExtension(ListBox_B.SelectedItems(Loop_Count).ToString)
                    fileName_B = Path.GetFileNameWithoutExtension(ListBox_B.SelectedItems(Loop_Count).ToString)
                    ' The extension of the selected item decides which partner extension is
                    ' produced below.
                    FileExtension = Path.GetExtension(ListBox_B.SelectedItems(Loop_Count).ToString)

                    ' 対象となるファイルの拡張子にそって対応する外字ファイルの拡張子を
                    ' 　コンバートによって生成します(.tte/.euf)
                    If FileExtension = ".TTE" Then
                        ' The same four-way case-keeping map as in batch save.
                        fileOnlyName = ".EUF"
                    ElseIf FileExtension = ".tte" Then
                        fileOnlyName = ".euf"
                    ElseIf FileExtension = ".EUF" Then
                        fileOnlyName = ".TTE"
                    ElseIf FileExtension = ".euf" Then
                        fileOnlyName = ".tte"
                    End If

                    ' 文字列の結合
                    fileName_A = fileName_A & FileExtension
                    ' Example: item "EUDC.euf" gives fileName_A = "EUDC.euf" and fileName_B =
                    ' "EUDC.tte".
                    fileName_B = fileName_B & fileOnlyName

                    ' ファイルが存在している場合、上書き対象のファイル名 を 「・・・・」で
                    ' カプセルして $boolError_Combine の後に追加する
                    boolError_Combine = ""
                    ' フルパスファイル名が入力される
                    ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す

                    fullpathFileSource_TTE = Path.Combine(parent_B_Directory, fileName_A)
                    ' All four paths are built before the clash checks here. The order differs
                    ' from batch save, but the resulting values are the same.
                    fullpathFileSource_EUF = Path.Combine(parent_B_Directory, fileName_B)
                    fullpathFileDestination_TTE = Path.Combine(parent_A_Directory, _
                                                              fileName_A)
                    fullpathFileDestination_EUF = Path.Combine(parent_A_Directory, _
                                                               fileName_B)

                    ' The selected file's name is listed first, and the partner's name follows it
                    ' on a new line.
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_Combine = boolError_Combine & _
                                            "[ " & fileName_A & " ]"
                        boolError_TTE = True
                    End If

                    If File.Exists(fullpathFileDestination_EUF) Then
                        If boolError_Combine <> "" Then
                            boolError_Combine = boolError_Combine & vbCrLf
                        End If
                        boolError_Combine = boolError_Combine & _
                                            "[ " & fileName_B & " ]"
                        boolError_EUF = True
                    End If

                    If boolError_TTE = True Or boolError_EUF = True Then
                        ' ファイルが存在しているのでその名前を追加して警告

                        Dim result As DialogResult
                        result = System.Windows.Forms.MessageBox.Show( _
                                                                    InputString & "先に同じ名前のファイルがあります。" & vbCrLf & _
                                                                    boolError_Combine & vbCrLf & vbCrLf & _
                                                                    "この外字ファイルを上書きしますか？" & vbCrLf & _
                                                                              "[ＯＫ]を選ぶと外字ファイルは上書きされます。", _
                                                                    "同名ファイルの上書き確認", _
                                                                    MessageBoxButtons.OKCancel, _
                                                                    MessageBoxIcon.Exclamation, _
                                                                    MessageBoxDefaultButton.Button2)

                        ' Only this item's flags change, so a Cancel on one item never stops the
                        ' later items.
                        If result = Windows.Forms.DialogResult.OK Then
                            ' OK ボタンがクリックされたとき
                            ' boolErrorを初期化して、「上書き」処理を選択する
                            boolError_TTE = False
                            boolError_EUF = False
                        Else
                            ' Cancel ボタンがクリックされたとき
                            ' ファイル操作をキャンセルさせる
                            Cancel = True
                        End If
                    End If


                    ' Disabled and Enabled are called once for each copied item rather than once
                    ' per batch, and not at all for a skipped item.
                    If boolError_TTE = False And boolError_EUF = False Then
                        '同名ファイル検査終了

                        ' 外字設置を開始する
                        ' システム部分：EUDC_Resetモジュール内の作業
                        ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                        EUDC_Reset.Disabled()

                        Try
                            File.Copy(fullpathFileSource_TTE,
                                      fullpathFileDestination_TTE,
                                      True)
                        Catch ex As System.Exception
                            ' As in batch save, copy failures are only recorded, and a partner
                            ' missing from B counts as a failure.
                            ShowErrorMessage = True
                        End Try

                        Try
                            File.Copy(fullpathFileSource_EUF,
                                      fullpathFileDestination_EUF,
                                      True)
                        Catch ex As System.Exception
                            ShowErrorMessage = True
                        End Try

                        ' システム部分：EUDC_Resetモジュール内の作業終わり
                        ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                        EUDC_Reset.Enabled()
                    End If
                Next Loop_Count


                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                '答えの出し方
                If ShowErrorMessage Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show("ファイルコピーでエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Exiting here drops the skipped-items note, and the error message takes its
                    ' place.
                    Exit Sub
                End If
                ' 処理は正常に終了した。上書き保護を要求した場合というしないケースがある


                boolError_Combine = ""
                If Cancel Then
                    boolError_Combine = vbCrLf & vbCrLf & "（いくつかの処理はキャンセルされました）"
                End If

                ' Shown after any run without a copy failure, including one where every item was
                ' cancelled.
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                            "対象のファイルは" & InputString & "先にコピーされており" & vbCrLf & _
                                                 InputString & "元にも残っています。" & boolError_Combine, _
                                            InputString & "処理成功", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)

                ' 一括設置の終了

            Case RadioButton_MoveBtoA.Checked
                ' 移動 [B]から[A]へ移動。ファイル名は変えない
                ' ファイル名は上書きされるため、配慮する
                InputString = "移動"

                ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    ' Move B to A mirrors Move A to B with the folders swapped.
                    fullpathFileSource_TTE = Path.Combine(parent_B_Directory, fileName_TTE)
                    fullpathFileDestination_TTE = Path.Combine(parent_A_Directory, fileName_TTE)
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_TTE = True
                    End If
                End If

                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_B_Directory, fileName_EUF)
                    fullpathFileDestination_EUF = Path.Combine(parent_A_Directory, fileName_EUF)
                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If
                End If

                ' 同名ファイルの検査終了『boolError』変数にTrueが代入されていれば中断を促す
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' デフォルトボタンを[ Cancel ] にする
                    Dim result As DialogResult
                    ' This prompt uses the Install wording because the destination is A.
                    result = System.Windows.Forms.MessageBox.Show(InputString & "先に同じ名前のファイルがあります。" & vbCrLf & _
                                            "上書きすると反映情況に影響を与える恐れがあります。" & vbCrLf & vbCrLf & _
                                            "本当に上書きしてよろしいですか？", _
                                            "同名ファイルの上書き確認", _
                                            MessageBoxButtons.OKCancel, _
                                            MessageBoxIcon.Exclamation, _
                                            MessageBoxDefaultButton.Button2)
                    If result = Windows.Forms.DialogResult.Cancel Then
                        System.Windows.Forms.MessageBox.Show("キャンセルボタンが押されました。", _
                                                             InputString & "処理はキャンセルされました", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                End If

                ' 同名ファイルの検査終了
                ' 移動を開始する
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()

                ' The old destination in A is deleted first for the same reason as in Move A to B:
                ' a two-argument File.Move refuses an existing destination.
                If boolError_TTE = True Then
                    ' 目的地の古いファイルを削除する
                    boolError_TTE = False
                    Try
                        File.Delete(fullpathFileDestination_TTE)
                    Catch ex As System.Exception
                        boolError_TTE = True
                    End Try
                End If
                If boolError_EUF = True Then
                    ' 目的地の古いファイルを削除する
                    boolError_EUF = False
                    Try
                        File.Delete(fullpathFileDestination_EUF)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' A failed delete above keeps the flag True and so prevents this move.
                If fileName_TTE <> "-" And boolError_TTE = False Then
                    Try
                        ' fullpathFileSourceの指しているファイルが
                        ' fullpathFileDestinationの指している場所へ完全移動
                        File.Move(fullpathFileSource_TTE,
                                  fullpathFileDestination_TTE)
                    Catch ex As System.Exception
                        boolError_TTE = True
                    End Try
                End If

                If fileName_EUF <> "-" And boolError_EUF = False Then
                    Try
                        ' fullpathFileSourceの指しているファイルが
                        ' fullpathFileDestinationの指している場所へ完全移動
                        File.Move(fullpathFileSource_EUF,
                                  fullpathFileDestination_EUF)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' Any delete or move failure in this branch ends here, after both lists have been
                ' reloaded.
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show("ファイルの移動でエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                ' 処理は正常に終了
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                InputString & "元にあったファイルは" & vbCrLf & _
                        InputString & "先へ移動しています。", _
                InputString & "処理成功", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Information)


            ' Duplicate in A copies the named files within folder A under a new name: the old base
            ' name plus " - コピー", with each file's extension kept. No prompt is shown, because a
            ' taken name is avoided by numbering instead.
            Case RadioButton_CopyA.Checked
                ' Ａ．で複製 [A]からファイル名を変えて[A]に複写。
                ' 新しいファイル名は同じフォルダで使われていないものとする
                InputString = "複製"

                ' Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    ' The source and the copy are both in folder A.
                    fullpathFileSource_TTE = Path.Combine(parent_A_Directory, fileName_TTE)

                    ' fullpathFileSource_TTE　の Extension を取得する　（.tte）
                    ' Extensionを合成に使用する
                    FileExtension = Path.GetExtension(fullpathFileSource_TTE)

                    ' filename_A クリエート
                    fileName_A = Path.GetFileNameWithoutExtension(fullpathFileSource_TTE) & " - コピー"
                    ' Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                    fullpathFileDestination_TTE = Path.Combine(parent_A_Directory,
                                                               fileName_A & FileExtension)
                    ' Example: "EUDC.TTE" gives "EUDC - コピー.TTE". The flag is set if that name is
                    ' already taken.
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_TTE = True
                    End If

                End If
                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_A_Directory, fileName_EUF)
                    ' fullpathFileSource_EUFの Extension を取得する　（.euf）
                    ' Extensionを合成に使用する
                    fileOnlyName = Path.GetExtension(fullpathFileSource_EUF)
                    ' filename_B クリエート
                    fileName_B = Path.GetFileNameWithoutExtension(fullpathFileSource_EUF) & " - コピー"
                    ' The EUF extension is kept in fileOnlyName, so both extensions are still
                    ' available to the numbering loop below.
                    fullpathFileDestination_EUF = Path.Combine(parent_A_Directory,
                                                               fileName_B & fileOnlyName)

                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If

                End If

                ' If either first-choice name is taken, both files are renumbered together, so the
                ' pair keeps one shared number.
                If boolError_TTE = True Or boolError_EUF = True Then
                    Dim num As Integer = 0
                    Do
                        ' num starts at 1 and grows until one number is free for every named file.
                        ' Example: if "EUDC - コピー.TTE" and "EUDC - コピー (1).EUF" exist, num 1 fails
                        ' on the EUF and num 2 gives "EUDC - コピー (2).TTE" and "EUDC - コピー
                        ' (2).EUF".
                        num += 1
                        If fileName_TTE <> "-" Then
                            fileName_A = Path.GetFileNameWithoutExtension(fullpathFileSource_TTE) & _
                                                    " - コピー (" & num.ToString & ")"
                            fullpathFileDestination_TTE = Path.Combine(parent_A_Directory, _
                                                                       fileName_A & FileExtension)
                            ' Inside the loop a flag is set again whenever the name at this number
                            ' is taken. A file marked "-" never had its flag set, so it does not hold
                            ' up the loop.
                            If File.Exists(fullpathFileDestination_TTE) = False Then
                                boolError_TTE = False
                            Else
                                boolError_TTE = True
                            End If
                        End If

                        If fileName_EUF <> "-" Then

                            fileName_B = Path.GetFileNameWithoutExtension(fullpathFileSource_EUF) & _
                                                    " - コピー (" & num.ToString & ")"
                            fullpathFileDestination_EUF = Path.Combine(parent_A_Directory, _
                                                                    fileName_B & fileOnlyName)
                            ' The EUF name is checked at the same number as the TTE name, and the
                            ' loop repeats while either one is taken.
                            If File.Exists(fullpathFileDestination_EUF) = False Then
                                boolError_EUF = False
                            Else
                                boolError_EUF = True
                            End If
                        End If
                    Loop While boolError_TTE = True Or boolError_EUF = True
                End If

                ' システム部分：EUDC_Resetモジュール内の作業
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する

                EUDC_Reset.Disabled()

                ' Overwrite is True, but the numbering above has already picked names that did not
                ' exist when they were checked.
                If fileName_TTE <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_TTE, _
                                  fullpathFileDestination_TTE, _
                                  True)
                    Catch ex As System.Exception
                        boolError_TTE = True
                    End Try
                End If

                If fileName_EUF <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_EUF, _
                                  fullpathFileDestination_EUF, _
                                  True)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' The loop always leaves both flags False, so here they mean only that a copy
                ' failed. The success text below shows the base name of the TTE copy.
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show("ファイルコピーでエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                '処理は正常に終了した
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                    "Ａ．に新しく" & InputString & "されたファイル名は次のとおりです。" & vbCrLf & _
                            "[ " & System.IO.Path.GetFileNameWithoutExtension(fullpathFileDestination_TTE) & " ]",
                InputString & "処理成功", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)

            ' Rename in A uses File.Move within folder A to give both named files the base name
            ' typed into TextBox_ReName, each keeping its own extension.
            Case RadioButton_ReNameA.Checked
                ' 名前の変更 [A]のファイル名を変える
                InputString = "名前の変更"

                ' Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    fullpathFileSource_TTE = Path.Combine(parent_A_Directory, fileName_TTE)

                    ' fullpathFileSource_TTE　の Extension を取得する　（.tte）
                    ' Extensionを合成に使用する
                    FileExtension = Path.GetExtension(fullpathFileSource_TTE)

                    ' Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                    fullpathFileDestination_TTE = Path.Combine(parent_A_Directory,
                                                               TextBox_ReName.Text & FileExtension)
                    ' Example: the text "MyGaiji" and the label "EUDC.TTE" target "MyGaiji.TTE" in
                    ' A. Typing the current base name also counts as taken, because the file
                    ' itself is found.
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_TTE = True
                    End If

                End If
                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_A_Directory, fileName_EUF)
                    ' fullpathFileSource_EUFの Extension を取得する　（.euf）
                    ' Extensionを合成に使用する
                    fileOnlyName = Path.GetExtension(fullpathFileSource_EUF)

                    ' Path.Combine(parent_A_Directory, ファイル名)はフルパスのファイル名を返す
                    fullpathFileDestination_EUF = Path.Combine(parent_A_Directory, _
                                                               TextBox_ReName.Text & fileOnlyName)
                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If

                End If

                ' 同名ファイルの検査終了『boolError』変数にTrueが代入されていれば中断
                If boolError_TTE = True Or boolError_EUF = True Then
                    ' Unlike the copy modes there is no overwrite choice here: any clash cancels
                    ' the rename.
                    System.Windows.Forms.MessageBox.Show( _
                                                       "Ａ．に同じ名前のファイルがあります。" & vbCrLf & vbCrLf & _
                                                       "" & InputString & "はキャンセルされました。",
                                                       "同名のファイルが存在", _
                                                       MessageBoxButtons.OK, _
                                                       MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' 同名ファイルの検査終了
                ' 名前の変更を開始する
                ' 前のエラーの初期化
                boolError_TTE = False
                ' The flags now record move failures.
                boolError_EUF = False
                ' システム部分：EUDC_Resetモジュール内の作業
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()

                If fileName_TTE <> "-" Then
                    Try
                        ' A move within one folder is a rename. Each file is tried even if the
                        ' other failed, so one file can end up renamed and the other not.
                        File.Move(fullpathFileSource_TTE, _
                                  fullpathFileDestination_TTE)
                    Catch ex As System.Exception
                        boolError_TTE = True
                    End Try
                End If

                If fileName_EUF <> "-" Then
                    Try
                        File.Move(fullpathFileSource_EUF, _
                                  fullpathFileDestination_EUF)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If

                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' Either failed rename shows this error after both lists have been reloaded.
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show(InputString & "でエラーが発生しました。" & vbCrLf + _
                                                         "処理対象のファイルを確認してください。", _
                                            "ファイルエラー", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Error)
                    Exit Sub
                End If
                System.Windows.Forms.MessageBox.Show(InputString & "は正常に終了しました。", _
                            InputString & "の成功", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

            ' Delete in A sends the named files to the Recycle Bin after one confirmation, rather
            ' than removing them permanently.
            Case RadioButton_DeleteA.Checked
                ' Ａ．に設置された　外字ファイル（.EUF、.TTE）を削除する
                InputString = "削除"

                ' デフォルトボタンを[ Cancel ] にする
                Dim result As DialogResult
                ' The confirmation is asked before Disabled is called, so declining leaves
                ' everything untouched. Cancel is the default button.
                result = System.Windows.Forms.MessageBox.Show("指定されたファイルを削除しようとしています。" & vbCrLf & _
                                                 "本当に削除してよろしいですか？", _
                                                 "削除前の最終確認", _
                                                 MessageBoxButtons.OKCancel, _
                                                 MessageBoxIcon.Exclamation, _
                                                 MessageBoxDefaultButton.Button2)
                If result = Windows.Forms.DialogResult.Cancel Then
                    ' キャンセルが押された場合の処理
                    System.Windows.Forms.MessageBox.Show("削除処理はキャンセルされました。", _
                                                        "削除不成立", _
                                                         MessageBoxButtons.OK, _
                                                         MessageBoxIcon.Information)
                    Exit Sub
                End If

                ' システム部分：EUDC_Resetモジュール内の作業
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()

                If fileName_TTE <> "-" Then
                    ' fullpathFileSourceの指しているファイル[Ａ]を消す。
                    fullpathFileSource_TTE = Path.Combine(parent_A_Directory, fileName_TTE)
                    ' A named file that is not found in A counts as an error. The result box then
                    ' reports a failure even though nothing needed deleting.
                    If File.Exists(fullpathFileSource_TTE) = True Then
                        ' UIOption.OnlyErrorDialogs hides progress dialogs but lets error dialogs
                        ' appear, and RecycleOption.SendToRecycleBin keeps the file recoverable.
                        Try
                            ' ファイルを削除し、ごみ箱に移動する
                            My.Computer.FileSystem.DeleteFile( _
                            fullpathFileSource_TTE, _
                            Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                        Catch ex As System.Exception
                            ' エラー対策
                            boolError_TTE = True
                        End Try
                    Else
                        ' 検知なしもエラーにカウント
                        boolError_TTE = True
                    End If
                End If

                If fileName_EUF <> "-" Then
                    ' fullpathFileSourceの指しているファイル[Ａ]を消す。
                    fullpathFileSource_EUF = Path.Combine(parent_A_Directory, fileName_EUF)
                    If File.Exists(fullpathFileSource_EUF) = True Then
                        Try
                            ' ファイルを削除し、ごみ箱に移動する
                            My.Computer.FileSystem.DeleteFile( _
                            fullpathFileSource_EUF, _
                            Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                        Catch ex As System.Exception
                            ' エラー対策
                            boolError_EUF = True
                        End Try
                    Else
                        ' 検知なしもエラーにカウント
                        boolError_EUF = True
                    End If
                End If
                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' A missing file or a failed delete on either side leads here.
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show("ファイルの" & InputString & "でエラーが発生しました。" & vbCrLf & _
                                                         "処理対象のファイルを確認してください。", _
                                            "ファイルエラー", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' The success text states that the A files went to the Recycle Bin.
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                    InputString & "元（Ａ）にあったファイルは" & vbCrLf + _
                    "「ごみ箱」へ移動しています。", _
                                InputString & "処理成功", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Information)

            ' Duplicate in B mirrors Duplicate in A inside folder B, with the same " - コピー" naming
            ' and the same shared numbering.
            Case RadioButton_CopyB.Checked
                ' Ｂ．で複製 [B]からファイル名を変えて[B]に複写。
                ' 新しいファイル名は同じフォルダで使われていないものとする
                InputString = "複製"

                ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    fullpathFileSource_TTE = Path.Combine(parent_B_Directory, fileName_TTE)

                    ' fullpathFileSource_TTE　の Extension を取得する　（.tte）
                    FileExtension = Path.GetExtension(fullpathFileSource_TTE)

                    ' filename_A クリエート
                    fileName_A = Path.GetFileNameWithoutExtension(fullpathFileSource_TTE) & " - コピー"

                    ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す
                    fullpathFileDestination_TTE = Path.Combine(parent_B_Directory,
                                                               fileName_A & FileExtension)
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_TTE = True
                    End If

                End If
                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_B_Directory, fileName_EUF)
                    ' fullpathFileSource_EUFの Extension を取得する　（.euf）
                    fileOnlyName = Path.GetExtension(fullpathFileSource_EUF)

                    ' filename_B クリエート
                    fileName_B = Path.GetFileNameWithoutExtension(fullpathFileSource_EUF) + " - コピー"
                    ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す
                    fullpathFileDestination_EUF = Path.Combine(parent_B_Directory,
                                                               fileName_B & fileOnlyName)

                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If
                End If
                ' The same numbering search as in A: num rises from 1 until the TTE and EUF names
                ' with that number are both free in B.
                If boolError_TTE = True Or boolError_EUF = True Then
                    Dim num As Integer = 0
                    Do
                        num += 1
                        If fileName_TTE <> "-" Then
                            fileName_A = Path.GetFileNameWithoutExtension(fullpathFileSource_TTE) & _
                                  " - コピー (" & num.ToString & ")"
                            fullpathFileDestination_TTE = Path.Combine(parent_B_Directory, _
                                                            fileName_A & FileExtension)
                            If File.Exists(fullpathFileDestination_TTE) = False Then
                                boolError_TTE = False
                            Else
                                boolError_TTE = True
                            End If
                        End If
                        If fileName_EUF <> "-" Then
                            fileName_B = Path.GetFileNameWithoutExtension(fullpathFileSource_EUF) & _
                                  " - コピー (" & num.ToString & ")"
                            fullpathFileDestination_EUF = Path.Combine(parent_B_Directory, _
                                                              fileName_B & fileOnlyName)

                            If File.Exists(fullpathFileDestination_EUF) = False Then
                                boolError_EUF = False
                            Else
                                boolError_EUF = True
                            End If
                        End If
                    Loop While boolError_TTE = True Or boolError_EUF = True
                End If

                ' システム部分：EUDC_Resetモジュール内の作業
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()


                If fileName_TTE <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_TTE, _
                                  fullpathFileDestination_TTE, _
                                  True)
                    Catch ex As System.Exception
                        boolError_TTE = True
                    End Try
                End If

                If fileName_EUF <> "-" Then
                    Try
                        File.Copy(fullpathFileSource_EUF, _
                                  fullpathFileDestination_EUF, _
                                  True)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If
                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                ' As in A, the success text names only the base name of the TTE copy.
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show("ファイルコピーでエラーが発生しました。" & vbCrLf & _
                        "処理対象のファイルを確認してください。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                '処理は正常に終了した
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                "Ｂ．に新しく" & InputString & "されたファイル名は次のとおりです。" & vbCrLf & _
                            "[ " & System.IO.Path.GetFileNameWithoutExtension(fullpathFileDestination_TTE) & " ]", _
            InputString & "処理成功", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)


            ' Rename in B mirrors Rename in A inside folder B, with the same cancel-on-clash rule.
            Case RadioButton_ReNameB.Checked
                ' 名前の変更 [B]のファイル名を変える
                InputString = "名前の変更"

                ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す
                If fileName_TTE <> "-" Then
                    fullpathFileSource_TTE = Path.Combine(parent_B_Directory, fileName_TTE)

                    ' fullpathFileSource_TTE　の Extension を取得する　（.tte）
                    ' Extensionを合成に使用する
                    FileExtension = Path.GetExtension(fullpathFileSource_TTE)

                    ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す
                    fullpathFileDestination_TTE = Path.Combine(parent_B_Directory,
                                                               TextBox_ReName.Text & FileExtension)
                    If File.Exists(fullpathFileDestination_TTE) Then
                        boolError_TTE = True
                    End If
                End If
                If fileName_EUF <> "-" Then
                    fullpathFileSource_EUF = Path.Combine(parent_B_Directory, fileName_EUF)
                    ' fullpathFileSource_EUFの Extension を取得する　（.euf）
                    ' Extensionを合成に使用する
                    fileOnlyName = Path.GetExtension(fullpathFileSource_EUF)
                    ' Path.Combine(parent_B_Directory, ファイル名)はフルパスのファイル名を返す

                    fullpathFileDestination_EUF = Path.Combine(parent_B_Directory,
                                                               TextBox_ReName.Text & fileOnlyName)
                    If File.Exists(fullpathFileDestination_EUF) Then
                        boolError_EUF = True
                    End If
                End If

                ' 同名ファイルの検査終了『boolError』変数にTrueが代入されていれば中断
                If boolError_TTE = True Or boolError_EUF = True Then
                    System.Windows.Forms.MessageBox.Show( _
                                                       "Ｂ．に同じ名前のファイルがあります。" & vbCrLf & vbCrLf & _
                                                       "" & InputString & "はキャンセルされました。",
                                                       "同名のファイルが存在", _
                                                       MessageBoxButtons.OK, _
                                                       MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' 同名ファイルの検査終了
                ' 名前の変更を開始する
                ' 前のエラーの初期化
                boolError_TTE = False
                boolError_EUF = False
                ' システム部分：EUDC_Resetモジュール内の作業
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()


                ' Each file is renamed separately, so a failure on one does not stop the other.
                If fileName_TTE <> "-" Then
                    Try
                        File.Move(fullpathFileSource_TTE, _
                                  fullpathFileDestination_TTE)
                    Catch ex As System.Exception
                        boolError_TTE = True
                    End Try

                End If
                If fileName_EUF <> "-" Then
                    Try
                        File.Move(fullpathFileSource_EUF, _
                                  fullpathFileDestination_EUF)
                    Catch ex As System.Exception
                        boolError_EUF = True
                    End Try
                End If
                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)
                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show(InputString & "でエラーが発生しました。" & vbCrLf + _
                        "処理対象のファイルを確認してください。", _
                                            "ファイルエラー", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Error)
                    Exit Sub
                End If
                System.Windows.Forms.MessageBox.Show(InputString & "は正常に終了しました。", _
                            InputString & "の成功", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)


            ' Delete in B mirrors Delete in A for folder B: confirm first, then send to the
            ' Recycle Bin, and count a missing file as an error.
            Case RadioButton_DeleteB.Checked
                ' Ｂ．に設置された　外字ファイル（.EUF、.TTE）を削除する
                ' デフォルトボタンを[ Cancel ] にする
                InputString = "削除"

                ' Each Case is its own block in Visual Basic, so this result does not conflict
                ' with the one declared in Delete in A.
                Dim result As DialogResult
                result = System.Windows.Forms.MessageBox.Show("指定されたファイルを削除しようとしています。" & vbCrLf & _
                                                 "本当に削除してよろしいですか？", _
                                                 "削除前の最終確認", _
                                                 MessageBoxButtons.OKCancel, _
                                                 MessageBoxIcon.Exclamation, _
                                                 MessageBoxDefaultButton.Button2)
                If result = Windows.Forms.DialogResult.Cancel Then
                    ' キャンセルが押された場合の処理
                    System.Windows.Forms.MessageBox.Show("削除処理はキャンセルされました。", _
                                                        "削除不成立", _
                                                         MessageBoxButtons.OK, _
                                                         MessageBoxIcon.Information)
                    Exit Sub
                End If

                ' システム部分：EUDC_Resetモジュール内の作業
                ' Disabled() は、  EUDC.EUFに至る全てのシンボリックリンクを停止する
                EUDC_Reset.Disabled()

                If fileName_TTE <> "-" Then
                    ' fullpathFileSourceの指しているファイル[Ｂ]を消す。
                    fullpathFileSource_TTE = Path.Combine(parent_B_Directory, fileName_TTE)
                    ' The existence check keeps a missing file from reaching DeleteFile; it is
                    ' flagged as an error instead.
                    If File.Exists(fullpathFileSource_TTE) = True Then
                        Try
                            ' ファイルを削除し、ごみ箱に移動する
                            My.Computer.FileSystem.DeleteFile( _
                            fullpathFileSource_TTE, _
                            Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                        Catch ex As System.Exception
                            ' エラー対策
                            boolError_TTE = True
                        End Try
                    Else
                        ' 検知なしもエラーにカウント
                        boolError_TTE = True
                    End If
                End If
                If fileName_EUF <> "-" Then
                    ' fullpathFileSourceの指しているファイル[Ｂ]を消す。
                    fullpathFileSource_EUF = Path.Combine(parent_B_Directory, fileName_EUF)
                    If File.Exists(fullpathFileSource_EUF) = True Then
                        Try
                            ' ファイルを削除し、ごみ箱に移動する
                            My.Computer.FileSystem.DeleteFile( _
                            fullpathFileSource_EUF, _
                            Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                        Catch ex As System.Exception
                            ' エラー対策
                            boolError_EUF = True
                        End Try
                    Else
                        ' 検知なしもエラーにカウント
                        boolError_EUF = True
                    End If
                End If
                ' システム部分：EUDC_Resetモジュール内の作業終わり
                ' Enabled() は、  EUDC.EUFに至る全てのシンボリックリンクを復元する
                EUDC_Reset.Enabled()

                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_A)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_A, ListBox_A)
                ' フォルダラベルの再視覚化
                FolderLabel_Visualize(Label_B)
                ' リストボックスの再読込み
                Get_EUDCfiles(Label_B, ListBox_B)

                If (boolError_TTE = True) Or (boolError_EUF = True) Then
                    ' エラー対策が必要
                    System.Windows.Forms.MessageBox.Show("ファイルの" & InputString & "でエラーが発生しました。" & vbCrLf & _
                                                         "処理対象のファイルを確認してください。", _
                                            "ファイルエラー", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Error)
                    Exit Sub
                End If
                System.Windows.Forms.MessageBox.Show(InputString & "の処理は正常に終了しました。" & vbCrLf & vbCrLf & _
                    InputString & "元（Ｂ）にあったファイルは" & vbCrLf + _
                    "「ごみ箱」へ移動しています。", _
                                InputString & "処理成功", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Information)


        End Select
        ' Runs only when no branch exited early, that is, after a successful operation or when no
        ' radio button was checked.
        GetEUDC_Linkage()
        ' Like the call above, this is skipped by every Exit Sub in the branches.
        ClearSelections()

    End Sub
#End Region

End Class
