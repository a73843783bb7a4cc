' Runs a text editing dialog that applies pasting, clearing, alignment and caret edits to a
' RichTextBox and a plain TextBox at the same time, starting from the text shown on the calculator
' display of Form1. Load saves the display's back color, text color and font, and the reset
' buttons later put these values back. The cursor, delete and space buttons share one routine,
' Timer_Proc, which picks its action from the TimerSW string. A press runs that routine once,
' Timer1 waits out the keyboard delay, and then Timer2 repeats the action until the button is
' released. CheckBoxRTB decides which box Copy and Save use. The font and color helpers take a
' code: 0 for the TextBox, 1 for the whole RichTextBox, 2 for the RichTextBox selection.
Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

#Region "Declare_Variable"
    ' ＲＴＢ：RichTextBox/  ＴＢＸ：TextBox/
    ' Ｒ：Red/ Ｇ：Green/ Ｂ：Blue/ Ａ：Alfa(Transparency) /Ｃ：Gray Scale
    ' ＵｎＤｏ/ＲｅＤｏ利用形成 
#End Region
#Region "Dialog_Setup"
    '************************************************************************************
    '*                     ＤＩＳＰＬＡＹ　ＤＩＡＬＯＧ　ＳＥＴＵＰ                    *
    '************************************************************************************
    Private Sub Dialog10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' タイマーの時間設定
        Timer1.Interval = (SystemInformation.KeyboardDelay + 1) * 250
        ' The system keyboard settings set the auto-repeat timing. KeyboardDelay is 0 to 3, so
        ' Timer1 waits 250 to 1000 ms before repeating starts. KeyboardSpeed is 0 to 31, so Timer2
        ' repeats every 400 ms at speed 0, down to about 400 - 367 = 33 ms at speed 31.
        Timer2.Interval = 400 - SystemInformation.KeyboardSpeed * 11.8387

        ' 環境保存
        InitBaseColor = Form1.TableLayoutPanel_DentakuDisp.BackColor
        ' These three values are kept as the defaults. Both boxes start with them, and every reset
        ' button below returns to them.
        InitTextColor = Form1.Label_display0.ForeColor
        ' The font is rebuilt from its name, size and style, so the editor holds its own Font
        ' object rather than the one used by Form1's label.
        InitTextFont = New Font(Form1.Label_display0.Font.Name, Form1.Label_display0.Font.Size, Form1.Label_display0.Font.Style)
        '----------------------------------------------------------------------------
        ' 初期画面設定
        RichTextBox1.BackColor = InitBaseColor
        RichTextBox1.ForeColor = InitTextColor
        RichTextBox1.Font = InitTextFont
        ' The Selection* values are set as well as the control-wide values so that text typed at
        ' the caret in an empty RichTextBox also gets the saved color and font.
        RichTextBox1.SelectionBackColor = InitBaseColor
        RichTextBox1.SelectionColor = InitTextColor
        RichTextBox1.SelectionFont = InitTextFont
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        TextBox1.BackColor = InitBaseColor
        TextBox1.ForeColor = InitTextColor
        TextBox1.Font = InitTextFont
        TextBox1.TextAlign = HorizontalAlignment.Center
        '******************************************************************************
        '*  RTB / TBX  Undo-Redo 実行可能判定
        '******************************************************************************
        ButtonEx_TbxUndo.Enabled = False
        ' The undo and redo buttons start disabled because nothing has been edited yet when the
        ' dialog opens.
        ButtonEx_TbxRedo.Enabled = False
        ButtonEx_RtbUnDo.Enabled = False
        ButtonEx_RtbReDo.Enabled = False
        ' 終了処理
        RTBselect()
    End Sub
