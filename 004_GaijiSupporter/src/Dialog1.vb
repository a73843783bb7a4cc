''' <summary>
''' Builds a preview dialog that shows a help text and the sample external-character (外字)
''' explanation text for the row currently selected in Form1's grid, and lets the user view that
''' text in any installed font and size. On load it assembles the text and then fills an owner-drawn
''' font list in which each name is drawn in its own face. Choosing a name or pressing either size
''' button replaces TextBox1's font. Mouse handlers move focus to the font list or the text box as
''' the pointer enters them.
''' </summary>
Public Class Dialog1

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim r As Integer
        ' Form1's grid must have a current cell when this dialog loads, or this line throws;
        ' column 1 of that row supplies the sample name.
        r = Form1.DGVEx_EUDCfiles.CurrentCell.RowIndex
        Dim str_Sample_Explanation As String
        Dim str_Sample_Gaiji As String
        Dim str_Sample_Name As String
        str_Sample_Name = CType(Form1.DGVEx_EUDCfiles.Item(1, r).Value, String)
        str_Sample_Gaiji = ""
        Select Case str_Sample_Name
            Case "RosettaCalcTokuteiGaiji"
                str_Sample_Gaiji = My.Resources.RosettaCalcTokuteiGaiji
            Case "UniCharFinderSampleGaiji"
                str_Sample_Gaiji = My.Resources.UniCharFinderSampleGaiji
            Case Else
                ' Any other name, including an empty one, falls back to this sample, and the name
                ' is overwritten so the explanation line names the text actually shown.
                str_Sample_Name = "brabetro'sGaijiSample"
                str_Sample_Gaiji = My.Resources.brabetro_sGaijiSample
        End Select
        ' The Japanese sentence says that the initial contents of the named sample's explanation
        ' text file are listed below as an example.
        str_Sample_Explanation = "#" & vbTab & "以下には例として、サンプル外字「" + str_Sample_Name + "」の説明用テキストファイルの初期データの内容を載せています。"
        ' Layout: the String1 resource, then the explanation line, then six line breaks (five
        ' blank lines), then the sample text.
        TextBox1.Text = My.Resources.String1 _
                        & vbCrLf + str_Sample_Explanation _
                        & vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + str_Sample_Gaiji
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 0
        ' Runs after the text is set so that the initial font name is read from TextBox1's current
        ' font.
        ComboBox1_Initialize()
        TextBox1.Focus()
    End Sub

    Sub ComboBox1_Initialize()
        Dim font_ As Drawing.FontFamily
        Dim fonts_ As Drawing.FontFamily()
        Dim t_fonts As Drawing.Text.InstalledFontCollection
        Dim str_InitialFont As String
        Dim i As Integer
        str_InitialFont = TextBox1.Font.Name
        ComboBoxFont.Items.Clear()
        ComboBoxFont.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBoxFont.DrawMode = DrawMode.OwnerDrawFixed
        ComboBoxFont.ItemHeight = 14
        ' With OwnerDrawFixed, WinForms raises MeasureItem only in OwnerDrawVariable mode, so
        ' every row uses the fixed height of 14.
        AddHandler Me.ComboBoxFont.DrawItem, AddressOf ComboBoxFont_DrawItem
        AddHandler Me.ComboBoxFont.MeasureItem, AddressOf ComboBoxFont_MeasureItem

        t_fonts = New Drawing.Text.InstalledFontCollection
        fonts_ = t_fonts.Families
        For Each font_ In fonts_
            ' Families without a regular style are skipped because the draw and selection handlers
            ' build each font with FontStyle.Regular.
            If font_.IsStyleAvailable(FontStyle.Regular) Then
                ComboBoxFont.Items.Add(font_.Name)
            End If
        Next

        ' An exact name match selects the current face, which raises SelectedIndexChanged; with no
        ' match SelectedIndex stays -1 and TextBox1 keeps its font.
        For i = 0 To ComboBoxFont.Items.Count - 1
            If ComboBoxFont.Items.Item(i).ToString() = str_InitialFont Then
                ComboBoxFont.SelectedIndex = i
                Exit For
            End If
        Next
    End Sub

    Private Sub ComboBoxFont_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        Dim cmb As ComboBox = CType(sender, ComboBox)
        Dim itemFont As Font
        Dim itemString As String

        ' Index -1 means no list item is being drawn, so the combo's own text is drawn instead.
        If e.Index > -1 Then
            itemString = cmb.Items(e.Index).ToString()
        Else
            itemString = cmb.Text
        End If

        itemFont = New Font(itemString, cmb.Font.Size, FontStyle.Regular)

        Dim br As New SolidBrush(e.ForeColor)

        ' Centres the text vertically: for a row 14 high and text measuring 18, top is -2, so the
        ' text starts 2 pixels above the row.
        Dim top As Single = _
                (e.Bounds.Height - e.Graphics.MeasureString(itemString, itemFont).Height) / 2
        e.Graphics.DrawString( _
                itemString, itemFont, br, e.Bounds.X, e.Bounds.Y + top)

        ' 後始末
        itemFont.Dispose()
        ' A font and a brush are created for each item drawn and released here.
        br.Dispose()
        e.DrawFocusRectangle()
    End Sub

    Private Sub ComboBoxFont_MeasureItem(ByVal sender As Object, ByVal e As MeasureItemEventArgs)
        Dim cmb As ComboBox = CType(sender, ComboBox)
        Dim itemFont As Font
        Dim itemString As String

        If e.Index > -1 Then
            itemString = cmb.Items(e.Index).ToString()
        Else
            itemString = cmb.Text
        End If

        itemFont = New Font(itemString, cmb.Font.Size, FontStyle.Regular)

        ' CType rounds the measured height to the nearest integer, e.g. 15.6 becomes 16.
        e.ItemHeight = CType(e.Graphics.MeasureString( _
            itemString, itemFont).Height, Integer)

        itemFont.Dispose()
    End Sub

    Private Sub ComboBoxFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFont.SelectedIndexChanged
        Dim fontname_ As String
        Dim font_ As Drawing.Font
        ' コンボボックスで選択されているフォント名を取得
        fontname_ = CType(ComboBoxFont.SelectedItem, String)
        ' Only the face changes; the current size is kept.
        font_ = New Font(fontname_, TextBox1.Font.Size, FontStyle.Regular)
        TextBox1.Font = font_
        TextBox1.Refresh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim font_ As Drawing.Font
        Dim font_size_ As Single
        font_size_ = TextBox1.Font.Size
        ' There is no upper limit; each click adds one point, e.g. 9 becomes 10.
        font_size_ += 1.0
        font_ = New Font(TextBox1.Font.Name, font_size_, FontStyle.Regular)
        TextBox1.Font = font_
        TextBox1.Refresh()
        TextBox1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim font_ As Drawing.Font
        Dim font_size_ As Single
        font_size_ = TextBox1.Font.Size
        ' The size shrinks only while it is above 5 points: 6 goes to 5 and then stays, but 5.5
        ' still drops to 4.5.
        If font_size_ > 5.0 Then
            font_size_ -= 1.0
        End If
        font_ = New Font(TextBox1.Font.Name, font_size_, FontStyle.Regular)
        TextBox1.Font = font_
        TextBox1.Refresh()
        TextBox1.Focus()
    End Sub

    Private Sub ComboBoxFont_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFont.MouseEnter
        ' Moves focus to the font list while the pointer is over it.
        ComboBoxFont.Focus()
    End Sub

    Private Sub ComboBoxFont_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFont.MouseHover
        ComboBoxFont.Focus()
    End Sub

    Private Sub ComboBoxFont_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFont.MouseLeave
        ' Returns focus to the text box when the pointer leaves the font list.
        TextBox1.Focus()
    End Sub

    Private Sub ButtonS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave, Button2.MouseLeave
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Takes focus as soon as the pointer enters the text box.
    ''' </summary>
    Private Sub TextBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.MouseEnter
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.MouseHover
        TextBox1.Focus()
    End Sub

End Class
