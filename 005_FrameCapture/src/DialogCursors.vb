''' <summary>
''' Shows each public static cursor of System.Windows.Forms.Cursors on one of 28 radio buttons and
''' returns the chosen index to Form1. Load tags every button with its array index and attaches
''' shared paint, mouse-up and mouse-enter handlers. Each paint uses that index to pick a cursor
''' through reflection. A mouse-up copies the checked index into the Tag of Form1's cursor
''' checkboxes and labels, closes the dialog and redraws Form1. A timer started on Shown closes the
''' dialog once the mouse leaves MyRect, which tracks the dialog's screen bounds.
''' </summary>
Public Class DialogCursors
    Private RBs() As RadioButton           ' ラジオ ボタン 配列。
    Private MyRect As System.Drawing.Rectangle = Me.Bounds
    Private Sub DialogCursors_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.DoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        RBs = New RadioButton() {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, _
                                 RadioButton8, RadioButton9, RadioButton10, RadioButton11, RadioButton12, RadioButton13, RadioButton14, _
                                 RadioButton15, RadioButton16, RadioButton17, RadioButton18, RadioButton19, RadioButton20, RadioButton21, _
                                 RadioButton22, RadioButton23, RadioButton24, RadioButton25, RadioButton26, RadioButton27, RadioButton28}

        For i As Integer = 0 To RBs.Length - 1
            ' The index is stored in Tag as a string so the shared handlers can map a sender back
            ' to its slot.
            RBs(i).Tag = i.ToString
            AddHandler RBs(i).Paint, AddressOf RBs_Paint
            AddHandler RBs(i).MouseUp, AddressOf RBs_MouseUp
            AddHandler RBs(i).MouseEnter, AddressOf RBs_MouseEnter
        Next
        ' When the caller sets Me.Tag, it must parse to an index from 0 to 27; that button starts
        ' checked.
        If Me.Tag <> "" Then RBs(CInt(Me.Tag.ToString)).Checked = True
    End Sub
    Private Sub DialogCursors_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        MyLocationRect()
        Me.Refresh()
        Timer1.Start()
    End Sub
    Private Sub RBs_Paint(sender As Object, e As PaintEventArgs)
        Dim cursorsType As Type = GetType(System.Windows.Forms.Cursors)
        ' The button-to-cursor mapping follows the order that GetProperties returns, and the
        ' lookup runs on every paint.
        Dim props() As System.Reflection.PropertyInfo = cursorsType.GetProperties(System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public)
        Dim rb As System.Windows.Forms.RadioButton = CType(sender, RadioButton)
        Dim _Index As Integer = CInt(rb.Tag.ToString)
        rb.Text = props(_Index).Name
        Dim _BasePos As New Point(10, 5)
        Dim _BMP As New Bitmap(rb.Width, rb.Height)
        Dim cur As Cursor = CType(props(_Index).GetValue(Nothing, Nothing), Cursor)
        ' This centres the cursor horizontally. For example, a 100-pixel button with a 32-pixel
        ' cursor gives X = 50 - 16 = 34, while Y stays 5.
        _BasePos.X = CInt((rb.Width / 2) - (cur.Size.Width / 2))
        e.Graphics.DrawRectangle(Pens.LightGray, New Rectangle(_BasePos, cur.Size))
        cur.Draw(e.Graphics, New Rectangle(_BasePos, cur.Size))
        If _BMP IsNot Nothing Then e.Graphics.DrawImage(_BMP, _BasePos)
        _BMP.Dispose()
        ' While CheckBox1 is checked, hovering a button shows that button's own cursor;
        ' CheckBox1_CheckedChanged repaints the dialog so the change applies at once.
        If Me.CheckBox1.Checked Then
            rb.Cursor = cur
        Else
            rb.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub RBs_MouseUp(sender As Object, e As EventArgs)
        Dim idx As Integer = 0
        ' The first checked button wins; if no button is checked, idx stays 0.
        For i As Integer = 0 To RBs.Length - 1
            If RBs(i).Checked = True Then
                idx = i
                Exit For
            End If
        Next
        Form1.CheckBoxCursor1.Tag = idx.ToString
        Form1.CheckBoxCursor2.Tag = idx.ToString
        Form1.CheckBoxCursor3.Tag = idx.ToString
        Form1.CheckBoxCursor4.Tag = idx.ToString
        Form1.LabelCursor1.Tag = idx.ToString
        Form1.LabelCursor2.Tag = idx.ToString
        Form1.LabelCursor3.Tag = idx.ToString
        Form1.LabelCursor4.Tag = idx.ToString

        ' Only the labels are refreshed, so they repaint using the new index.
        Form1.LabelCursor1.Refresh()
        Form1.LabelCursor2.Refresh()
        Form1.LabelCursor3.Refresh()
        Form1.LabelCursor4.Refresh()

        Me.Close()
        Me.Dispose()
        Form1.d2_ESCAPE = True
        Form1.Refresh()
        Form1.d2_ESCAPE = True ' 最後以降の 描画処理で Escape 始動した場合用。(800_Refresh)
        Form1.Scope_reSHOW()

    End Sub
    Private Sub RBs_MouseEnter(sender As Object, e As EventArgs)
        Dim rb As System.Windows.Forms.RadioButton = CType(sender, RadioButton)
        rb.Show()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The bounds are recomputed before each test, so a moved or resized dialog is measured
        ' correctly.
        MyLocationRect()

        ' マウス位置, 
        Dim PP As Point = System.Windows.Forms.Control.MousePosition
        ' 位置が マウスポインタ範囲に 含まれない場合は 処理終了。
        If MyRect.Contains(PP) = False Then
            Timer1.Stop()
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Sub DialogCursors_Move(sender As Object, e As EventArgs) Handles Me.Move
        MyLocationRect()
        Me.Refresh()  ' ポインタの、移動時の再描画。

    End Sub
    Private Sub MyLocationRect()
        ' サイズに応じて動的に再計算。
        MyRect.X = Me.Location.X
        MyRect.Y = Me.Location.Y
        MyRect.Width = Me.Size.Width
        MyRect.Height = Me.Size.Height
    End Sub
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Me.Refresh()
    End Sub

End Class