#End Region
#Region "Char_Button"
    ''' <summary>
    ''' Inserts the calculator's current display text into both boxes, using the font of the label
    ''' it was taken from.
    ''' </summary>
    Private Sub ButtonEx_Paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_Paste.Click
        Dim Sfont As Font, TmpText As String = ""
        ' settei(14) picks the source label. "0" or an empty value uses Label_display0; any other
        ' value uses Label_displayC.
        If Form1.settei(14) = "0" Or Form1.settei(14) = "" Then
            TmpText = Form1.Label_display0.Text
            Sfont = New Font(Form1.Label_display0.Font.Name, Form1.Label_display0.Font.Size, Form1.Label_display0.Font.Style)
        Else
            TmpText = Form1.Label_displayC.Text
            Sfont = New Font(Form1.Label_displayC.Font.Name, Form1.Label_displayC.Font.Size, Form1.Label_displayC.Font.Style)
        End If
        ' An empty RichTextBox gets the control font and the text directly, and the caret goes to
        ' the end. Otherwise the text replaces the current selection, and only that inserted run
        ' gets the label's font.
        If RichTextBox1.Text = "" Then
            RichTextBox1.Font = Sfont
            RichTextBox1.Text = TmpText
            RichTextBox1.SelectionStart = TmpText.Length
            RichTextBox1.SelectionFont = Sfont
        Else
            RichTextBox1.SelectionFont = Sfont
            RichTextBox1.SelectedText = TmpText
        End If
        ' A TextBox has a single font for all its text, so here Font is always replaced, even when
        ' the pasted text is inserted into existing content.
        If TextBox1.Text = "" Then
            TextBox1.Font = Sfont
            TextBox1.Text = TmpText
            TextBox1.SelectionStart = TmpText.Length()
        Else
            TextBox1.Font = Sfont
            TextBox1.SelectedText = TmpText
        End If
        RTBselect()
    End Sub

    ''' <summary>
    ''' Empties both boxes and resets the TextBox undo table to one element with both positions at
    ''' 0. RtbCanDo and TbxCando are called only after this reset, so they see the emptied state.
    ''' </summary>
    Private Sub ButtonEx_AllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_AllClear.Click
        RichTextBox1.Clear()
        RichTextBox1.ClearUndo()
        TextBox1.Clear()
        ReDim tbxUndoTable(0)
        tbxTextPossition = 0
        tbxUndoPossition = 0
        RtbCanDo()
        TbxCando()
        RTBselect()
    End Sub
