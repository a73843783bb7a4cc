' Keeps the form's image table, runs its custom title-bar labels and builds the capture-area
' tooltip. ImageTbl and ImgSzTbl are parallel arrays: the image and its size at the same index.
' ITL is the last valid index, so each array normally has ITL + 1 elements. ClearAll_proc leaves
' one empty slot with ITsw False, and the next DuplexSimul_proc call fills that slot instead of
' inserting after it. Several focus and mouse handlers reset mousePoint to (-1, -1). The
' full-screen checkboxes are kept in step, so code that reads only CheckBoxFullScreen1 sees the
' shared choice.
Option Explicit On
Imports System.Drawing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'API宣言----------------------------------------------------------------------


    '---------------------------------------------------------------------------------------
    '   CBchgbyPG  true:プログラムによる変更中(呼び出し時にはfalseにしておく)
    Private Sub CheckBoxFullScreen4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFullScreen4.CheckedChanged
        If Not Initialized Then Exit Sub
        If CBchgbyPG Then Exit Sub


        Dim c_CheckBox As CheckBox = sender

        If Initialized Then
            ' Raised before the sibling boxes are set so that their handlers return at the guard
            ' above.
            CBchgbyPG = True
            CheckBoxFullScreen1.Checked = c_CheckBox.Checked
            CheckBoxFullScreen2.Checked = c_CheckBox.Checked
            CheckBoxFullScreen3.Checked = c_CheckBox.Checked
        End If
        ' Cleared afterwards, or the user's next click on any of the four boxes would be ignored.
        CBchgbyPG = False

        ' Runs once, after all four boxes agree, so the size display and shutter buttons see a
        ' single consistent state.
        SizeDisp()
        ButtonShutterSelector()

    End Sub
    '----------------------------------------------------------------------------------------
    'pテーブルのp位置を削除(処理後イメージテーブルの要素数は 0 も含む0～最後の要素数−1)
    '   エントリーpテーブルの最後の要素数(ITL - 1)                  0～ITL-1
    '   エントリーpテーブルの最後の要素数に１を加算する             ITL
    '   新しいpテーブルの数を表し、要素数0も含む                   0～ITL
    Public Sub DeleteOne_proc(ByVal p As Integer)
        ' Moves entries p+1..ITL down by one. Example with ITL = 3 and p = 1: slot 1 takes slot 2
        ' and slot 2 takes slot 3, then ITL becomes 2 and the ReDim drops the now-duplicate slot
        ' 3. When p = ITL no shift is needed.
        If p < ITL Then '消去の場合、最後の項目であれば、テーブル移動の必要がない
            For i As Integer = p To ITL - 1
                ImageTbl(i) = ImageTbl(i + 1)
                ImgSzTbl(i) = ImgSzTbl(i + 1)
            Next i
        End If
        ITL = ITL - 1
        ' ReDim Preserve with upper bound ITL keeps ITL + 1 elements. Starting from ITL = 0, ITL
        ' becomes -1 and both arrays end up with zero length.
        ReDim Preserve ImageTbl(ITL)
        ReDim Preserve ImgSzTbl(ITL)

    End Sub

    Public Sub ClearAll_proc()
        ' Leaves one placeholder slot holding Nothing. ITsw False marks that slot as empty for
        ' DuplexSimul_proc.
        ITL = 0
        ReDim ImageTbl(0)
        ReDim ImgSzTbl(0)
        ITsw = False
    End Sub
    '---------------------------------------------------------------------------------------
    'pテーブルのp位置の項目を複製する(処理後イメージテーブルの要素数は 0 も含む 0～ITL+1)
    Public Sub DuplexOne_proc(ByVal p As Integer)
        ' When p = ITMAX the table is full. Every entry moves left, dropping slot 0, and then slot
        ' ITMAX-1 is copied into ITMAX, so the last item appears twice. ITL does not change on
        ' this path.
        If p = ITMAX Then
            For i As Integer = 1 To ITMAX
                ImageTbl(i - 1) = ImageTbl(i)
                ImgSzTbl(i - 1) = ImgSzTbl(i)
            Next i
            ImageTbl(ITMAX) = ImageTbl(ITMAX - 1)
            ImgSzTbl(ITMAX) = ImgSzTbl(ITMAX - 1)
        Else '最後の項目以外であれば、テーブルを要素数1だけ拡張し、
            'p+1要素以降を後ろへずらす
            Dim ITS As Integer = ImageTbl.Length ' 拡張前のイメージテ－ブル要素数
            ' Adds one slot at index ITS, which equals the old ITL + 1 while the table keeps its
            ' invariant.
            ReDim Preserve ImageTbl(ITS) ' イメージテーブル要素数を1拡張して再作成
            ReDim Preserve ImgSzTbl(ITS)
            ' Runs from the end downward so that each copy reads a slot not yet overwritten.
            ' Example with ITL = 2 and p = 0: slot 3 takes slot 2, slot 2 takes slot 1, and slot 1
            ' takes slot 0.
            For i As Integer = ITS To p + 1 Step -1 '拡張要素数を空けて、p+1要素以降をコピー
                ImageTbl(i) = ImageTbl(i - 1)
                ImgSzTbl(i) = ImgSzTbl(i - 1)
            Next i
            ' Only the Image reference is copied, so both slots share one Image object, and
            ' disposing either one affects both.
            ImageTbl(p + 1) = ImageTbl(p)
            ImgSzTbl(p + 1) = ImgSzTbl(p)
            ITL = ITL + 1 '要素数を１増やす(inc.要素0)
        End If

    End Sub
    '-------------------------------------------------------------------------
    ' p位置の次に項目(img,siz)を追加する(処理後イメージテーブルの要素数は 0 も含む 0～ITL+1)
    Public Sub DuplexSimul_proc(ByVal p As Integer, img As Image, siz As Size)
        ' Same roll-off as in DuplexOne_proc, except that the last slot receives the new img. ITL
        ' stays at its value.
        If p = ITMAX Then '最後の項目であれば、先頭項目を捨てて末尾に追加
            For i As Integer = 1 To ITMAX
                ImageTbl(i - 1) = ImageTbl(i)
                ImgSzTbl(i - 1) = ImgSzTbl(i)
            Next i
            ImageTbl(ITMAX) = img
            ImgSzTbl(ITMAX) = siz
        Else '最後の項目以外であれば、テーブルを要素数1だけ拡張し、p+1要素以降を後ろへずらす
            ' Handles the first image after ClearAll_proc. Example: ITL = 0, p = 0 and ITsw False
            ' put img into slot 0 with ITL still 0. The next call with p = 0 grows the arrays to
            ' index 1, puts img in slot 1 and sets ITL to 1.
            If ITL = 0 And p = 0 And (ITsw = False) Then
                ReDim ImageTbl(0)
                ReDim ImgSzTbl(0)
                ImageTbl(0) = img
                ImgSzTbl(0) = siz
                ITsw = True
                Exit Sub
            End If
            Dim ITS As Integer = ImageTbl.Length
            ReDim Preserve ImageTbl(ITS)
            ReDim Preserve ImgSzTbl(ITS)
            For i As Integer = ITS To p + 1 Step -1
                ImageTbl(i) = ImageTbl(i - 1)
                ImgSzTbl(i) = ImgSzTbl(i - 1)
            Next i
            ImageTbl(p + 1) = img
            ImgSzTbl(p + 1) = siz
            ITL = ITL + 1
        End If
    End Sub
    '---------------------------------------------------------------------------------------
    ' NumericUpDown1～4 Get Focus
    'この時点で、マウスカーソルのルーチン検出は必ずFalse
    Private Sub NumericUpDownS_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownKeta1.Enter, NumericUpDownKeta2.Enter, NumericUpDownKeta3.Enter, NumericUpDownKeta4.Enter, NumericUpDownSec1.Enter, NumericUpDownSec2.Enter, NumericUpDownSec3.Enter, NumericUpDownSec4.Enter

        Dim CurrentControl As NumericUpDown = sender

        ' Controls(1) is taken to be the text editor inside the NumericUpDown, and CType throws if
        ' it is another control. Selecting all lets typed digits replace the value.
        CType(CurrentControl.Controls(1), TextBox).SelectAll()

        mousePoint.X = -1 'この時点で、マウスカーソルのルーチン検出は必ずFalse
        mousePoint.Y = -1

    End Sub
    ' NumericUpDown1～4
    '---------------------------------------------------------------------------------------
    Private Sub NumericUpDownS_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDownKeta1.MouseUp, NumericUpDownKeta2.MouseUp, NumericUpDownKeta3.MouseUp, NumericUpDownKeta4.MouseUp, NumericUpDownSec1.MouseUp, NumericUpDownSec2.MouseUp, NumericUpDownSec3.MouseUp, NumericUpDownSec4.MouseUp

        Dim CurrentControl As NumericUpDown = sender

        ' Selects the text again on mouse up, because a click that gives focus can also place the
        ' caret and drop the selection made in Enter.
        CType(CurrentControl.Controls(1), TextBox).SelectAll()

        mousePoint.X = -1
        mousePoint.Y = -1

    End Sub
    '----------------------------------------------------------------------------
    'フォームがアクティブになった時に発生します。
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' ACTV is set before the redraw so the title-bar labels are drawn in the new active state.
        ACTV = True

        draw_ControlBoxLabels()

    End Sub


    '----------------------------------------------------------------------------
    '------------------------------------------------------------------------
    Private Sub Form1_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ACTV = False

        draw_ControlBoxLabels()

        ' d2_ESCAPE is a one-shot flag. It lets a single deactivation pass without disposing the
        ' scope, and it is cleared so the next one does.
        If d2_ESCAPE Then
            d2_ESCAPE = False
            Exit Sub
        End If

        If d2EXIST Then
            Scope_Dispo()
        End If


    End Sub


    '--------------------------------------
    'ファイル名fileの内容を読み込んで、Imageオブジェクトとして返します。
    'ファイルを完全に読み込み、そしてそれを閉じること。
    'ファイルのロックが必要な場合、CreateImage()のコードを置き換える。
    '--------------------------------------
    Public Shared Function CreateImage(ByVal filename As String) As Image
        Dim img As Image
        ' The file is copied into memory so the FileStream can close at End Using.
        ' Image.FromStream needs its stream for the image's lifetime, so the MemoryStream is left
        ' open. A missing file throws from FileMode.Open.
        Using fs As New System.IO.FileStream(filename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim ms As New System.IO.MemoryStream()
            fs.CopyTo(ms)
            ' CopyTo leaves the memory stream at its end, so it is rewound before decoding.
            ms.Position = 0
            img = Image.FromStream(ms)
        End Using
        Return img
    End Function


    '---------------------------------------------------------------------------------------
    Private Sub Label_ControlClose_Click(sender As Object, e As EventArgs)
        Close()
        Dispose()
        Application.Exit()
    End Sub
    '---------------------------------------------------------------------------------------
    Private Sub Label_ControlMinimize_Click(sender As Object, e As EventArgs)

        ' Minimizing also calls Scope_Dispo and minimizes DialogPicture. Reading
        ' My.Forms.DialogPicture creates that default form instance if it does not exist yet.
        WindowState = FormWindowState.Minimized
        Scope_Dispo()

        'プレビューウィンドーもアイコン化
        My.Forms.DialogPicture.WindowState = FormWindowState.Minimized
    End Sub
    '---------------------------------------------------------------------------------------
    Private Sub Label_ControlMaximize_Click(sender As Object, e As EventArgs)
        size_MaxOrNormal()
    End Sub
    Private Sub Label_ControlTitlebar_DoubleClick(sender As Object, e As EventArgs) Handles Label_ControlTitlebar.DoubleClick, Label_ControlIcon.DoubleClick
        size_MaxOrNormal()
    End Sub
    '-------------------------------------------------------
    Private Sub Label_ControlClose_MouseEnter(sender As Object, e As EventArgs)
        ' Hover colours for the custom title-bar buttons. Close turns from red to purple, and the
        ' others go from Control to GradientActiveCaption and back on MouseLeave.
        Label_ControlClose.BackColor = Color.FromKnownColor(KnownColor.MediumPurple)
    End Sub
    Private Sub Label_ControlMaximize_MouseEnter(sender As Object, e As EventArgs)
        Label_ControlMaximize.BackColor = Color.FromKnownColor(KnownColor.GradientActiveCaption)
    End Sub
    Private Sub Label_ControlMinimize_MouseEnter(sender As Object, e As EventArgs)
        Label_ControlMinimize.BackColor = Color.FromKnownColor(KnownColor.GradientActiveCaption)
    End Sub
    '-------------------------------------------------------
    Private Sub Label_ControlClose_MouseLeave(sender As Object, e As EventArgs)
        Label_ControlClose.BackColor = Color.FromKnownColor(KnownColor.Red)
    End Sub
    Private Sub Label_ControlMaximize_MouseLeave(sender As Object, e As EventArgs)
        Label_ControlMaximize.BackColor = Color.FromKnownColor(KnownColor.Control)
    End Sub
    Private Sub Label_ControlMinimize_MouseLeave(sender As Object, e As EventArgs)
        Label_ControlMinimize.BackColor = Color.FromKnownColor(KnownColor.Control)
    End Sub
    '--------------------------------------------------------------------------------

    Private Sub size_MaxOrNormal()

        ' Any state other than Normal, including Minimized, switches to Normal. The tooltip names
        ' the action the next click will take.
        If WindowState = FormWindowState.Normal Then
            WindowState = FormWindowState.Maximized
            ToolTip1.SetToolTip(Label_ControlMaximize, "通常の大きさ")
        Else
            WindowState = FormWindowState.Normal
            ToolTip1.SetToolTip(Label_ControlMaximize, "最大化")
        End If

        Refresh()
    End Sub

    '--------------------------------------------------------------

    Private Sub TextBoxS_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFileName1.Enter, TextBoxNumbering1.Enter, TextBoxFileName2.Enter, TextBoxNumbering2.Enter, TextBoxFileName3.Enter, TextBoxNumbering3.Enter, TextBoxFileName4.Enter, TextBoxNumbering4.Enter
        mousePoint.X = -1 'この時点で、マウスカーソルのルーチン検出は必ずFalse
        mousePoint.Y = -1
    End Sub

    ''' <summary>
    ''' Enter, MouseUp and KeyUp on every file-name and numbering box all reset mousePoint to (-1,
    ''' -1).
    ''' </summary>
    Private Sub TextBoxS_MouseUp(sender As Object, e As MouseEventArgs) Handles TextBoxFileName1.MouseUp, TextBoxNumbering1.MouseUp, TextBoxFileName2.MouseUp, TextBoxNumbering2.MouseUp, TextBoxFileName3.MouseUp, TextBoxNumbering3.MouseUp, TextBoxFileName4.MouseUp, TextBoxNumbering4.MouseUp
        mousePoint.X = -1
        mousePoint.Y = -1
    End Sub

    Private Sub TextBoxS_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxFileName1.KeyUp, TextBoxNumbering1.KeyUp, TextBoxFileName2.KeyUp, TextBoxNumbering2.KeyUp, TextBoxFileName3.KeyUp, TextBoxNumbering3.KeyUp, TextBoxFileName4.KeyUp, TextBoxNumbering4.KeyUp
        mousePoint.X = -1 'この時点で、マウスカーソルのルーチン検出は必ずFalse
        mousePoint.Y = -1
    End Sub
    '---------------------------------------------------------------------------------
    Private Sub LabelSizeS_MouseEnter(sender As Object, e As EventArgs) Handles LabelSize1.MouseEnter, LabelSize2.MouseEnter, LabelSize3.MouseEnter, LabelSize4.MouseEnter

        Dim CurrentLabel As Label = sender

        ' The text is rebuilt on each hover, so it shows the current frame position and size.
        Dim tips As String = Me.LabelSizeArea

        ToolTip1.SetToolTip(CurrentLabel, tips)

    End Sub

    Private Function LabelSizeArea() As String

        Dim wrk1 As Point = New Point(0, 0)
        Dim wrk2 As Point = New Point(0, 0)
        Dim d1_PPP1 As Point = New Point(0, 0)
        Dim d1_PPP2 As Point = New Point(0, 0)

        ' Only CheckBoxFullScreen1 is read, which works because the handler above keeps all four
        ' boxes in step. Rectangle.Right and Bottom equal Left + Width and Top + Height. Example:
        ' a 1920×1080 primary screen at the origin gives (0,0), (1920,0), (0,1080) and
        ' (1920,1080).
        If CheckBoxFullScreen1.Checked Then
            wrk1 = New Point(Screen.PrimaryScreen.Bounds.Left, Screen.PrimaryScreen.Bounds.Top)
            wrk2 = New Point(Screen.PrimaryScreen.Bounds.Right, Screen.PrimaryScreen.Bounds.Top)
            d1_PPP1 = New Point(Screen.PrimaryScreen.Bounds.Left, Screen.PrimaryScreen.Bounds.Bottom)
            d1_PPP2 = New Point(Screen.PrimaryScreen.Bounds.Right, Screen.PrimaryScreen.Bounds.Bottom)
        Else
            ' PictureBox1's Left, Top, Right and Bottom are in its parent's client coordinates, so
            ' they are converted through the parent.
            wrk1 = New Point(PictureBox1.Left, PictureBox1.Top)
            wrk2 = New Point(PictureBox1.Right, PictureBox1.Top)
            d1_PPP1 = New Point(PictureBox1.Left, PictureBox1.Bottom)
            d1_PPP2 = New Point(PictureBox1.Right, PictureBox1.Bottom)
            ' Corners are turned into screen coordinates with PictureBox1.Parent.PointToScreen.
            wrk1 = PictureBox1.Parent.PointToScreen(wrk1)
            wrk2 = PictureBox1.Parent.PointToScreen(wrk2)
            d1_PPP1 = PictureBox1.Parent.PointToScreen(d1_PPP1)
            d1_PPP2 = PictureBox1.Parent.PointToScreen(d1_PPP2)
        End If

        ' The size always comes from LabelSize1, whichever label is hovered. Example: "横640x縦480"
        ' becomes "640 × 480".
        Dim wrk As String = LabelSize1.Text
        wrk = wrk.Replace("x", " × ")
        wrk = wrk.Replace("横", "")
        wrk = wrk.Replace("縦", "")

        Return "撮影サイズ (フレームの内側)：" + vbCrLf + "　横" + "(Width)×縦" + "(Height) ＝ " + wrk + vbCrLf + "撮影エリア (四隅のスクリーン座標)：" + vbCrLf + "　左上" + " (" + wrk1.X.ToString + ", " + wrk1.Y.ToString + ")　" + "右上" + " (" + wrk2.X.ToString + ", " + wrk2.Y.ToString + ")" + vbCrLf + "　左下" + " (" + d1_PPP1.X.ToString + ", " + d1_PPP1.Y.ToString + ")　" + "右下" + " (" + d1_PPP2.X.ToString + ", " + d1_PPP2.Y.ToString + ")"

    End Function

End Class
