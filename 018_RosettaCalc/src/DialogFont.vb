' A pop-up font picker that lists installed font families in an owner-drawn combo box, rendering
' each name in its own face and in regular or italic depending on a radio button on Dialog2.
' Picking an entry writes the family name into Dialog2.LabelTagFontName.Tag and asks Dialog2 to
' apply it. Each way of closing (mouse leave, deactivation, buttons, Return or Escape) only sets
' Visible to False. The VisibleChanged handler then tells Dialog2 which field changed by matching
' the panel's back colour.
Imports System.Drawing.Text

Public Class DialogFont
    ''' <summary>
    ''' Style flag shared by the draw and measure handlers: "0" draws names in regular and "1" in
    ''' italic; it is refreshed from Dialog2.RBs0 on every load.
    ''' </summary>
    Private vSTL As String = "1"

    Private Sub DialogFont_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox_Initialize()
    End Sub

    Private Sub ComboBox_Initialize()
        If Dialog2.RBs0.Checked Then
            vSTL = "0"
        Else
            vSTL = "1"
        End If
        ComboBox1.Items.Clear()
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ' OwnerDrawVariable makes the list raise MeasureItem per entry, so each row's height
        ' follows the size of its own font.
        ComboBox1.DrawMode = DrawMode.OwnerDrawVariable
        ComboBox1.ItemHeight = 20
        AddHandler ComboBox1.DrawItem, AddressOf ComboBoxFont_DrawItem
        AddHandler ComboBox1.MeasureItem, AddressOf ComboBoxFont_MeasureItem

        Dim ifc As New InstalledFontCollection
        Dim ifams() As FontFamily = ifc.Families() '// すべてのフォントを取得
        Dim fs As FontStyle
        Select Case vSTL
            Case "0"
                fs = FontStyle.Regular
            Case "1"
                fs = FontStyle.Italic
        End Select

        Dim iFamily As FontFamily
        For Each iFamily In ifams
            '// 通常と斜体のどちらも存在するフォントのみ選択
            If iFamily.IsStyleAvailable(FontStyle.Regular) And iFamily.IsStyleAvailable(FontStyle.Italic) Then
                ComboBox1.Items.Add(iFamily.Name)
            End If
        Next
    End Sub

    Private Sub ComboBoxFont_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        'リストボックスの背景を描画する
        e.DrawBackground()
        '描画するフォント、文字列、ブラシの作成
        Dim cbx As ComboBox = CType(sender, ComboBox)
        Dim s As String
        ' Index -1 is the edit portion with no list item, so the combo's current text is drawn
        ' instead.
        If e.Index > -1 Then
            s = cbx.Items(e.Index).ToString()
        Else
            s = cbx.Text
        End If
        Dim font As System.Drawing.Font
        Dim fs As FontStyle
        Select Case vSTL
            Case "0"
                fs = FontStyle.Regular
            Case "1"
                fs = FontStyle.Italic
        End Select
        font = New System.Drawing.Font(s, CType(sender, ComboBox).Font.Size, fs)
        Dim brushBack As New SolidBrush(e.ForeColor)
        '項目を縦方向中央に描画するためのオフセットを求める
        Dim y As Single = (e.Bounds.Height - e.Graphics.MeasureString(s, font).Height) / 2
        '項目を描画する
        e.Graphics.DrawString(s, font, brushBack, e.Bounds.X, e.Bounds.Y + y)
        'GDIオブジェクトを解放
        font.Dispose()
        brushBack.Dispose()

        'フォーカスを示す四角を描画する
        e.DrawFocusRectangle()
    End Sub

    Private Sub ComboBoxFont_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs)
        '描画の元となるフォントの作成
        Dim cbx As ComboBox = CType(sender, ComboBox)
        Dim s As String
        If e.Index > -1 Then
            s = cbx.Items(e.Index).ToString()
        Else
            s = cbx.Text
        End If
        Dim fs As FontStyle
        Select Case vSTL
            Case "0"
                fs = FontStyle.Regular
            Case "1"
                fs = FontStyle.Italic
        End Select
        Dim font As New Font(s, CType(sender, ComboBox).Font.Size, fs)
        ' The measured Single height is rounded to the nearest whole pixel, so 15.6 becomes a row
        ' 16 high.
        e.ItemHeight = CType(e.Graphics.MeasureString(s, font).Height, Integer)
        font.Dispose()
    End Sub


    Private Sub Combobox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Label1.Text = ComboBox1.Items(ComboBox1.SelectedIndex).ToString
        ' Dialog2 reads the chosen name from this Tag, so the Tag must be set before
        ' LabelFontChange is called.
        Dialog2.LabelTagFontName.Tag = CType(ComboBox1.Items(ComboBox1.SelectedIndex).ToString, String)
        Dim vtg As String = CType(Dialog2.LabelTagFontIndex.Tag, String)
        Dialog2.LabelFontChange()
    End Sub

    Private Sub DialogFont_MouseLeave(sender As Object, e As EventArgs) Handles MyBase.MouseLeave
        Visible = False
    End Sub

    Private Sub DialogFont_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged

        ' On hiding, the panel's back colour matches the colour of the Dialog2 control that opened
        ' the picker, which decides which Dialog2 change routine runs.
        If Me.Visible = False Then
            If TableLayoutPanel1.BackColor = Dialog2.BFcun.BackColor _
                Or TableLayoutPanel1.BackColor = Dialog2.LabelCuneiforms1.BackColor Then
                Dialog2.CuneiformChanged()
            End If
            If TableLayoutPanel1.BackColor = Dialog2.BFcpE.BackColor _
                Or TableLayoutPanel1.BackColor = Dialog2.LabelCopticEpact.BackColor Then
                Dialog2.CopticEpactChanged()
            End If
            Exit Sub
        End If

        ' The Gaiji button shows only when its Tag is Nothing or empty.
        If ButtonGaiji.Tag Is Nothing Then
            ButtonGaiji.Visible = True
        ElseIf ButtonGaiji.Tag.ToString = "" Then
            ButtonGaiji.Visible = True
        Else
            ButtonGaiji.Visible = False
        End If

        ' Setting SelectedIndex raises SelectedIndexChanged, which writes the name back to Dialog2
        ' and reapplies it. The loop has no early exit, so the last match is the one left
        ' selected.
        For i As Integer = 0 To ComboBox1.Items.Count - 1
            If ComboBox1.Items(i) = Dialog2.LabelTagFontName.Tag.ToString Then
                ComboBox1.SelectedIndex = i
                Label1.Text = ComboBox1.Items(i)
            End If
        Next
        Me.Activate()
        ComboBox1.Select()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The undo runs before hiding, so when VisibleChanged fires the restored font is already
        ' in place.
        Dialog2.LabelFontUndo()
        Visible = False
    End Sub

    Private Sub DialogFont_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Visible = False
    End Sub

    Private Sub ComboBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyUp
        Select Case e.KeyCode
            ' Return keeps the current choice. Escape undoes it first, just as Button1 does.
            Case Keys.Return
                Me.Visible = False
            Case Keys.Escape
                Dialog2.LabelFontUndo()
                Visible = False
        End Select
    End Sub

    Private Sub ButtonGaiji_Click(sender As Object, e As EventArgs) Handles ButtonGaiji.Click
        ' Selecting the Gaiji font goes through SelectedIndexChanged like a manual pick. If that
        ' family is not in the list, the picker just closes with nothing changed.
        For i As Integer = 0 To ComboBox1.Items.Count - 1
            If ComboBox1.Items(i) = Dialog2.ButtonGaijiFont.Tag.ToString Then
                ComboBox1.SelectedIndex = i
                Exit For
            End If
        Next
        Me.Visible = False
    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        Dim str As String
        ' Chr(13) & Chr(10) puts the font name on a second tooltip line. The tooltip text is
        ' rebuilt on each hover, so it shows Dialog2's current value.
        str = "クリックすると今回起動時の初期設定フォント" & Chr(13) & Chr(10) _
            & "[" & Dialog2.LabelFontFirstName() & "] に戻します。"
        ToolTip1.SetToolTip(Button1, str)
    End Sub

    Private Sub ButtonGaiji_MouseEnter(sender As Object, e As EventArgs) Handles ButtonGaiji.MouseEnter
        Dim str As String
        str = "クリックすると現在設定中の特定外字用フォント" & Chr(13) & Chr(10) _
            & "[" & Dialog2.ButtonGaijiFont.Tag.ToString & "] に変更します。"
        ToolTip1.SetToolTip(ButtonGaiji, str)
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Dim str As String
        str = Label1.Text & Chr(13) & Chr(10) _
            & "（クリックするとフォント名をコピーできます）"
        ToolTip1.SetToolTip(Label1, str)
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Copies the displayed family name, which is the name last selected or matched on showing.
        Clipboard.SetText(Label1.Text)
    End Sub
End Class