#End Region
#Region "Form_Button"
    ''' <summary>
    ''' In the RichTextBox, SelectionAlignment affects only the paragraphs touched by the selection.
    ''' In the TextBox, TextAlign always affects all of its text.
    ''' </summary>
    Private Sub ButtonEx_BoundLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_BoundLeft.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
        TextBox1.TextAlign = HorizontalAlignment.Left
        RTBselect()
    End Sub

    Private Sub ButtonEx_BoundCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_BoundCenter.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        TextBox1.TextAlign = HorizontalAlignment.Center
        RTBselect()
    End Sub

    Private Sub ButtonEx_BoundRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_BoundRight.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Right
        TextBox1.TextAlign = HorizontalAlignment.Right
        RTBselect()
    End Sub

    '************************************************************************************
    '*                    クリップボードへコピー                                        *
    '************************************************************************************
    Private Sub ButtonEx_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_Copy.Click
        ' CheckBoxRTB decides which box is copied. With nothing selected, the whole text is copied
        ' and the caret is put back where it was.
        If CheckBoxRTB.Checked = True Then
            If RichTextBox1.SelectionLength = 0 Then
                Dim X As Integer
                X = RichTextBox1.SelectionStart
                RichTextBox1.SelectAll()
                RichTextBox1.Copy()
                ' The length is cleared before the start is restored, so the select-all is undone
                ' and the caret returns to the saved position X. For example, with the caret at 3
                ' in "12345", it ends at 3 with nothing selected.
                RichTextBox1.SelectionLength = 0
                RichTextBox1.SelectionStart = X
            Else
                RichTextBox1.Copy()
            End If
        Else
            If TextBox1.SelectionLength = 0 Then
                Dim X As Integer
                X = TextBox1.SelectionStart
                TextBox1.SelectAll()
                TextBox1.Copy()
                TextBox1.SelectionLength = 0
                TextBox1.SelectionStart = X
            Else
                TextBox1.Copy()
            End If
        End If
        RTBselect()
    End Sub
    '************************************************************************************
    '*                 　画像のクリップボード保存(TBX & RTB)                              *
    '************************************************************************************
    Private Sub ButtonEx_CopyGraphicsTBX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemTbxCopyGraphics.Click, ButtonEx_CopyGraphicsTBX.Click
        ' These Form1 fields are shared input for Form1.GetPicture, so all three must be set
        ' before the call. The box's client origin is turned into screen coordinates, and the
        ' capture area is the box's client size.
        Form1.ClientLocation = TextBox1.ClientRectangle.Location                   ' Textbox基準座標(Client) 
        Form1.ScreenLocation = TextBox1.PointToScreen(Form1.ClientLocation)        ' Screen座標へ変換
        Form1.GetPictureSize = TextBox1.ClientSize                                 ' Textbox Sieze 
        Form1.GetPicture()              ' ScreenCapture
        ' Focus is given back to the box after the capture.
        TextBox1.Select() ' focus
    End Sub

    Private Sub ButtonEx_CopyGraphicsRTB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemRtbCopyGraphics.Click, ButtonEx_CopyGraphicsRTB.Click
        Form1.ClientLocation = RichTextBox1.ClientRectangle.Location               ' Textbox基準座標(Client) 
        Form1.ScreenLocation = RichTextBox1.PointToScreen(Form1.ClientLocation)    ' Screen座標へ変換
        Form1.GetPictureSize = RichTextBox1.ClientSize                             ' Textbox Sieze 
        Form1.GetPicture()              ' ScreenCapture
        RichTextBox1.Select()                               ' focus
    End Sub
    '************************************************************************************
    '*                             装飾処理　ボタン                                       *
    '************************************************************************************
    Private Sub ButtonEx_toLeftEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_toLeftEnd.Click
        ' Moves the caret of both boxes to the very start. There is no repeat behavior, unlike the
        ' arrow buttons.
        RichTextBox1.SelectionStart = 0
        TextBox1.SelectionStart = 0
    End Sub

    Private Sub ButtonEx_toRightEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_toRightEnd.Click
        RichTextBox1.SelectionStart = RichTextBox1.TextLength
        TextBox1.SelectionStart = TextBox1.TextLength
    End Sub

    Private Sub ButtonEx_toLeft_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonEx_toLeft.MouseDown
        ' When the RichTextBox is right-to-left, the direction is swapped so the button moves the
        ' caret the way it points on screen. The same swap is used in the three handlers that
        ' follow.
        If RichTextBox1.RightToLeft = RightToLeft.Yes Then
            TimerSW = "toR"
        Else
            TimerSW = "toL"
        End If
        ' One step runs at once on the press, and Timer1 then starts the wait before auto-repeat.
        Timer_Proc()
        Timer1.Start()
    End Sub

    Private Sub ButtonEx_toRight_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonEx_toRight.MouseDown
        If RichTextBox1.RightToLeft = RightToLeft.Yes Then
            TimerSW = "toL"
        Else
            TimerSW = "toR"
        End If
        Timer_Proc()
        Timer1.Start()
    End Sub

    Private Sub ButtonEx_DeleteL_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonEx_DeleteL.MouseDown
        If RichTextBox1.RightToLeft = RightToLeft.Yes Then
            TimerSW = "delR"
        Else
            TimerSW = "delL"
        End If
        Timer_Proc()
        Timer1.Start()
    End Sub

    Private Sub ButtonEx_DeleteR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonEx_DeleteR.MouseDown
        If RichTextBox1.RightToLeft = RightToLeft.Yes Then
            TimerSW = "delL"
        Else
            TimerSW = "delR"
        End If
        Timer_Proc()
        Timer1.Start()
    End Sub

    Private Sub ButtonEx_Space_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonEx_Space.MouseDown
        TimerSW = "SPC"
        Timer_Proc()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' One MouseUp handler serves all five repeat buttons. It stops whichever timer is running,
    ''' which ends the repeating.
    ''' </summary>
    Private Sub ButtonEx_repeats_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
     Handles ButtonEx_toLeft.MouseUp, ButtonEx_toRight.MouseUp, ButtonEx_DeleteL.MouseUp, ButtonEx_DeleteR.MouseUp, ButtonEx_Space.MouseUp
        Timer1.Stop()
        Timer2.Stop()
        RTBselect()
    End Sub
    '--- カーソル移動・１・２文字を連続処理  ----------------------------------------------------
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 fires only once. It hands control to Timer2, whose shorter interval drives the
        ' repeated steps.
        Timer1.Stop()
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer_Proc()
    End Sub
    '--- Timer2 秒間処理 --------------------------------------------------------------------
    Private Sub Timer_Proc()
        ' Each case edits both boxes, and each box is bounds-checked on its own, because their
        ' caret positions can differ. An unknown TimerSW value does nothing.
        Select Case TimerSW
            Case "toL"
                If RichTextBox1.SelectionStart > 0 Then                       'To Left
                    RichTextBox1.SelectionStart = RichTextBox1.SelectionStart - 1
                End If
                If TextBox1.SelectionStart > 0 Then
                    TextBox1.SelectionStart = TextBox1.SelectionStart - 1
                End If
            Case "toR"
                If RichTextBox1.SelectionStart < RichTextBox1.Text.Length Then ' To Right
                    RichTextBox1.SelectionStart = RichTextBox1.SelectionStart + 1
                End If
                If TextBox1.SelectionStart < TextBox1.Text.Length Then ' To Right
                    TextBox1.SelectionStart = TextBox1.SelectionStart + 1
                End If
            Case "delL"
                ' Delete-left moves back one character, selects it and replaces it with nothing.
                ' At position 0 nothing happens.
                If RichTextBox1.SelectionStart > 0 Then                       ' Delete Left
                    RichTextBox1.SelectionStart = RichTextBox1.SelectionStart - 1
                    RichTextBox1.SelectionLength = 1
                    RichTextBox1.SelectedText = ""
                    ' The length is set back to 0 so the next repeated step starts from a plain
                    ' caret and not from a selection.
                    RichTextBox1.SelectionLength = 0
                End If
                If TextBox1.SelectionStart > 0 Then
                    TextBox1.SelectionStart = TextBox1.SelectionStart - 1
                    TextBox1.SelectionLength = 1
                    TextBox1.SelectedText = ""
                    TextBox1.SelectionLength = 0
                End If
            Case "delR"
                ' Delete-right selects the character at the caret and removes it. At the end of
                ' the text nothing happens.
                If RichTextBox1.SelectionStart < RichTextBox1.Text.Length Then ' Delete Rightt
                    RichTextBox1.SelectionLength = 1
                    RichTextBox1.SelectedText = ""
                    RichTextBox1.SelectionLength = 0
                End If
                If TextBox1.SelectionStart < TextBox1.Text.Length Then
                    TextBox1.SelectionLength = 1
                    TextBox1.SelectedText = ""
                    TextBox1.SelectionLength = 0
                End If
            Case "SPC"
                ' Assigning SelectedText replaces any selected text with the space, and with no
                ' selection it inserts one at the caret.
                RichTextBox1.SelectedText = " "
                TextBox1.SelectedText = " "
        End Select
    End Sub
