Partial Public Class FormTarget

    Public Sub New()
        InitializeComponent()
        ' These are wired here rather than with Handles, so adding Handles to those methods would
        ' run them twice.
        AddHandler PictureBox1.MouseDown, AddressOf PictureBox1_MouseDown
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SetStyle applies to the form itself, not to PictureBox1, so the form repaints whole and
        ' double-buffered when resized.
        Me.SetStyle( _
                ControlStyles.ResizeRedraw Or _
                ControlStyles.DoubleBuffer Or _
                ControlStyles.AllPaintingInWmPaint Or _
                ControlStyles.UserPaint _
            , True)

        Me.Opacity = Form1.optTargetOpacity
        '初期位置
        Dim MyPoint As Point = Me.PointToClient(Form1.PictureBox1.PointToScreen(Point.Empty))
        ' Form1.PictureBox1's corner goes to screen coordinates and back into this form's client
        ' space, then moves 2 pixels up and left; with Size grown by 2, the right edge still
        ' matches, e.g. corner x 100 and width 320 give location 98 and right edge 98+322 = 420.
        MyPoint = New Point(MyPoint.X - 2, MyPoint.Y - 2)
        PictureBox1.Location = MyPoint
        PictureBox1.Size = New Size(Form1.PictureBox1.Width + 2, Form1.PictureBox1.Height + 2)

    End Sub

    Private Sub Form2_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    '移動
    Dim mousePoint As Point
    ''' <summary>
    ''' mousePoint is in PictureBox1 coordinates and this window does not move, so each move shifts
    ''' Form1 by the cursor's offset from the grab point: grabbed at (10,10) with the cursor at
    ''' (15,12), Form1 moves by (5,2).
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        ' The flag is set on every move, with or without a button held.
        Form1.d2_ESCAPE = True       '２番めのフォームの状態

        '左ボタンが押されている時はフォームを移動させる
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = System.Windows.Forms.MouseButtons.Left Then
            ' The drag moves Form1, not this window, by the cursor's distance from mousePoint.
            Form1.Location = New Point( _
                Form1.Location.X + e.X - mousePoint.X, _
                Form1.Location.Y + e.Y - mousePoint.Y)
            '再描画
            Form1.Refresh()
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp

        Form1.d2_ESCAPE = True       '２番めのフォームの状態

        Form1.Activate()        '親がアクティブにならないため

    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick

        Form1.d2_ESCAPE = True       '２番めのフォームの状態

        ' The OK result is set before Close, and Dispose follows, so this window cannot be shown
        ' again.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK  '形式上
        Me.Close()
        Me.Dispose()

        ' From here on only Form1 is used, because this window is already disposed.
        Form1.ButtonTargetScope1.Text = "照準を" & vbCrLf & "表示"
        ' All four buttons get the same label, since nothing here records which one relates to
        ' this window.
        Form1.ButtonTargetScope2.Text = "照準を" & vbCrLf & "表示"
        Form1.ButtonTargetScope3.Text = "照準を" & vbCrLf & "表示"
        Form1.ButtonTargetScope4.Text = "照準を" & vbCrLf & "表示"

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Form1.d2_ESCAPE = True       '２番めのフォームの状態
        'つかんだ位置を記憶
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = System.Windows.Forms.MouseButtons.Left Then
            ' Only a left press updates the grab point; MouseMove also checks the left button, so
            ' a stale point is never used.
            mousePoint = New Point(e.X, e.Y)
        End If
    End Sub

    '照準（中心を通る十字と対角線）
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Integer halves give the centre, e.g. a client width of 322 puts the vertical line at x
        ' 161.
        Dim w As Integer = PictureBox1.ClientSize.Width
        Dim h As Integer = PictureBox1.ClientSize.Height
        Using p As New Pen(Color.Red, 1)
            e.Graphics.DrawLine(p, w \ 2, 0, w \ 2, h)
            e.Graphics.DrawLine(p, 0, h \ 2, w, h \ 2)
            ' The dash style changes only after the cross is drawn, so the cross stays solid and
            ' only the diagonals are dotted.
            p.DashStyle = Drawing2D.DashStyle.Dot
            e.Graphics.DrawLine(p, 0, 0, w, h)
            e.Graphics.DrawLine(p, w, 0, 0, h)
        End Using
    End Sub

End Class
