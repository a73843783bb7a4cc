' Lets the user pick a unit or label for a button on Dialog2 (RBkd9x), either from a grid of 45
' fixed radio buttons or by typing free text that is kept in a history list. On load it reads the
' history file into sItems, fills ComboBox1, marks and positions itself over the button matching
' Dialog2's current text, and shows Dialog8 alongside. Every way out (choosing a button, picking a
' combo item, or leaving the panel) closes Dialog8 and this form and reactivates Dialog2. Only
' choices made through a button or the combo write back to Dialog2.RBkd9x. Free-text entries go
' into sItems at the front and are saved back to the same file.
Imports System.IO

Public Class DialogKanjiSyousuuten

    ''' <summary>
    ''' Filled in Load; its order sets the indices used by RBkdx1S_coloring, and RB99 (the free-text
    ''' button) must stay the last element.
    ''' </summary>
    Private RBkdx() As RadioButton
    ''' <summary>
    ''' Stays False through Load so the SelectedIndex set there does not trigger
    ''' ComboBox1_SelectedIndexChanged and close the form.
    ''' </summary>
    Dim init As Boolean = False

    Private Sub Dialog7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AddHandler ToolTip1.Popup, AddressOf ToolTip1_Popup
        AddHandler ToolTip1.Draw, AddressOf ToolTip1_Draw

        ' sItems must be filled before ComboBoxItemsReset copies it into the combo.
        ReadUserUnits()
        ComboBoxItemsReset()


        RBkdx = New RadioButton() {RB01, RB02, RB03, RB04, RB05, RB06, RB07, RB08, RB09, RB10, _
                                   RB11, RB12, RB13, RB14, RB15, RB16, RB17, RB18, RB19, RB20, _
                                   RB21, RB22, RB23, RB24, RB25, RB26, RB27, RB28, RB29, RB30, _
                                   RB31, RB32, RB33, RB34, RB35, RB36, RB37, RB38, RB39, RB40, _
                                   RB41, RB42, RB43, RB44, RB45, RB99}

        Dim ptr1 As Point
        ptr1 = MousePosition
        Dim selected As Integer = -1
        Dim i As Integer
        ' Finds the fixed button whose caption equals Dialog2's current text; it is only checked
        ' if Dialog2's button was itself checked.
        For i = 0 To RBkdx.Length - 1
            If Dialog2.RBkd9x.Text = RBkdx(i).Text Then
                selected = i
                If Dialog2.RBkd9x.Checked Then
                    RBkdx(i).Checked = True
                End If
                Exit For
            End If
        Next
        ' No caption matched, so the current text is treated as free text and RB99 is used.
        If selected = -1 Then selected = RBkdx.Length - 1

        ' Places the form so the chosen button's centre sits under the pointer, 20 px lower on Y.
        ' Location is relative to the button's parent. With the mouse at (500,300) and a button at
        ' (40,60) sized 80x30: X = 500-40-40 = 420, Y = 300-60-15-20 = 205.
        ptr1.X = ptr1.X - RBkdx(selected).Location.X - RBkdx(selected).Width / 2
        ptr1.Y = ptr1.Y - RBkdx(selected).Location.Y - RBkdx(selected).Height / 2 - 20
        Me.Location = ptr1

        'RadioButtons
        If selected = RBkdx.Length - 1 Then
            RBkdx(selected).Checked = True
            ' Reused as a combo index; 0 stays the fallback when no history item matches.
            selected = 0
            For i = 0 To ComboBox1.Items.Count - 1
                If Dialog2.RBkd9x.Text = ComboBox1.Items(i).ToString Then
                    TextBox1.Text = ComboBox1.Items(i).ToString
                    selected = i
                    Exit For
                End If
            Next
            If ComboBox1.Items.Count > 0 Then Me.ComboBox1.SelectedIndex = selected
            ' With no match, TextBox1 keeps Dialog2's text, and TextChanged copies it onto RB99.
            If selected = 0 Then TextBox1.Text = Dialog2.RBkd9x.Text
        End If

        RBkdx1S_coloring()

        Dialog8.Show()

        ' Focuses the box with the caret after the last character, ready for typing.
        TextBox1.Select()
        TextBox1.Select(TextBox1.Text.Length, 0)

        init = True

    End Sub

    ''' <summary>
    ''' Replaced by the hovered button's font in RBkdx1S_MouseEnter; only its Name is used for
    ''' measuring and drawing.
    ''' </summary>
    Private ToolTipFont As Font = New Font("MS UI Gothic", 50)
    
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs)
        'font size
        Dim ToolTipFontX As Font = New Font(ToolTipFont.Name, 80)
        'Rescaling the Tooltip Window
        e.ToolTipSize = TextRenderer.MeasureText(ToolTip1.GetToolTip(e.AssociatedControl), _
                                                 ToolTipFontX)
        ToolTipFontX.Dispose()
    End Sub

    Private Sub ToolTip1_Draw(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawToolTipEventArgs)


        Dim ToolTipString As String = String.Empty
        Dim ToolTipFontSize As Single = 50  'default

        ToolTipString = ToolTip1.GetToolTip(e.AssociatedControl)
        Dim ToolTipFontX As Font = New Font(ToolTipFont.Name, ToolTipFontSize)

        e.DrawBackground()
        Dim sf As StringFormat = New StringFormat

        'ポップアップ文字列の表示間隔／位置と改行を調整
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        ' Shows '&' literally instead of treating it as a mnemonic marker.
        sf.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
        sf.FormatFlags = StringFormatFlags.NoWrap
        e.Graphics.DrawString(e.ToolTipText, ToolTipFontX, SystemBrushes.ActiveCaptionText, e.Bounds, sf)
        sf.Dispose()
        ToolTipFontX.Dispose()


    End Sub


    Private Sub TableLayoutPanels_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanel1.MouseLeave

        ' Leaving the panel cancels the dialog and leaves Dialog2's text and check state as they
        ' were.
        Dialog8.Close()
        Dialog8.Dispose()

        Me.Close()
        Me.Dispose()
        Dialog2.Activate()


    End Sub


    Private Sub RBkdx1S_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        RB09.MouseUp, RB08.MouseUp, RB07.MouseUp, RB06.MouseUp, RB05.MouseUp, _
        RB04.MouseUp, RB03.MouseUp, RB02.MouseUp, RB01.MouseUp, RB28.MouseUp, _
        RB27.MouseUp, RB26.MouseUp, RB25.MouseUp, RB24.MouseUp, RB23.MouseUp, RB22.MouseUp, _
        RB21.MouseUp, RB20.MouseUp, RB19.MouseUp, RB18.MouseUp, RB17.MouseUp, _
        RB16.MouseUp, RB15.MouseUp, RB14.MouseUp, RB13.MouseUp, RB12.MouseUp, _
        RB11.MouseUp, RB10.MouseUp, RB38.MouseUp, RB37.MouseUp, RB36.MouseUp, _
        RB35.MouseUp, RB34.MouseUp, RB33.MouseUp, RB32.MouseUp, RB31.MouseUp, _
        RB30.MouseUp, RB29.MouseUp, RB99.MouseUp, RB45.MouseUp, RB44.MouseUp, RB43.MouseUp, RB42.MouseUp, _
        RB41.MouseUp, RB40.MouseUp, RB39.MouseUp

        Dim obj As RadioButton
        obj = CType(sender, RadioButton)

        ' Checks the button under the mouse on release, so the loop below finds it as the checked
        ' one.
        obj.Checked = True

        RBkdx1S_coloring()

        Dim i As Integer
        For i = 0 To RBkdx.Length - 1
            If RBkdx(i).Checked = True Then
                Dialog2.RBkd9x.Text = RBkdx(i).Text
                Exit For
            End If
        Next
        ' Dialog2's button is checked whichever entry was chosen, RB99 included.
        Dialog2.RBkd9x.Checked = True

        Dialog8.Close()
        Dialog8.Dispose()

        Me.Close()
        Me.Dispose()
        Dialog2.Activate()

    End Sub

    Private Sub RBkdx1S_coloring()

        Dim i As Integer
        For i = 0 To RBkdx.Length - 1
            If RBkdx(i).Checked = True Then
                RBkdx(i).BackColor = System.Drawing.Color.Gold
            Else
                Select Case i
                    ' Gives indices 1–4 and 6–9 (RB02–RB05, RB07–RB10) their own colour; Gold for
                    ' the checked button takes priority over all cases.
                    Case 1, 2, 3, 4, 6, 7, 8, 9
                        RBkdx(i).BackColor = System.Drawing.Color.Peru
                    ' RBkdx.Length - 1 is 45, so this case never overlaps the indices listed
                    ' above.
                    Case RBkdx.Length - 1
                        RBkdx(i).BackColor = System.Drawing.Color.DarkGoldenrod
                    Case Else
                        RBkdx(i).BackColor = System.Drawing.Color.Goldenrod
                End Select
            End If
        Next

    End Sub

    Private Sub RBkdx1S_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        RB09.MouseEnter, RB08.MouseEnter, RB07.MouseEnter, RB06.MouseEnter, RB05.MouseEnter, _
        RB04.MouseEnter, RB03.MouseEnter, RB02.MouseEnter, RB01.MouseEnter, RB28.MouseEnter, _
        RB27.MouseEnter, RB26.MouseEnter, RB25.MouseEnter, RB24.MouseEnter, RB23.MouseEnter, RB22.MouseEnter, _
        RB21.MouseEnter, RB20.MouseEnter, RB19.MouseEnter, RB18.MouseEnter, RB17.MouseEnter, _
        RB16.MouseEnter, RB15.MouseEnter, RB14.MouseEnter, RB13.MouseEnter, RB12.MouseEnter, _
        RB11.MouseEnter, RB10.MouseEnter, RB38.MouseEnter, RB37.MouseEnter, RB36.MouseEnter, _
        RB35.MouseEnter, RB34.MouseEnter, RB33.MouseEnter, RB32.MouseEnter, RB31.MouseEnter, _
        RB30.MouseEnter, RB29.MouseEnter, RB99.MouseEnter, RB45.MouseEnter, RB44.MouseEnter, RB43.MouseEnter, RB42.MouseEnter, _
        RB41.MouseEnter, RB40.MouseEnter, RB39.MouseEnter

        Dim obj As RadioButton
        obj = CType(sender, RadioButton)

        ' Draw and Popup read this font's family, so the tip follows the hovered button; its
        ' colour is copied to the tip as well.
        ToolTipFont = sender.Font
        ToolTip1.SetToolTip(obj, obj.Text)
        ToolTip1.BackColor = obj.BackColor

    End Sub

    Private Sub RBkdx1S_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        RB09.MouseLeave, RB08.MouseLeave, RB07.MouseLeave, RB06.MouseLeave, RB05.MouseLeave, _
        RB04.MouseLeave, RB03.MouseLeave, RB02.MouseLeave, RB01.MouseLeave, RB28.MouseLeave, _
        RB27.MouseLeave, RB26.MouseLeave, RB25.MouseLeave, RB24.MouseLeave, RB23.MouseLeave, RB22.MouseLeave, _
        RB21.MouseLeave, RB20.MouseLeave, RB19.MouseLeave, RB18.MouseLeave, RB17.MouseLeave, _
        RB16.MouseLeave, RB15.MouseLeave, RB14.MouseLeave, RB13.MouseLeave, RB12.MouseLeave, _
        RB11.MouseLeave, RB10.MouseLeave, RB38.MouseLeave, RB37.MouseLeave, RB36.MouseLeave, _
        RB35.MouseLeave, RB34.MouseLeave, RB33.MouseLeave, RB32.MouseLeave, RB31.MouseLeave, _
        RB30.MouseLeave, RB29.MouseLeave, RB99.MouseLeave, RB45.MouseLeave, RB44.MouseLeave, RB43.MouseLeave, RB42.MouseLeave, _
        RB41.MouseLeave, RB40.MouseLeave, RB39.MouseLeave

        ' Moves selection back to the form itself once the pointer leaves a button.
        Me.Select()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Keeps RB99's caption equal to the typed text, so choosing RB99 passes that text to
        ' Dialog2.
        RB99.Text = TextBox1.Text
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Skips the programmatic selection made during Load.
        If Not init Then Exit Sub
        TextBox1.Text = ComboBox1.SelectedItem.ToString
        RB99.Checked = True

        Dialog2.RBkd9x.Text = ComboBox1.SelectedItem.ToString
        Dialog2.RBkd9x.Checked = True

        Dialog8.Close()
        Dialog8.Dispose()

        Me.Close()
        Me.Dispose()
        Dialog2.Activate()

    End Sub


    Private Sub ReadUserUnits()

        'ComboboxにUserUnits.txtを読み込む

        Dim strDataFileName As String = "UserUnits.txt" 'データファイル名
        ' Reading and saving use the same file under Form1.AppRoamPath\FILES.
        Dim fullDataFileName As String = _
            Form1.AppRoamPath & "\FILES\" & strDataFileName

        Dim i As Integer = 0
        Dim sr As StreamReader

        Dim Dataline As String
        Dim array() As String
        Dim j As Integer = 0

        ' データファイル読み込み
        '存在するかの確認
        Dim bFE As Boolean = False
        If IO.File.Exists(fullDataFileName) Then
        Else
            ' When the file is missing, sItems stays empty and the combo has no items.
            MessageBox.Show("'" & strDataFileName & "'が存在しません。今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If
        '開けるかの確認
        Do While True
            Try
                Dim SR1 As StreamReader = New StreamReader(fullDataFileName, System.Text.Encoding.GetEncoding("UTF-16"))
                bFE = False
                SR1.Close()
                SR1.Dispose()
            Catch ex As Exception
                MessageBox.Show("'" & strDataFileName & "'が他で使用中です。先にそちらを閉じてください。", _
                                "ファイルエラー")
                bFE = True
            End Try
            If bFE = False Then
                Exit Do
            End If
        Loop
        sr = New StreamReader(fullDataFileName, System.Text.Encoding.GetEncoding("UTF-16"))
        'first line
        Dataline = sr.ReadLine()
        'other lines
        j = 0
        Do While Not IsNothing(Dataline)
            ' Only the first sItems.Length (257) lines are stored; later lines are still read but
            ' dropped.
            If j < sItems.Length Then
                ' Only the first tab-separated field is kept, with its CSV-style quoting undone.
                array = Dataline.Split(vbTab)
                sItems(j) = array(0)
                If sItems(j).Length >= 2 AndAlso sItems(j).StartsWith("""") AndAlso sItems(j).EndsWith("""") Then
                    ' Undoes the quoting SaveUserUnits adds, e.g. "a""b" becomes a"b, and ""
                    ' becomes an empty string.
                    sItems(j) = sItems(j).Substring(1, sItems(j).Length - 2).Replace("""""", """")
                End If
                If array(0) = """""""""" Then sItems(j) = """"
            Else
            End If
            j += 1
            Dataline = sr.ReadLine()
        Loop

        sr.Close()
        sr.Dispose()

    End Sub
    Private Sub SaveUserUnits()

        'UserUnits.txtとしてメモリを書き込む

        Dim strdatafilename As String = "UserUnits.txt" 'データファイル名
        Dim fullDatafileName As String = _
            Form1.AppRoamPath & "\FILES\" & strdatafilename

        ' When the file is absent nothing is saved, so new history entries last only in memory.
        If Not IO.File.Exists(fullDatafileName) Then Exit Sub

        Dim enc As System.Text.Encoding
        Dim bFE As Boolean = False
        Do While True
            Try
                Dim SR1 As StreamReader = New StreamReader(fullDatafileName, System.Text.Encoding.GetEncoding("UTF-16"))
                bFE = False
                SR1.Close()
                SR1.Dispose()
            Catch ex As Exception
                MessageBox.Show("単語帳'" & strdatafilename & "'が他で使用中です。先にそちらを閉じてください。", _
                                "かんたんポチ入力・ファイルエラー")
                bFE = True
            End Try
            If bFE = False Then
                Exit Do
            End If
        Loop
        enc = System.Text.Encoding.GetEncoding("UTF-16")

        ' データファイルを書き込む
        Dim sw As IO.StreamWriter = New IO.StreamWriter(fullDatafileName, False, enc)
        Dim i As Integer
        For i = 0 To sItems.Length - 1
            ' Writing stops at the first unused slot, so the entries kept are the ones before the
            ' first gap.
            If IsDBNull(sItems(i)) Or sItems(i) Is Nothing Then Exit For
            Dim buffer As String = sItems(i)
            ' Fields with quotes, commas, line breaks or edge spaces/tabs are wrapped in quotes
            ' with inner quotes doubled, e.g. a"b is written as "a""b".
            If buffer.IndexOf(""""c) > -1 OrElse _
                buffer.IndexOf(","c) > -1 OrElse _
                buffer.IndexOf(ControlChars.Cr) > -1 OrElse _
                buffer.IndexOf(ControlChars.Lf) > -1 OrElse _
                buffer.StartsWith(" ") OrElse _
                buffer.StartsWith(vbTab) OrElse _
                buffer.EndsWith(" ") OrElse _
                buffer.EndsWith(vbTab) Then
                If buffer.IndexOf(""""c) > -1 Then
                    buffer = buffer.Replace("""", """""")
                End If
                'ダブルクオーテーションでフィールドを囲む
                buffer = """" & buffer & """"
            End If
            sw.Write(buffer)
            sw.Write(vbCrLf)
        Next
        sw.Close()
        sw.Dispose()
    End Sub

    ''' <summary>
    ''' Declares indices 0 to 256, so 257 slots; the newest entry is at index 0.
    ''' </summary>
    Dim sItems(256) As String
    Private Sub RB99_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB99.Click

        Dim itemExists As Boolean = False

        Dim i As Integer
        For i = 0 To sItems.Length - 1
            ' VB string equality treats Nothing as "", so empty text counts as present while any
            ' slot is still unused.
            If TextBox1.Text = sItems(i) Then
                itemExists = True
                Exit For
            End If
        Next

        If itemExists Then Exit Sub

        ' Shifts every entry down one place, dropping the one in the last slot, so the new text
        ' goes to the front.
        For i = sItems.Length - 1 To 1 Step -1
            sItems(i) = sItems(i - 1)
        Next
        sItems(0) = TextBox1.Text

        ' The combo is not rebuilt here; it shows the new entry the next time Load reads the file.
        SaveUserUnits()

    End Sub

    Private Sub ComboBoxItemsReset()

        ComboBox1.Items.Clear()
        ComboBox1.BeginUpdate()
        Dim i As Integer
        For i = 0 To sItems.Length - 1
            ' Stops at the first empty slot, matching the cut-off used when saving.
            If IsDBNull(sItems(i)) Or sItems(i) Is Nothing Then Exit For
            ComboBox1.Items.Add(sItems(i))
        Next
        ComboBox1.EndUpdate()

    End Sub

End Class