#End Region
#Region "Save_Format"
    '************************************************************************************
    '*                             　　ＳＡＶＥ                                          *
    '************************************************************************************
    Private Sub ButtonEx_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_Save.Click
        ' The file dialog opens in the user's Documents folder, and the file type is preselected
        ' from CheckBoxRTB: RTF for the RichTextBox, plain text otherwise.
        Dim TextEncoding As System.Text.Encoding, dialog As New SaveFileDialog()
        With dialog
            .InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            .FileName = "新しいファイル"
            .Filter = "テキストファイル(*.txt)|*.txt|リッチテキスト形式(RTF)|*.rtf|HTMLファイル(*.html;*.htm)|*.html;*.htm"
            If CheckBoxRTB.Checked = True Then
                .FilterIndex = 2
            Else
                .FilterIndex = 1
            End If
            .Title = "保存先のファイルを選択してください"
            .RestoreDirectory = True
            .OverwritePrompt = True
            .CheckPathExists = True
            ' UTF-16 is used for every plain-text write below.
            TextEncoding = System.Text.Encoding.GetEncoding("utf-16")
        End With
        ' ＯＫボタンがクリックされたとき、選択されたファイル名を表示する
        If dialog.ShowDialog() = DialogResult.OK Then
            Dim filetext As String = dialog.FileName
            If CheckBoxRTB.Checked = True Then
                ' In RichTextBox mode only filter 2 saves rich formatting through SaveFile.
                ' Filters 1 and 3 write the plain Text content.
                Select Case dialog.FilterIndex
                    Case 1
                        System.IO.File.WriteAllText(filetext, RichTextBox1.Text, TextEncoding)
                    Case 2
                        RichTextBox1.SaveFile(filetext, RichTextBoxStreamType.RichText)
                    Case 3
                        System.IO.File.WriteAllText(filetext, RichTextBox1.Text, TextEncoding)
                End Select
            Else
                ' In TextBox mode the plain text is written whatever filter the user chose.
                System.IO.File.WriteAllText(filetext, TextBox1.Text, TextEncoding)
            End If
        End If
        ' The dialog is disposed on both paths, after OK and after cancel.
        dialog.Dispose()
    End Sub
