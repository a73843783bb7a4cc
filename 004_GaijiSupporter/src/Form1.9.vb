' Handles the events of a form that shows a grid of private-use characters and reports each cell's
' Unicode and Shift_JIS codes. It also lets the user scale the grid and a large preview label, and
' switch between picking a font and picking a linked end-user-defined character file. Selecting or
' hovering over a cell rebuilds the code labels, tooltips and preview text, either through
' PUAcurrent or through the hover handler that mirrors it. Choosing a font runs Tab4_Disp, which
' applies the font, looks it up in EUDC_Link, updates the link indicators and then calls
' PUAcurrent so the labels match the new font. Handlers share form fields: BC (a saved cell back
' color), UpDown (the repeat direction for the size buttons), and the Initialized and
' DgvMouseCursorPassing flags that silence the hover handlers.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "   共通手順"

    Private Sub Label_FileNameS_TextChanged(sender As System.Object, e As System.EventArgs) Handles _
Label_EUFfileName.TextChanged, Label_TTEfileName.TextChanged

        ' Both file-name labels share this handler; the tooltip mirrors the label text so a long
        ' path that the label width cuts off can still be read in full.
        Dim mylbl As Label = CType(sender, Label)
        ToolTip1.SetToolTip(mylbl, mylbl.Text)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Any change of the compared item invalidates what both panes, the exchange labels and the
        ' rename box show, so all of them are reset together.
        ClearSelections()

    End Sub

    '   2ファイル比較タブで、コンボボックスの選択がなされたタイミングで各種表示のクリアを行なうための処理です
    Private Sub ClearSelections()

        '   Cドライブのデータ表示クリア
        Get_EUDCfiles(Label_A, ListBox_A)

        '   Dドライブのデータ表示クリア
        Get_EUDCfiles(Label_B, ListBox_B)

        '   交換用のラベル等もクリア
        Label_TTEfileName.Text = ""
        Label_EUFfileName.Text = ""
        ' Refresh forces the emptied labels to repaint immediately instead of at the next idle
        ' paint.
        Label_TTEfileName.Refresh()
        Label_EUFfileName.Refresh()

        '   再命名用のテキストボックス内もクリア
        TextBox_ReName.Text = ""

        '   操作のためのボタンをリセット
        ButtonAdvance.Text = ""
        ' The advance button is left disabled, with no caption and the default control color, so
        ' no action is offered until something enables it again.
        ButtonAdvance.Enabled = False
        ButtonAdvance.BackColor = Color.FromKnownColor(KnownColor.Control)

    End Sub