#End Region
#Region "Active_Button_Click"
    '************************************************************************************
    '*                        TEXTBOX ボタンのクリック                                   *
    '************************************************************************************
    Private Sub ButtonEx_tbxAFColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemTbxTextColor.Click, ButtonEx_tbxAFColor.Click
        ' Code 0 tells the helper to work on the TextBox as a whole.
        txtColor(0)
    End Sub

    Private Sub ButtonEx_tbxABColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemTbxBaseColor.Click, ButtonEx_tbxABColor.Click
        bakColor(0)
    End Sub

    Private Sub ButtonEx_tbxAFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemTbxFont.Click, ButtonEx_tbxAFont.Click
        txtFont(0)
    End Sub

    Private Sub ButtonEx_tbxAFColorReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_tbxAFColorReset.Click
        ' Puts back the text color saved at load.
        TextBox1.ForeColor = InitTextColor
    End Sub

    Private Sub ButtonEx_tbxABColorReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_tbxABColorReset.Click
        TextBox1.BackColor = InitBaseColor
    End Sub

    Private Sub ButtonEx_tbxABFontReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_tbxAFontReset.Click
        TextBox1.Font = InitTextFont
    End Sub
    '************************************************************************************
    '*                          RICHTEXTBOX ボタンのクリック                             *
    '************************************************************************************
    Private Sub ButtonEx_rtbAFColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemRtbAForeColor.Click, ButtonEx_rtbAFColor.Click
        ' Code 1 changes the RichTextBox color for the whole control.
        txtColor(1)
    End Sub

    Private Sub ButtonEx_rtbSFColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemRtbSForeColor.Click, ButtonEx_rtbSFColor.Click
        ' Code 2 changes only the color of the current RichTextBox selection.
        txtColor(2)
    End Sub

    Private Sub ButtonEx_rtbABColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemRtbABaseColor.Click, ButtonEx_rtbABColor.Click
        bakColor(1)
    End Sub

    Private Sub ButtonEx_rtbSBColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemRtbSBaseColor.Click, ButtonEx_rtbSBColor.Click
        bakColor(2)
    End Sub

    Private Sub ButtonEx_rtbAFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemRtbAFont.Click, ButtonEx_rtbAFont.Click
        txtFont(1)
    End Sub

    Private Sub ButtonEx_rtbSFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemRtbSFont.Click, ButtonEx_rtbSFont.Click
        txtFont(2)
    End Sub

    Private Sub ButtonEx_rtbAFColorReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_rtbAFColorReset.Click
        RichTextBox1.ForeColor = InitTextColor
    End Sub

    Private Sub ButtonEx_rtbSFColorReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_rtbSFColorReset.Click
        ' Only the selected text gets the saved color back; the control's own color is unchanged.
        RichTextBox1.SelectionColor = InitTextColor
    End Sub

    Private Sub ButtonEx_rtbABColorReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_rtbABColorReset.Click
        RichTextBox1.BackColor = InitBaseColor
    End Sub

    Private Sub ButtonEx_rtbSBColorReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_rtbSBColorReset.Click
        ' Only the selection's highlight goes back to the saved back color.
        RichTextBox1.SelectionBackColor = InitBaseColor
    End Sub

    Private Sub ButtonEx_rtbAFontReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_rtbAFontReset.Click
        RichTextBox1.Font = InitTextFont
    End Sub

    Private Sub ButtonEx_rtbSFontReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_rtbSFontReset.Click
        ' Only the selected text gets the saved font back.
        RichTextBox1.SelectionFont = InitTextFont
    End Sub

    Private Sub ButtonEx_rtbBFontReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Font = InitTextFont
    End Sub
#End Region
#Region "Font_&_Color"
    '************************************************************************************
    '*                 文字フォントメニューの処理                                         *
    '************************************************************************************
    Private Sub txtFont(ByVal n As Integer)
        ' Opens a font dialog for code 0, 1 or 2, starting from the current font of that target,
        ' and applies the font the user picks.
        Dim FDG = New FontDialog()                                  ' フォントダイアログ
        Dim Sfont As Font
        Dim TmpFont As Font, TmpIndx As Integer
        ' MenuFont is used only as a fallback when n is not 0, 1 or 2.
        Sfont = SystemInformation.MenuFont
        Select Case n
            Case 0
                Sfont = New Font(TextBox1.Font.Name, TextBox1.Font.Size, TextBox1.Font.Style)
            Case 1
                Sfont = New Font(RichTextBox1.Font.Name, RichTextBox1.Font.Size, RichTextBox1.Font.Style)
            Case 2
                Sfont = New Font(RichTextBox1.SelectionFont.Name, RichTextBox1.SelectionFont.Size, RichTextBox1.SelectionFont.Style)
        End Select
        With FDG
            .Font = Sfont
            .MaxSize = 1500                                         ' サイズの上限
            .MinSize = 5                                            ' サイズの下限
            .FontMustExist = True                                   ' 存在しないフォントを指定されたらエラーメッセージを表示
            .AllowVerticalFonts = False                         ' 縦書きフォントを表示しない
            .ShowColor = False                                    ' 色を指定できるようにしない  
            .ShowEffects = True                                   ' 取り消し線、下線、および色のオプションを指定できるようにする.
            .FixedPitchOnly = False              ' 固定幅フォントだけを選択できるときは True にする.
            .AllowVectorFonts = True                          ' ベクター フォントを選択できるかどうかを示す値を取得または設定します。
            If .ShowDialog <> DialogResult.OK Then              ' ダイアログを表示
                ' On cancel, the apply step is skipped, but RTBselect still runs and the dialog is
                ' still disposed.
                GoTo FDC
            End If
            ' The new font is built from name, size and style. Underline and strikeout chosen
            ' under ShowEffects are kept because they are part of Style.
            TmpFont = New Font(.Font.Name, .Font.Size, .Font.Style)   ' font
        End With
        Select Case n
            Case 0
                TextBox1.Font = TmpFont
            Case 1
                ' For the whole RichTextBox, the font is set on the control and also applied as
                ' SelectionFont across all text, so every run gets it. The saved start position is
                ' then restored.
                RichTextBox1.Font = TmpFont
                TmpIndx = RichTextBox1.SelectionStart
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = RichTextBox1.TextLength
                RichTextBox1.SelectionFont = TmpFont
                RichTextBox1.SelectionStart = TmpIndx
            Case 2
                RichTextBox1.SelectionFont = TmpFont
        End Select