#End Region

    '   これ以下、「DataGridViewExPUA」に関するコントロール処理

    Private Sub DGVEx_PUA_CellPainting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DGVEx_PUA.CellPainting

        Dim mydgv As DataGridView = CType(sender, DataGridView)

        ' Only row header cells (column index -1) of real rows are custom drawn; column headers
        ' and ordinary cells keep the default painting.
        If e.ColumnIndex < 0 And e.RowIndex >= 0 Then

            ' すべて描画
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)

            ' セルの描画範囲の座標とサイズ
            Dim pos As Rectangle = e.CellBounds

            ' セルの幅・高さ分、描画領域を縮小
            pos.Inflate(-2, -2)

            ' The header shows the value of column 0 of the same row, centered in the cell bounds
            ' shrunk by 2 pixels on each side.
            TextRenderer.DrawText(e.Graphics, mydgv(0, e.RowIndex).Value.ToString, _
                                  e.CellStyle.Font, pos, _
                                  e.CellStyle.ForeColor, _
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)

            ' Setting Handled stops the grid from painting the cell again over the custom text.
            e.Handled = True

        End If

    End Sub

    Private Sub DGVEx_PUA_MouseEnter(sender As System.Object, e As System.EventArgs) Handles DGVEx_PUA.MouseEnter

        ' Selecting the grid on hover gives it focus, so keyboard input such as Ctrl+C and
        ' scrolling reach it without a click.
        DGVEx_PUA.Select()

    End Sub

    Private Sub DGVEx_PUA_MouseLeave(sender As System.Object, e As System.EventArgs) Handles DGVEx_PUA.MouseLeave

        '   マウスカーソルが外れたら、直前の状態（選択されたセルの状態）を表示

        PUAcurrent()
        ' Focus moves to CheckBoxMode, so the grid stops receiving keyboard input once the pointer
        ' has left it.
        CheckBoxMode.Select()

    End Sub

    Private Sub DGVEx_PUA_CurrentCellChanged(sender As System.Object, e As System.EventArgs) Handles DGVEx_PUA.CurrentCellChanged

        '   カーソルセルが移動したら、現在の状態をもとに
        '   ・ワーキングウインドウの３行表示を更新
        '   ・上部に表示されている、PUA対象のラベルの表示内容を更新


        PUAcurrent()

    End Sub

    ''' <summary>
    ''' Rebuilds the code labels, the preview label and the tooltips from the grid's current cell.
    ''' It is the shared refresh point, called on cell change, on leaving the grid and at the end of
    ''' Tab4_Disp.
    ''' </summary>
    Private Sub PUAcurrent()

        '   各種の表示　＜最新情報に書き換えです＞

        Dim G_code16, G_codeDESCript As String
        Dim G_codeDECIMAL, G_EXfontname, G_EXfontsize As String
        Dim G_EXsizeTitle As String
        Dim datum As String
        Dim unicode_s As String
        Dim sj_code_s As String
        Dim sj_code_d As String
        Dim G_EXfont As String
        Dim base16 As String

        With DGVEx_PUA

            '   ダミー行の除去

            If .CurrentCell Is Nothing Then
                ' With no current cell, for example in an empty grid, all labels keep what they
                ' showed before.
                Exit Sub
            End If

            '   クリックしたセルの場所を特定
            Dim pr As Integer = .CurrentCell.ColumnIndex
            Dim yk As Integer = .CurrentCell.RowIndex

            '   見出し行はクリック不可です
            If pr < 0 Or yk < 0 Then
                Exit Sub
            End If
            '   2016.04.05
            '   行見出し列のセルはクリック不可です
            If pr = 0 Then
                ' Column 0 is skipped because its value is what the row header draws, not a
                ' character of the grid.
                Exit Sub
            End If

            unicode_s = ""
            sj_code_s = ""
            sj_code_d = ""
            base16 = ""
            ' Assigning Value to a String makes an unset cell yield Nothing, which the comparison
            ' below treats the same as an empty string.
            datum = .Item(pr, yk).Value

            If datum <> "" Then

                '   HEX値を取得
                base16 = Hex(AscW(datum)).PadLeft(4, "0")
                '   ケタを合わせる処理
                unicode_s = "U+" & base16
                ' AscW reads only the first character; for a cell holding U+E000 this gives base16
                ' E000, unicode_s U+E000 and decimal 57344.
                sj_code_d = "  (decimal=" & AscW(datum) & ")"

                '   Shift-JISのコード
                If unicode_s <= "U+E757" Then
                    ' The test above compares text, but both sides are U+ followed by four
                    ' uppercase hex digits, so text order equals numeric order. Codes up to U+E757
                    ' get a code from the system code page, while U+E758 gets the dash.
                    sj_code_s = GetCodeCHRtoSJIS(datum)
                Else
                    sj_code_s = "  -  "
                End If

            Else

                ' An empty cell shows a dash in every code field and leaves base16 empty, and that
                ' empty value is what ShowUserDescription receives.
                unicode_s = "  -  "
                sj_code_d = "  (decimal= - )"
                sj_code_s = "  -  "

            End If

            '   説明テキスト
            ShowUserDescription(base16)
            ' ShowUserDescription must run first, because its result is read back from
            ' Label_Description rather than returned.
            G_codeDESCript = Label_Description.Text
            '   ★　現在表示中のフォントファミリーはこれで取得
            G_EXfont = "Font : " & .DefaultCellStyle.Font.Name
            G_EXsizeTitle = "Size : "
            ' Font name and size come from the grid's default cell style, so they describe the
            ' grid, not the preview label; the size is formatted with one decimal, so 16 becomes
            ' 16.0.
            G_EXfontsize = G_EXsizeTitle & .DefaultCellStyle.Font.Size.ToString("0.0")

            '   コードTooltip用文字列作成
            G_codeDECIMAL = "Unicode : " & unicode_s & ControlChars.NewLine & sj_code_d & _
                ControlChars.NewLine & "Shift_JIS : " & sj_code_s

            '    ターゲットセルにツールチップの表示を行なわせる
            '    Tooltip用文字列作成
            .Item(pr, yk).ToolTipText = G_codeDECIMAL & ControlChars.NewLine & G_EXfont & _
                    ControlChars.NewLine & G_EXfontsize & ControlChars.NewLine & G_codeDESCript

            '   2016.04.10
            '   Unicode, Shift_JIS, PUA の各ラベルへのTooltip設定
            ToolTip1.SetToolTip(Label_Unicode, G_codeDECIMAL)
            ' Both code labels share one tooltip, holding the Unicode, decimal and Shift_JIS
            ' lines.
            ToolTip1.SetToolTip(Label_ShiftJIS, G_codeDECIMAL)
            ' The Tag keeps the bare Size title without a number; LabelPUA_MouseEnter later
            ' inserts the preview label's own font size there.
            LabelPUA.Tag = G_codeDECIMAL & ControlChars.NewLine & G_EXfont & _
                ControlChars.NewLine & G_EXsizeTitle & ControlChars.NewLine & G_codeDESCript

            Label_Unicode.Text = unicode_s
            Label_Unicode.Refresh()
            Label_ShiftJIS.Text = sj_code_s
            Label_ShiftJIS.Refresh()
            ' The preview shows the whole cell text, while the codes above come from its first
            ' character only.
            LabelPUA.Text = .CurrentCell.Value.ToString
            LabelPUA.Refresh()

        End With

    End Sub

    ''' <summary>
    ''' Hover version of PUAcurrent: it reports the cell under the pointer rather than the current
    ''' cell, and it also highlights that cell.
    ''' </summary>
    Private Sub DGVEx_PUA_CellMouseEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_PUA.CellMouseEnter
        '   2016.04.06
        If Initialized = False Then Exit Sub
        '   対象のセルにマウスカーソルが進入したことをトリガに実行されます

        If DgvMouseCursorPassing = True Then

            '   カーソルが横切ったイベントであれば何もしません
            Exit Sub

        End If
        '   ラベルに現在状態を表示する処理に反応するように変更

        Dim sj_code_s As String
        Dim G_EXfontname, G_EXfontsize As String
        Dim G_EXsizeTitle As String
        Dim G_codeDESCript As String
        Dim datum As String
        Dim msg As String
        Dim unicode_s As String
        Dim sj_code_d As String
        Dim base16 As String

        With CType(sender, DataGridView)

            '   現在選択されたセルの場所を記録
            Dim pr As Integer = e.ColumnIndex
            Dim yk As Integer = e.RowIndex

            '   見出し行はクリック不可です
            If pr < 0 Or yk < 0 Then
                Exit Sub
            End If
            '   2016.04.05
            '   行見出し列のセルはクリック不可です
            If pr = 0 Then
                Exit Sub
            End If

            '   現在有効な外字対象コード
            unicode_s = ""
            sj_code_s = ""
            sj_code_d = ""
            base16 = ""
            datum = .Item(pr, yk).Value

            If datum <> "" Then

                '   HEX値を取得
                '   ケタを合わせる処理
                base16 = Hex(AscW(datum)).PadLeft(4, "0")
                unicode_s = "U+" & base16
                sj_code_d = "  (decimal=" & AscW(datum) & ")"

                '   Shift-JISのコード
                If unicode_s <= "U+E757" Then
                    sj_code_s = GetCodeCHRtoSJIS(datum)
                Else
                    sj_code_s = "  -  "
                End If

            Else

                unicode_s = "  -  "
                sj_code_d = "  (decimal= - )"
                sj_code_s = "  -  "

            End If

            '   説明テキスト
            ShowUserDescription(base16)
            G_codeDESCript = Label_Description.Text
            G_EXfontname = "Font : " & .DefaultCellStyle.Font.Name
            G_EXsizeTitle = "Size : "
            G_EXfontsize = G_EXsizeTitle & .DefaultCellStyle.Font.Size.ToString("0.0")

            msg = "Unicode : " & unicode_s & ControlChars.NewLine & sj_code_d
            ' Unlike PUAcurrent, this adds the Shift_JIS line to the tooltip text only when the
            ' default code page is 932; Label_ShiftJIS still receives the code either way.
            If Settings.DefaultCodePage() = "932" Then
                msg = msg & ControlChars.NewLine & _
                    "Shift_JIS : " & sj_code_s
            End If

            '    ターゲットセルにツールチップの表示を行なわせる
            .Item(pr, yk).ToolTipText = msg & ControlChars.NewLine & G_EXfontname & _
                    ControlChars.NewLine & G_EXfontsize & ControlChars.NewLine & G_codeDESCript

            '   Unicode, Shift_JIS, PUA の各ラベルへのTooltip設定
            ToolTip1.SetToolTip(Label_Unicode, msg)
            ToolTip1.SetToolTip(Label_ShiftJIS, msg)
            LabelPUA.Tag = msg & ControlChars.NewLine & G_EXfontname & _
                ControlChars.NewLine & G_EXsizeTitle & ControlChars.NewLine & G_codeDESCript

            Label_Unicode.Text = unicode_s
            Label_Unicode.Refresh()
            Label_ShiftJIS.Text = sj_code_s
            Label_ShiftJIS.Refresh()
            LabelPUA.Text = .Item(pr, yk).Value
            LabelPUA.Refresh()

            '   実在するデータが存在するセルに移ったなら
            If .Item(pr, yk).Value <> "" Then

                ' The cell's own back color is saved in the shared BC field before highlighting,
                ' so CellMouseLeave can restore it; empty cells are neither highlighted nor saved.
                BC = .Item(pr, yk).Style.BackColor
                .Item(pr, yk).Style.BackColor = Color.OrangeRed

            End If

            If CheckBoxHINT1.Checked = False Then

                ' With hints turned off the cell tooltip is blanked, but the labels, their
                ' tooltips and the Tag keep the new text.
                .Item(pr, yk).ToolTipText = ""

            End If

        End With

    End Sub

    Private Sub DGVEx_PUA_CellMouseDown(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVEx_PUA.CellMouseDown

        '   対象のセルがマウスダウンしたことをトリガに実行されます
        '   表示上でクリックした場所をカレントセルにします

        With CType(sender, DataGridView)

            Dim pr As Integer = e.ColumnIndex
            Dim yk As Integer = e.RowIndex

            '   見出し行はクリック不可です
            If pr < 0 Or yk < 0 Then

                ' Clicks on headers disable the context menu, so it opens only over real cells;
                ' any cell click enables it again.
                ContextMenuStrip1.Enabled = False
                Exit Sub

            End If

            ContextMenuStrip1.Enabled = True

            ' Making the clicked cell current raises CurrentCellChanged, which in turn runs
            ' PUAcurrent.
            .CurrentCell = .Item(pr, yk)

        End With

    End Sub

    Private Sub DGVEx_PUA_CellMouseLeave(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_PUA.CellMouseLeave
        '   2016.04.06
        If Initialized = False Then Exit Sub

        '   セルから離れた時に呼び出し

        If DgvMouseCursorPassing = True Then

            '   カーソルが横切ったイベントはノータッチです
            Exit Sub

        End If

        ' A BC value of Black is treated as a marker that no color was saved, so nothing is
        ' restored.
        If BC = Color.Black Then

            '   ダミーコールだったら処理を終了します
            Exit Sub

        End If

        Dim pr As Integer
        Dim yk As Integer

        With CType(sender, DataGridView)

            pr = e.ColumnIndex
            yk = e.RowIndex

            '   見出し行はクリック不可です
            If pr < 0 Or yk < 0 Then
                Exit Sub
            End If

            ' Only non-empty cells are restored, which matches the cells that CellMouseEnter
            ' highlighted.
            If .Item(pr, yk).Value <> "" Then

                .Item(pr, yk).Style.BackColor = BC

            End If

        End With

    End Sub

    Private Sub DGVEx_PUA_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DGVEx_PUA.KeyDown

        ' KeyData must equal exactly Ctrl+C; with Shift or Alt also held, nothing is copied.
        If e.KeyData = (Keys.C Or Keys.Control) Then
            ' The clipboard receives the cell's value, that is, the character itself rather than
            ' its code.
            Clipboard.SetDataObject(DGVEx_PUA.CurrentCell.Value)
        End If

    End Sub

    Private Sub LabelPUA_MouseEnter(sender As System.Object, e As System.EventArgs) Handles LabelPUA.MouseEnter

        Dim myFontSize As String
        ' Tag holds the text built by PUAcurrent or the hover handler; Replace fills the empty
        ' Size title with the preview label's size, so Size : becomes Size : 80.0 at the normal
        ' size.
        myFontSize = LabelPUA.Tag.ToString
        myFontSize = myFontSize.Replace("Size : ", "Size : " & LabelPUA.Font.Size.ToString("0.0"))
        ToolTip1.SetToolTip(LabelPUA, "■クリックで色反転■" & ControlChars.NewLine & myFontSize)

    End Sub

    '   文字コードを求める関数群

    Private Function GetCodeCHRtoSJIS(ByVal chr As String) As String

        ' Asc converts through the system ANSI code page, so the code comes from that page, which
        ' is Shift_JIS when the page is 932; PadLeft guarantees at least four digits.
        Dim codeNum As String = Hex(Asc(chr)).PadLeft(4, "0")
        ' Keeping the last four digits trims a longer Hex result: if Asc returns a negative
        ' number, Hex prints eight digits such as FFFFF040, and this keeps F040.
        Return "0x" & codeNum.Substring(codeNum.Length - 4)

    End Function

    ''' <summary>
    ''' Takes a Unicode code as bare hex digits, such as E000, and returns its code-page code
    ''' prefixed with 0x when that code falls between F040 and F9FC, otherwise a dash.
    ''' </summary>
    Private Function GetCodeUCDtoSJIS(ByVal ucd As String) As String

        Dim XXX As String
        Dim temp As String

        ' CInt of the &H form parses the hex text, and text that is not valid hex makes CInt
        ' throw.
        XXX = ChrW(CInt("&H" & ucd))

        temp = Hex(Asc(XXX)).PadLeft(4, "0")

        temp = temp.Substring(temp.Length - 4)

        ' Text comparison works as a range check here because temp and both bounds are four
        ' uppercase hex digits.
        If "F040" <= temp And temp <= "F9FC" Then
            temp = "0x" & temp
        Else
            temp = "-"
        End If

        Return temp

    End Function

    ''' <summary>
    ''' Works in the reverse direction: takes a code-page code, with or without the 0x prefix, and
    ''' returns the Unicode code as at least four hex digits.
    ''' </summary>
    Private Function GetCodeSJIStoUCD(ByVal jcd As String) As String

        Dim YYY As String

        If jcd.StartsWith("0x") Then
            jcd = jcd.Replace("0x", "")
        End If
        ' Chr maps the number through the system ANSI code page, so the result depends on that
        ' page.
        YYY = Chr(CInt("&H" & jcd))
        Return Hex(AscW(YYY)).PadLeft(4, "0")

    End Function

    Private Sub ButtonLBLUP_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLUP.MouseDown

        ' Pressing starts an auto-repeat: one step happens at once, Timer1 supplies the delay
        ' before repeating, and the shared UpDown field tells Timer2 which direction to step.
        UpDown = "UP"
        LBLsizeUP()
        Timer1.Start()

    End Sub

    Private Sub ButtonLBLUP_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLUP.MouseUp

        ' Releasing stops both timers, whichever stage of the repeat is running.
        Timer1.Stop()
        Timer2.Stop()

    End Sub

    Private Sub ButtonLBLDN_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLDN.MouseDown

        UpDown = "DOWN"
        LBLsizeDOWN()
        Timer1.Start()

    End Sub

    Private Sub ButtonLBLDN_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLDN.MouseUp

        Timer1.Stop()
        Timer2.Stop()

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Timer1 fires once as the initial delay and hands over to Timer2, which steps the size on
        ' every tick until the button is released.
        Timer1.Stop()
        Timer2.Start()

    End Sub

    Private Sub ButtonLBLnm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLBLnm.Click

        ' Resets both sizes together: the grid to 16 points and the preview label to 80.
        DGVsizeNORMAL()
        LBLsizeNORMAL()

    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick

        ' Any value other than UP steps downward.
        If UpDown = "UP" Then
            LBLsizeUP()
        Else
            LBLsizeDOWN()
        End If

    End Sub

    Private Sub LBLsizeUP()

        Dim fontname As String
        Dim fontsize As Single

        Dim myfnt As Font = LabelPUA.Font
        fontsize = myfnt.Size
        fontname = myfnt.Name
        ' Sizes below 500 grow by 2, so 498 becomes 500 and 500 stays as it is.
        If fontsize < 500 Then
            fontsize = fontsize + 2
            ' The new font is always Regular, so a bold or italic style is not carried over.
            LabelPUA.Font = New Font(fontname, fontsize, FontStyle.Regular)
            LabelPUA.Refresh()
        End If
        myfnt.Dispose()

    End Sub

    Private Sub LBLsizeDOWN()

        Dim fontname As String
        Dim fontsize As Single

        Dim myfnt As Font = LabelPUA.Font
        fontsize = myfnt.Size
        fontname = myfnt.Name
        ' Shrinks by 2 while the size is above 5; from 80 the steps run 78, 76 and so on down to 6
        ' and then 4, where it stops.
        If fontsize > 5 Then

            fontsize = fontsize - 2
            LabelPUA.Font = New Font(fontname, fontsize, FontStyle.Regular)
            LabelPUA.Refresh()

        End If
        myfnt.Dispose()

    End Sub

    Private Sub LBLsizeNORMAL()

        Dim fontname As String
        Dim fontsize As Single

        Dim myfnt As Font = LabelPUA.Font
        ' The normal preview size is a fixed 80 points, keeping the current font family.
        fontsize = 80
        fontname = myfnt.Name
        LabelPUA.Font = New Font(fontname, fontsize, FontStyle.Regular)
        LabelPUA.Refresh()
        myfnt.Dispose()

    End Sub

    Private Sub ButtonDGVUP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDGVUP.Click

        DGVsizeUP()

    End Sub

    Private Sub ButtonDGVDN_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDGVDN.Click

        DGVsizeDOWN()

    End Sub

    Private Sub DGVsizeUP()

        Dim NewFontSize As Single
        Dim fontname As String

        With DGVEx_PUA

            Dim myfnt As Font = .DefaultCellStyle.Font
            NewFontSize = myfnt.Size
            fontname = myfnt.Name
            ' The grid steps by 1 point instead of 2, within the same limits of 500 and 5.
            If NewFontSize < 500 Then

                NewFontSize = NewFontSize + 1
                .DefaultCellStyle.Font = New Font(fontname, NewFontSize, FontStyle.Regular)
                .Refresh()

            End If
            myfnt.Dispose()

        End With

    End Sub

    Private Sub DGVsizeDOWN()

        Dim NewFontSize As Single
        Dim fontname As String

        With DGVEx_PUA

            Dim myfnt As Font = .DefaultCellStyle.Font
            NewFontSize = myfnt.Size
            fontname = myfnt.Name
            ' From 6 the grid shrinks to 5, and at 5 the test fails, so 5 is the smallest size
            ' reached from a whole-number start.
            If NewFontSize > 5 Then

                NewFontSize = NewFontSize - 1
                .DefaultCellStyle.Font = New Font(fontname, NewFontSize, FontStyle.Regular)
                .Refresh()

            End If
            myfnt.Dispose()

        End With

    End Sub

    Private Sub DGVsizeNORMAL()

        Dim NewFontSize As Single
        Dim fontname As String

        With DGVEx_PUA

            Dim myfnt As Font = .DefaultCellStyle.Font
            ' 16 points is the grid's normal size.
            NewFontSize = 16
            fontname = myfnt.Name
            .DefaultCellStyle.Font = New Font(fontname, NewFontSize, FontStyle.Regular)
            .Refresh()
            myfnt.Dispose()

        End With

    End Sub

    Private Sub ListBoxFonts_MouseEnter(sender As System.Object, e As System.EventArgs) Handles ListBoxFonts.MouseEnter

        ' Same focus pattern as the grid: hovering selects the list so the wheel and arrow keys
        ' work, and leaving it hands focus back to CheckBoxMode.
        ListBoxFonts.Select()

    End Sub

    Private Sub ListBoxFonts_MouseLeave(sender As System.Object, e As System.EventArgs) Handles ListBoxFonts.MouseLeave

        CheckBoxMode.Select()

    End Sub

    Private Sub ListBoxFonts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBoxFonts.SelectedIndexChanged

        ' Every new selection, including one made by ModeChange through SelectedIndex, redraws the
        ' tab with that font.
        Tab4_Disp(ListBoxFonts.SelectedItem.ToString)

    End Sub

    '   選択されたフォントで表示を更新し、外字ファイルとのリンク状態を表示します
    Private Sub Tab4_Disp(ByVal fn As String)

        ' Only the family changes; the grid and the preview label keep their current sizes and
        ' styles.
        Dim myfnt As Font = New Font(fn, DGVEx_PUA.DefaultCellStyle.Font.Size, DGVEx_PUA.DefaultCellStyle.Font.Style)
        DGVEx_PUA.DefaultCellStyle.Font = myfnt
        myfnt = New Font(fn, LabelPUA.Font.Size, LabelPUA.Font.Style)
        LabelPUA.Font = myfnt
        LabelPUA.Refresh()

        '   説明テキストのクリア
        DescDic.Clear()
        ' Descriptions belong to one linked file, so they are cleared before the new font's link
        ' is known; ReadUserDescriptions reloads them only when the linked file exists.
        Label_Description.Text = ""
        Label_Description.Refresh()

        Dim linkedFile As String = ""

        ' Without a link table the indicator texts stay unchanged, and only the grid labels are
        ' refreshed for the new font.
        If EUDC_Link Is Nothing Then
            Label_IndicatorEudc.Refresh()
            Label_EudcFileName.Refresh()
            PUAcurrent()
            Exit Sub
        End If

        '   フォントにリンクされた外字ファイルを検索
        For i As Integer = 0 To EUDC_Link.Length - 1
            ' Each EUDC_Link entry pairs a font name at index 0 with a file path at index 1, and
            ' the first entry whose name matches exactly is used.
            If fn = EUDC_Link(i)(0) Then
                linkedFile = EUDC_Link(i)(1)
                Exit For
            End If
        Next

        If linkedFile <> "" Then

            ' A link whose file is missing is still shown by name, but marked with the triangle,
            ' and no descriptions are loaded for it.
            If File.Exists(linkedFile) Then
                Label_IndicatorEudc.Text = "● 「指定したフォントにリンクする」 が有効です"
                CurrentEudcFileName = Path.GetFileNameWithoutExtension(linkedFile)
                ReadUserDescriptions()
            Else
                Label_IndicatorEudc.Text = "▲ 「指定したフォントにリンクする」 は無効です"
            End If
            Label_EudcFileName.Text = Path.GetFileNameWithoutExtension(linkedFile)
            DirectoryVisualizer(linkedFile)
            ToolTip1.SetToolTip(Label_IndicatorEudc, linkedFile)
            ToolTip1.SetToolTip(Label_EudcFileName, linkedFile)
            ' A linked font offers change or removal and an unlinked one offers registration;
            ' Button1_Click tells the two apart by the dash written into Label_EudcFileName in the
            ' branch below.
            Button1.Text = "変更/解除"

        Else

            Label_IndicatorEudc.Text = "○ 「指定したフォントにリンクする」 は無効です"
            Label_EudcFileName.Text = "-"
            ToolTip1.SetToolTip(Label_IndicatorEudc, "")
            ToolTip1.SetToolTip(Label_EudcFileName, "")
            Button1.Text = "登録"

        End If

        Label_IndicatorEudc.Refresh()
        Label_EudcFileName.Refresh()
        ' PUAcurrent runs last, so the tooltips and labels report the font just applied.
        PUAcurrent()

    End Sub

    Private Sub LabelPUA_Click(sender As System.Object, e As System.EventArgs) Handles LabelPUA.Click

        '   クリックで色反転
        If LabelPUA.BackColor = Color.Black Then
            LabelPUA.BackColor = Color.White
            LabelPUA.ForeColor = Color.Black
        Else
            ' Any background other than black, including the starting one, switches to white text
            ' on black.
            LabelPUA.BackColor = Color.Black
            LabelPUA.ForeColor = Color.White
        End If
        LabelPUA.Refresh()

    End Sub

    Private Sub RadioButton_codes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles _
RadioButton_Unicode.CheckedChanged, RadioButton_ShiftJIS.CheckedChanged

        ' Changes before Initialized is set are ignored, so no grid is built during setup; a
        ' switch changes both buttons, so CODEsChanger can run once for each.
        If Initialized = False Then Exit Sub

        CODEsChanger()

    End Sub

    Private Sub CODEsChanger()

        If RadioButton_Unicode.Checked = True Then
            CreatePUA_Unicode()
            ' The Unicode layout gets a trackbar range up to 24 and Shift_JIS up to 9, and in both
            ' cases the value starts at the maximum.
            TrackBar2.Maximum = 24
            TrackBar2.Value = 24
        Else
            CreatePUA_ShiftJIS()
            TrackBar2.Maximum = 9
            TrackBar2.Value = 9
        End If
        TrackBar2.LargeChange = 1
        ' The label counts from the top as Maximum - Value + 1, so the starting value shows 1, and
        ' a Value of 20 with a Maximum of 24 would show 5.
        Label_Track2Value.Text = (TrackBar2.Maximum - TrackBar2.Value + 1).ToString
        Label_Track2Value.Refresh()

    End Sub

    Private Sub DGVEx_PUA_RowPrePaint(sender As System.Object, e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DGVEx_PUA.RowPrePaint

        '   表示されている行の空セルの背景色を変更します
        Dim mydgv As DataGridView = CType(sender, DataGridView)
        Dim firstRow As Integer = mydgv.FirstDisplayedScrollingRowIndex
        ' Passing True when the grid is scrolled away from the first row includes a partly visible
        ' row in the count.
        Dim dispCount As Integer = mydgv.DisplayedRowCount(firstRow <> 0)

        For rowIdx As Integer = firstRow To firstRow + dispCount - 1

            If rowIdx > mydgv.Rows.Count Then
                Exit For
            End If

            For colIdx As Integer = 0 To mydgv.Columns.Count - 1
                ' An unset cell's Nothing value compares equal to an empty string here, so such
                ' cells are colored ControlLight as well.
                If mydgv(colIdx, rowIdx).Value = "" Then
                    mydgv(colIdx, rowIdx).Style.BackColor = Color.FromKnownColor(KnownColor.ControlLight)
                End If
            Next

        Next

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim eudcFileName As String = Label_EudcFileName.Text
        Dim procName As String = ""

        ' A dash in Label_EudcFileName, written by Tab4_Disp when the font has no link, means
        ' registration; otherwise the user chooses between removal, change and cancel.
        If Label_EudcFileName.Text = "-" Then

            procName = "登録"
            EUDC_regist(ListBoxFonts.SelectedItem.ToString)

        Else

            ' The default button is the second one (No), so pressing Enter leads to changing the
            ' link rather than removing it.
            Select Case MessageBox.Show("このフォントには外字ファイルとのリンクが登録されています。" & ControlChars.NewLine & ControlChars.NewLine & _
                                        "　このリンクを解除しますか？" & ControlChars.NewLine & ControlChars.NewLine & _
                                        "はい　 → このリンクを解除する" & ControlChars.NewLine & _
                                        "いいえ → リンクの変更（外字ファイルの選択）へ進む", _
                                        "処理の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2)
                Case DialogResult.Yes
                    procName = "解除"
                    EUDC_remove(ListBoxFonts.SelectedItem.ToString)
                Case DialogResult.No
                    procName = "変更"
                    EUDC_replace(ListBoxFonts.SelectedItem.ToString)
                Case DialogResult.Cancel
                    MessageBox.Show("変更/解除の処理はキャンセルされました。", "処理不成立", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Sub
            End Select

        End If

        ' The redisplay depends on ComboBoxFonts having items, but it shows the ListBoxFonts
        ' selection, so the indicators reflect the action just taken.
        If ComboBoxFonts.Items.Count > 0 Then
            Tab4_Disp(ListBoxFonts.SelectedItem.ToString)
        End If

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Dim eudcFileName, procName As String
        ' Counterpart of Button1_Click for the file-grid mode: it decides by Button2's caption,
        ' and it reads column 1 of the file grid's current row, so that grid needs a current cell.
        Dim rowIdx As Integer = DataGridViewExEUDC.CurrentCell.RowIndex
        eudcFileName = DataGridViewExEUDC(1, rowIdx).Value
        procName = ""

        If Button2.Text = "登録" Then

            procName = "登録"
            EUDC_regist(ComboBoxFonts.SelectedItem.ToString)

        Else

            Select Case MessageBox.Show("このフォントには外字ファイルとのリンクが登録されています。" & ControlChars.NewLine & ControlChars.NewLine & _
                                        "　このリンクを解除しますか？" & ControlChars.NewLine & ControlChars.NewLine & _
                                        "はい　 → このリンクを解除する" & ControlChars.NewLine & _
                                        "いいえ → リンクの変更（外字ファイルの選択）へ進む", _
                                        "処理の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2)
                Case DialogResult.Yes
                    procName = "解除"
                    EUDC_remove(ComboBoxFonts.SelectedItem.ToString)
                Case DialogResult.No
                    procName = "変更"
                    EUDC_replace(ComboBoxFonts.SelectedItem.ToString)
                Case DialogResult.Cancel
                    MessageBox.Show("変更/解除の処理はキャンセルされました。", "処理不成立", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Sub
            End Select

        End If

        If ComboBoxFonts.Items.Count > 0 Then
            Tab4_Disp(ComboBoxFonts.SelectedItem.ToString)
        End If

    End Sub

    Private Sub CheckBoxMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMode.CheckedChanged

        ModeChange()

    End Sub

    '   「フォントから選択」と「外字ファイルから選択」の表示を切り替えます
    Private Sub ModeChange()

        Dim selectedFont As String = ""

        ' The combo selection is captured first, so that switching to the font list can select the
        ' same font there.
        If ComboBoxFonts.Items.Count > 0 Then
            selectedFont = ComboBoxFonts.SelectedItem.ToString
        End If

        ' Unchecked means font-list mode and checked means file-grid mode; each branch hides and
        ' undocks the other mode's controls before showing and docking its own.
        If CheckBoxMode.Checked = False Then

            CheckBoxMode.Text = "フォントから" & ControlChars.NewLine & "選択"

            TableLayoutPanelEUDC.Visible = False
            TableLayoutPanelEUDC.Dock = DockStyle.None
            DataGridViewExEUDC.Enabled = False
            DataGridViewExEUDC.Visible = False
            ComboBoxFonts.Enabled = False
            ComboBoxFonts.Visible = False
            Button2.Visible = False
            TableLayoutPanel_IndicatorFont.Visible = False
            TableLayoutPanel_IndicatorFont.Dock = DockStyle.None

            ListBoxFonts.Visible = True
            ListBoxFonts.Enabled = True
            ListBoxFonts.Dock = DockStyle.Fill
            TableLayoutPanel_IndicatorSelect.Visible = True
            TableLayoutPanel_IndicatorSelect.Dock = DockStyle.Fill
            Label_EudcFileName.Visible = True
            Button1.Visible = True

            ' Tab4_Disp runs for the old list selection, and runs again through
            ' SelectedIndexChanged if the loop below picks a different index.
            If ListBoxFonts.SelectedItem <> Nothing Then
                Tab4_Disp(ListBoxFonts.SelectedItem.ToString)
            End If

            If selectedFont <> "" Then
                For i As Integer = 0 To ListBoxFonts.Items.Count - 1
                    If ListBoxFonts.Items(i).ToString = selectedFont Then
                        ListBoxFonts.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If

        Else

            CheckBoxMode.Text = "外字ファイル" & ControlChars.NewLine & "から選択"

            ListBoxFonts.Enabled = False
            ListBoxFonts.Visible = False
            ListBoxFonts.Dock = DockStyle.None
            TableLayoutPanel_IndicatorSelect.Visible = False
            TableLayoutPanel_IndicatorSelect.Dock = DockStyle.None
            Label_EudcFileName.Visible = False
            Button1.Visible = False

            TableLayoutPanelEUDC.Visible = True
            TableLayoutPanelEUDC.Dock = DockStyle.Fill
            DataGridViewExEUDC.Visible = True
            DataGridViewExEUDC.Enabled = True
            ComboBoxFonts.Visible = True
            ComboBoxFonts.Enabled = True
            Button2.Visible = True
            TableLayoutPanel_IndicatorFont.Visible = True
            TableLayoutPanel_IndicatorFont.Dock = DockStyle.Fill

            If ComboBoxFonts.Items.Count > 0 Then
                If ComboBoxFonts.SelectedItem <> Nothing Then
                    Tab4_Disp(ComboBoxFonts.SelectedItem.ToString)
                End If
            Else
                ' With no combo entries, the installed-font fallback fills the combo and displays
                ' the menu font.
                GaijiFilesNothingProc()
            End If

        End If

    End Sub

    '   有効な外字リンクが無い場合、インストール済みフォントの一覧を表示します
    Private Sub GaijiFilesNothingProc()

        Button2.Text = "有効リンクなし"
        Button2.Refresh()
        ' Button2 is disabled with a caption stating that no valid link exists.
        Button2.Enabled = False

        ComboBoxFonts.Items.Clear()

        Dim ff As FontFamily
        Dim ffs() As FontFamily
        Dim ifc As New System.Drawing.Text.InstalledFontCollection
        ffs = ifc.Families

        Dim i As Integer

        For Each ff In ffs
            ' Only families that have a Regular style are listed, since the size methods build
            ' Regular fonts from the current family.
            If ff.IsStyleAvailable(FontStyle.Regular) Then
                ComboBoxFonts.Items.Add(ff.Name)
            End If
        Next

        For i = 0 To ComboBoxFonts.Items.Count - 1
            ' The system menu font is preselected if it is listed; Tab4_Disp is then called
            ' directly with its name, so the display uses it even when it was not found.
            If ComboBoxFonts.Items(i) = SystemInformation.MenuFont.Name Then
                ComboBoxFonts.SelectedIndex = i
                Exit For
            End If
        Next

        Tab4_Disp(SystemInformation.MenuFont.Name)

    End Sub

    Private Sub DataGridViewExEUDC_MouseEnter(sender As System.Object, e As System.EventArgs) Handles DataGridViewExEUDC.MouseEnter

        DataGridViewExEUDC.Select()

    End Sub

    Private Sub DataGridViewExEUDC_MouseLeave(sender As System.Object, e As System.EventArgs) Handles DataGridViewExEUDC.MouseLeave

        CheckBoxMode.Select()

    End Sub

    Private Sub DataGridViewExEUDC_CellMouseEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewExEUDC.CellMouseEnter

        If Initialized = False Then Exit Sub

        Dim pr As Integer
        Dim mydgv As DataGridView = CType(sender, DataGridView)
        pr = e.ColumnIndex
        Dim yk As Integer = e.RowIndex

        '   見出し行は対象外です
        If pr < 0 Or yk < 0 Then
            Exit Sub
        End If

        ' The whole hovered row is tinted, and CellMouseLeave resets it to the window color.
        mydgv.Rows(yk).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.GradientActiveCaption)

        ' Column 2 holds the file path, which is passed to DirectoryVisualizer and set as the cell
        ' tooltip.
        Dim filePath As String = mydgv(2, yk).Value.ToString
        If filePath <> "" Then
            DirectoryVisualizer(filePath)
        End If
        mydgv(pr, yk).ToolTipText = filePath

        If CheckBoxHINT1.Checked = False Then
            mydgv(pr, yk).ToolTipText = ""
        End If

    End Sub

    Private Sub DataGridViewExEUDC_CellMouseLeave(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewExEUDC.CellMouseLeave

        If Initialized = False Then Exit Sub

        Dim pr As Integer
        Dim mydgv As DataGridView = CType(sender, DataGridView)
        pr = e.ColumnIndex
        Dim yk As Integer = e.RowIndex

        '   見出し行は対象外です
        If pr < 0 Or yk < 0 Then
            Exit Sub
        End If

        ' Leaving any cell resets the whole row's default back color to the window color.
        mydgv.Rows(yk).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.Window)

    End Sub

End Class