FDC:
        RTBselect()
        FDG.Dispose()
    End Sub
    '************************************************************************************
    '*                     フォントカラーメニューの処理                                   *  
    '************************************************************************************
    Private Sub txtColor(ByVal n As Integer)
        'カラーダイアログの作成
        Dim CDG As New System.Windows.Forms.ColorDialog()
        ' These values become the dialog's custom color slots. Each is built as "#BBGGRR" with B,
        ' G, R in that order, because ColorDialog custom colors are integers with red in the low
        ' byte.
        Dim bakR As Integer, bakG As Integer, defB As String, defR As String
        Dim txtR As Integer, txtG As Integer, deftB As String, deftR As String
        Dim bakS As String = "#{0:X2}{1:X2}{2:X2}"
        Dim defS As String = "#{0:X2}{1:X2}{2:X2}"
        defB = String.Format(bakS, Dialog2.RBdc1.BackColor.B, Dialog2.RBdc1.BackColor.G, Dialog2.RBdc1.BackColor.R)
        deftB = String.Format(defS, Dialog2.RBdc1.ForeColor.B, Dialog2.RBdc1.ForeColor.G, Dialog2.RBdc1.ForeColor.R)
        defR = ""
        deftR = ""
        ' An empty LabelParamWork takes the second pair of colors from Dialog2.RBdcX. Otherwise
        ' they come from Form1.colorEX(3) for the back color and colorEX(2) for the text color.
        If Form1.LabelParamWork.Text = "" Then
            defR = String.Format(bakS, Dialog2.RBdcX.BackColor.B, Dialog2.RBdcX.BackColor.G, Dialog2.RBdcX.BackColor.R)
            deftR = String.Format(defS, Dialog2.RBdcX.ForeColor.B, Dialog2.RBdcX.ForeColor.G, Dialog2.RBdcX.ForeColor.R)
        Else
            defR = String.Format(bakS, Form1.colorEX(3).B, Form1.colorEX(3).G, Form1.colorEX(3).R)
            deftR = String.Format(defS, Form1.colorEX(2).B, Form1.colorEX(2).G, Form1.colorEX(2).R)
        End If
        ' Replacing "#" with "&H" lets CInt read the string as hex. For example, R=0x12, G=0x34,
        ' B=0x56 gives "#563412", which becomes &H563412 = 5649426.
        bakR = CInt(defB.Replace("#", "&H"))
        txtR = CInt(deftB.Replace("#", "&H"))
        bakG = CInt(defR.Replace("#", "&H"))
        txtG = CInt(deftR.Replace("#", "&H"))
        Select Case n
            Case 0
                ' The dialog starts from the current color of the chosen target: 0 for the
                ' TextBox, 1 for the whole RichTextBox, 2 for the RichTextBox selection.
                CDG.Color = TextBox1.ForeColor
            Case 1
                CDG.Color = RichTextBox1.ForeColor
            Case 2
                CDG.Color = RichTextBox1.SelectionColor
        End Select
        CDG.AllowFullOpen = True                            ' ユーザー定義色を作成できるようにするか。
        CDG.FullOpen = True                                 ' 表示されたときにカスタムカラーコントロールを開く
        CDG.SolidColorOnly = False                          ' 単色に制限するか 
        'NマイカスタムカラーをCDGに加える
        CDG.CustomColors = New Integer() {txtR, bakR, txtG, bakG}
        ' ダイアログボックスを指定
        If CDG.ShowDialog() = DialogResult.OK Then
            ' The chosen color is applied only when OK is pressed; on cancel the target keeps its
            ' color.
            Select Case n
                Case 0
                    TextBox1.ForeColor = CDG.Color
                Case 1
                    RichTextBox1.ForeColor = CDG.Color
                Case 2
                    RichTextBox1.SelectionColor = CDG.Color
            End Select
        End If
        ' RTBselect runs whatever the dialog result, like the other handlers.
        RTBselect()
    End Sub
#End Region
#Region "Declare_Desigener"
    '-----Label
#End Region
End Class
