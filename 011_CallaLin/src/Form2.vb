' Shows a draggable, resizable panel whose Label1 paints a crosshair, an optional ellipse and
' optional text around the point Form1.curr. Its settings live in shared fields on Form1, not on
' this form, and handlers change them directly and then call Form1_refresher. Load snapshots those
' fields, then sizes, places and draws the panel; sizing must come first because placement centres
' on the current Width and Height. acceptProc keeps the edits and stores the label colour in
' Form1.wdcl, while backProc writes the snapshot back. Both paths close and dispose the form.
Option Explicit On

Partial Public Class Form2

    Private initialized As Boolean
    ''' <summary>
    ''' Copies of the Form1 fields taken in Form2_Load, used only by backProc to restore them.
    ''' </summary>
    Private sv_chou As Integer, sv_tann As Integer, sv_elsw As Boolean, sv_curr As Point
    Private sv_PCsw As Boolean, sv_PLsw As Boolean
    ''' <summary>
    ''' Extra border in pixels when OSverSW is "10" and Win10sw is set: added twice to the width and
    ''' once to the height, and used as the size of the side and bottom panels.
    ''' </summary>
    Private ww As Integer = 7
    ''' <summary>
    ''' Target location and size, applied only when F2move2orderedPoint or F2sizeResize is called.
    ''' </summary>
    Public loc As Point, siz As Size
    ''' <summary>
    ''' Dragging works only while both coordinates are non-negative; MouseUp sets them to -1.
    ''' </summary>
    Private mousePoint As Point

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The limits are set before Ini_SizeAndColor, so the size assigned there is clamped to
        ' these bounds.
        If Form1.OSverSW = "10" And Form1.Win10sw Then   ' 2020/05/11 
            MinimumSize = New Size(Form1.WdMinSz.Width + ww * 2, Form1.WdMinSz.Height + ww)
            MaximumSize = New Size(Form1.WdMaxSz.Width + ww * 2, Form1.WdMaxSz.Height + ww)
        Else
            MinimumSize = Form1.WdMinSz                      ' 2021/09/13
            MaximumSize = Form1.WdMaxSz                      ' 2021/09/13
        End If

        ' The snapshot is taken before any edit, so backProc can return to the state at opening.
        sv_chou = Form1.chou
        sv_tann = Form1.tann
        sv_elsw = Form1.elsw
        sv_curr = Form1.curr
        sv_PCsw = Form1.PCsw
        sv_PLsw = Form1.PLsw
        Call Ini_SizeAndColor()
        Call Ini_FormLocate()
        Call charProc()
        Call Label1_refresher()
    End Sub

    ''' <summary>
    ''' Sizes the form from Form1.chou and Form1.tann, adding the border when it applies. For
    ''' example, chou=200 and tann=100 give a form of 214 by 107.
    ''' </summary>
    Private Sub Ini_SizeAndColor()

        If Form1.OSverSW = "10" And Form1.Win10sw Then   ' 2020/02/27
            Size = New Size(Form1.chou + ww * 2, Form1.tann + ww)
        Else
            Size = New Size(Form1.chou, Form1.tann)
        End If

        Label1.BackColor = Form1.wdcl
        Call MyOuterFrame10()               ' 2020/02/28
    End Sub

    ''' <summary>
    ''' Centres the form on Form1.curr. With the border, it shifts right by ww and down by ww/2.
    ''' </summary>
    Private Sub Ini_FormLocate()

        If Form1.OSverSW = "10" And Form1.Win10sw Then   ' 2020/02/27
            ' The halves are Doubles and are rounded on conversion. For example, curr=(500,400)
            ' with a 214x107 form gives X=500-107+7=400 and Y=400-53.5+3.5=350.
            Location = New Point(Form1.curr.X - Me.Width / 2 + ww, Form1.curr.Y - Me.Height / 2 + ww / 2)
        Else
            Location = New Point(Form1.curr.X - Me.Width / 2, Form1.curr.Y - Me.Height / 2)
        End If

    End Sub

    ''' <summary>
    ''' Repeats the frame, sizing and placement once the form is on screen, then repaints.
    ''' </summary>
    Private Sub Form2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        initialized = True
        Call MyOuterFrame10()               ' 2020/02/28
        Call Ini_SizeAndColor()
        Call Ini_FormLocate()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Shared by the label and the three border panels, so any of them can drag the form. The form
    ''' moves by the cursor's offset from mousePoint.
    ''' </summary>
    Private Sub Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles _
        Label1.MouseMove, Panel_L.MouseMove, Panel_R.MouseMove, Panel_B.MouseMove
        If mousePoint.X >= 0 And mousePoint.Y >= 0 AndAlso (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            Me.Location = New Point(Me.Location.X + e.X - mousePoint.X, Me.Location.Y + e.Y - mousePoint.Y)
        End If
    End Sub

    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles _
        Label1.MouseUp, Panel_L.MouseUp, Panel_R.MouseUp, Panel_B.MouseUp
        Call Form1_refresher()
        mousePoint.X = -1
        mousePoint.Y = -1
    End Sub

    ''' <summary>
    ''' Every resize, including ones caused by setting Size in code, pushes the change to Form1.
    ''' </summary>
    Private Sub Form2_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Call Form1_refresher()

    End Sub

    Private Sub Form2_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Call Form1_refresher()
    End Sub

    ''' <summary>
    ''' Draws the overlay into a new bitmap the size of the form and sets it as Label1's background.
    ''' It does nothing once the form is disposed.
    ''' </summary>
    Private Sub Label1_refresher()
        If Me.IsDisposed Then Exit Sub

        ' Form1.curr is in screen coordinates. Mapping it to client space centres a chou by tann
        ' rectangle on that point.
        Dim temp_ As Point = Me.PointToClient(Form1.curr)
        Dim ell_ As Rectangle = New Rectangle(temp_.X - Form1.chou / 2 + 0, temp_.Y - Form1.tann / 2 + 0, Form1.chou, Form1.tann)
        Dim rec_ As Rectangle
        rec_ = ell_

        With Me
            Dim frm_width As Integer = .Width
            Dim frm_high As Integer = .Height
            Dim img_width As Integer = frm_width
            Dim img_high As Integer = frm_high

            ' Half the gap between form and label widths. Subtracting it moves form coordinates
            ' into the label's coordinates.
            Dim labelx_ As Integer = (frm_width - Label1.Width) / 2     ' 2020/02/19

            ' The vertical line runs from top centre to bottom centre, and the horizontal line
            ' from left middle to right middle.
            Dim uePt_ As New Point(img_width / 2 - labelx_, 0 - labelx_)
            Dim sitaPt_ As New Point(img_width / 2 - labelx_, img_high - labelx_)
            Dim hidariPt_ As New Point(0 - labelx_, img_high / 2 - labelx_)
            Dim migiPt_ As New Point(img_width - labelx_, img_high / 2 - labelx_)

            ' This tests OSverSW alone, without Win10sw, unlike the sizing code.
            If Form1.OSverSW = "10" Then    ' 2020/02/19
                rec_.X = rec_.X + ww
                hidariPt_.Y = hidariPt_.Y - ww / 2
                migiPt_.Y = migiPt_.Y - ww / 2
            End If
            Dim MB As New Bitmap(img_width, img_high)
            Dim GMB As Graphics = Graphics.FromImage(MB)

            ' The lines, and the ellipse inside them, are drawn only when PLsw is set. With PLsw
            ' off, elsw has no visible effect here.
            If Form1.PLsw = True Then    ' 2019/11/24
                GMB.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                GMB.DrawLine(SystemPens.ControlText, uePt_, sitaPt_) ' 十字中央の縦線
                GMB.DrawLine(SystemPens.ControlText, hidariPt_, migiPt_) ' 十字中央の横線
                If Form1.elsw Then    ' 2019/11/24
                    GMB.DrawEllipse(SystemPens.ControlText, rec_)
                End If
            End If
            ' charProc runs first so Label1.Tag holds text for the current position before it is
            ' drawn centred in the rectangle.
            If Form1.PCsw = True Then    ' 2019/11/24
                Call charProc()

                Dim sft As New StringFormat
                sft.Alignment = StringAlignment.Center  ' 中央揃え
                sft.LineAlignment = StringAlignment.Center
                GMB.DrawString(Label1.Tag.ToString, Label1.Font, SystemBrushes.ControlText, rec_, sft)     ' 2019/11/16
            End If

            GMB.Dispose()
            ' The previous bitmap is disposed only after the new one is assigned, so the label
            ' never points at a disposed image.
            Dim oldImg_ As Image = Me.Label1.BackgroundImage
            Me.Label1.BackgroundImage = MB
            If oldImg_ IsNot Nothing Then oldImg_.Dispose()
            Label1.Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Return or Space accepts, and F1 toggles elsw. F2 and F3 toggle the text and the lines, Home
    ''' opens the menu at the cursor, and Back, Delete or Escape restore the snapshot.
    ''' </summary>
    Private Sub Form2_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown,
      Label1.PreviewKeyDown, Panel_L.PreviewKeyDown, Panel_R.PreviewKeyDown, Panel_B.PreviewKeyDown

        Select Case e.KeyCode
            Case Keys.Return, Keys.Space
                Call acceptProc()
            Case Keys.F1
                If Form1.elsw = False Then Form1.elsw = True Else Form1.elsw = False
                Form1_refresher()

            Case Keys.F2
                Call mojiProc()

            Case Keys.F3
                Call senProc()
            Case Keys.Home
                ContextMenuStrip1.Show(Cursor.Position)
            Case Keys.Back, Keys.Delete, Keys.Escape           ' 2019/10/22
                Call backProc()
        End Select
    End Sub

    ''' <summary>
    ''' Syncs the check marks with Form1's flags each time the menu opens. The two shape items are
    ''' always opposite.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If Form1.elsw Then
            楕円形ToolStripMenuItem.Checked = True
            四角形ToolStripMenuItem.Checked = False
        Else
            楕円形ToolStripMenuItem.Checked = False
            四角形ToolStripMenuItem.Checked = True
        End If

        If Form1.PCsw Then
            文字ToolStripMenuItem.Checked = True
        Else
            文字ToolStripMenuItem.Checked = False
        End If

        If Form1.PLsw Then
            線ToolStripMenuItem.Checked = True
        Else
            線ToolStripMenuItem.Checked = False
        End If
    End Sub

    Private Sub 設定完了ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 設定完了ToolStripMenuItem.Click
        Call acceptProc()
    End Sub

    Private Sub 楕円形ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 楕円形ToolStripMenuItem.Click
        Form1.elsw = True
        Form1_refresher()
    End Sub

    Private Sub 四角形ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 四角形ToolStripMenuItem.Click
        Form1.elsw = False
        Form1_refresher()
    End Sub

    Private Sub 文字ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 文字ToolStripMenuItem.Click
        Call mojiProc()
    End Sub

    Private Sub 線ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 線ToolStripMenuItem.Click
        Call senProc()
    End Sub

    Private Sub 対象選択ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 対象選択ToolStripMenuItem.Click
        Form1.FormSW = True
        FormOptions.TaisyouSentaku()
    End Sub

    Private Sub スクリーン中央ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles スクリーン中央ToolStripMenuItem.Click
        ' Centres on Form1.PMSZ. For example, 1920x1080 with a 214x107 form gives X=853 and
        ' Y=486.5, rounded to 486. The bordered version uses (107-7)/2=50, giving Y=490.
        Dim ptx_ As New Point(Form1.PMSZ.Width / 2 - Me.Size.Width / 2, Form1.PMSZ.Height / 2 - Me.Size.Height / 2)
        If Form1.OSverSW = "10" And Form1.Win10sw Then ' 2020/02/23
            ptx_ = New Point(Form1.PMSZ.Width / 2 - Me.Size.Width / 2, Form1.PMSZ.Height / 2 - (Me.Size.Height - ww) / 2)
        End If
        Me.Location = ptx_
        Form1_refresher()
    End Sub

    Private Sub 作業領域中央ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 作業領域中央ToolStripMenuItem.Click
        Dim ptx_ As New Point(Form1.WASZ.Width / 2 - Me.Size.Width / 2, Form1.WASZ.Height / 2 - Me.Size.Height / 2)
        If Form1.OSverSW = "10" And Form1.Win10sw Then ' 2020/02/23
            ptx_ = New Point(Form1.WASZ.Width / 2 - Me.Size.Width / 2, Form1.WASZ.Height / 2 - (Me.Size.Height - ww) / 2)
        End If
        Me.Location = ptx_
        Form1_refresher()
    End Sub

    Private Sub メイン画面の中央ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles メイン画面の中央ToolStripMenuItem.Click
        ' Centres on Form1's own bounds. The border adjustment is skipped when Form1.otsw is True.
        Dim ptx_ As New Point(Form1.Location.X + Form1.Width / 2 - Me.Size.Width / 2, Form1.Location.Y + Form1.Height / 2 - Me.Size.Height / 2)
        If Form1.OSverSW = "10" And Form1.Win10sw Then
            If Form1.otsw = False Then
                ptx_ = New Point(Form1.Location.X + Form1.Width / 2 - Me.Size.Width / 2, Form1.Location.Y + Form1.Height / 2 - (Me.Size.Height - ww) / 2)
            End If
        End If

        Me.Location = ptx_
        Form1_refresher()
    End Sub

    Private Sub 元に戻すToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 元に戻すToolStripMenuItem.Click
        Call backProc()
    End Sub

    Private Sub ToolStripMenuItem_WindowColorS_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem_WBK.Click, ToolStripMenuItem_WRD.Click,
    ToolStripMenuItem_WGR.Click, ToolStripMenuItem_WBL.Click, ToolStripMenuItem_WNV.Click, ToolStripMenuItem_WYL.Click, ToolStripMenuItem_WGD.Click,
    ToolStripMenuItem_WGL.Click, ToolStripMenuItem_WWH.Click

        ' The menu is closed first, and the item is then matched by Name. Only the label's
        ' BackColor changes; Form1.wdcl is written in acceptProc.
        Me.ContextMenuStrip1.Close()                       ' 2019/10/22
        Dim tsitem As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Select Case tsitem.Name
            Case Me.ToolStripMenuItem_WBK.Name
                Me.Label1.BackColor = Color.Black
            Case Me.ToolStripMenuItem_WRD.Name
                Me.Label1.BackColor = Color.Red
            Case Me.ToolStripMenuItem_WGR.Name
                Me.Label1.BackColor = Color.Green
            Case Me.ToolStripMenuItem_WBL.Name
                Me.Label1.BackColor = Color.Blue
            Case Me.ToolStripMenuItem_WNV.Name
                Me.Label1.BackColor = Color.Navy
            Case Me.ToolStripMenuItem_WYL.Name
                Me.Label1.BackColor = Color.Yellow
            Case Me.ToolStripMenuItem_WGD.Name
                Me.Label1.BackColor = Color.DimGray
            Case Me.ToolStripMenuItem_WGL.Name
                Me.Label1.BackColor = Color.LightGray
            Case Me.ToolStripMenuItem_WWH.Name
                Me.Label1.BackColor = Color.White
        End Select
        Me.Refresh()
    End Sub

    Private Sub その他の色ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles その他の色ToolStripMenuItem.Click
        Dim co As Color = Me.Label1.BackColor
        ' The channels are written in B, G, R order, so the integer has red in the low byte. For
        ' example, R=0x12, G=0x34 and B=0x56 give "&H563412", which is 5649426, the order
        ' ColorDialog.CustomColors expects.
        Dim hex As String = String.Format("#{0:X2}{1:X2}{2:X2}", co.B, co.G, co.R)
        Dim bgr As Integer = CInt(hex.Replace("#", "&H")) ' BGRに変換

        Me.ColorDialog1.Color = co
        Me.ColorDialog1.CustomColors = New Integer() {bgr}
        Me.ColorDialog1.FullOpen = True
        Dim btn As DialogResult = ColorDialog1.ShowDialog()   ' 2019/10/20
        If btn = DialogResult.OK Then
            Label1.BackColor = ColorDialog1.Color             ' 2019/11/16
        End If
        Me.Refresh()
    End Sub

    Private Sub Label1_DoubleClick(sender As Object, e As EventArgs) Handles Label1.DoubleClick, Panel_L.DoubleClick, Panel_R.DoubleClick, Panel_B.DoubleClick
        Call acceptProc()
    End Sub

    ''' <summary>
    ''' Only the colour is copied to Form1 here; shape, line and text flags were already written to
    ''' Form1 when toggled.
    ''' </summary>
    Private Sub acceptProc()

        Form1.wdcl = Me.Label1.BackColor               ' 2020/05/27

        Me.Close()                   ' 2019/10/22
        Me.Dispose()                 ' 2019/10/22
    End Sub

    ''' <summary>
    ''' Toggles PCsw, rebuilds the text in Label1.Tag, then redraws.
    ''' </summary>
    Private Sub mojiProc()
        If Form1.PCsw = False Then Form1.PCsw = True Else Form1.PCsw = False

        charProc()
        Label1_refresher()
    End Sub

    Private Sub senProc()
        If Form1.PLsw = False Then Form1.PLsw = True Else Form1.PLsw = False

        Label1_refresher()
    End Sub

    ''' <summary>
    ''' When PCsw is set, it fills Label1.Tag with three resource strings and the form's rectangle
    ''' relative to Form1.Location, with the border removed. Otherwise it fills Tag with an empty
    ''' string.
    ''' </summary>
    Private Sub charProc()
        If Form1.PCsw = True Then
            ' For example, the form at (400,350) with Form1 at (100,50) gives X=300 and Y=300.
            Dim coRect As Rectangle = New Rectangle(Me.Location.X - Form1.Location.X, Me.Location.Y - Form1.Location.Y, Me.Width, Me.Height)

            If Form1.OSverSW = "10" And Form1.Win10sw Then ' 2020/02/19
                coRect.Width = coRect.Width - ww * 2       ' 2020/05/11
                coRect.Height = coRect.Height - ww
            End If
            Me.Label1.Tag = My.Resources.String3 & vbCrLf & vbCrLf & My.Resources.String4 & vbCrLf & vbCrLf & My.Resources.String5 & vbCrLf & coRect.ToString
        Else
            Me.Label1.Tag = ""
        End If
    End Sub

    ''' <summary>
    ''' Restores every snapshotted Form1 field, resizes and relocates the form, and redraws. It then
    ''' notifies Form1, shows a message if size or shape had changed, and closes the form.
    ''' </summary>
    Private Sub backProc()
        Dim removalX As Boolean = False   ' 2019/10/24

        ' Compares before restoring, because afterwards the values always match.
        If Form1.chou <> sv_chou Or Form1.tann <> sv_tann Or Form1.elsw <> sv_elsw Then
            removalX = True            ' 2019/10/24
        End If
        Form1.chou = sv_chou
        Form1.tann = sv_tann
        Form1.elsw = sv_elsw
        Form1.curr = sv_curr
        Form1.PCsw = sv_PCsw
        Form1.PLsw = sv_PLsw
        ' Setting Size and Location raises Resize, whose handler calls Form1_refresher. The fields
        ' are restored again afterwards, so Form1 holds the snapshot when the final
        ' Form1_refresher runs.
        Call Ini_SizeAndColor()
        Call Ini_FormLocate()
        Form1.curr = sv_curr
        Call Ini_FormLocate()
        Call Label1_refresher()
        Me.Refresh()
        Form1.chou = sv_chou          ' 2020/07/28
        Form1.tann = sv_tann          ' 2020/07/28
        Form1.elsw = sv_elsw          ' 2020/07/28
        Form1.curr = sv_curr          ' 2020/07/28
        Form1.PCsw = sv_PCsw          ' 2020/07/28
        Form1.PLsw = sv_PLsw          ' 2020/07/28
        Form1.curr = sv_curr
        Call Form1_refresher()

        ' The message appears only when chou, tann or elsw differed; a colour, position or toggle
        ' change alone closes silently.
        If removalX Then              ' 2019/10/24
            MessageBox.Show("窓枠の位置や大きさ および形状等は" & vbCrLf & "簡易パネルが開かれた時点の状況に戻されました。", "簡易パネル・元に戻る",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Me.Close()       ' 2019/10/22  原状回復
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Marks the panel as unavailable on Form1 on every close path, including acceptProc and
    ''' backProc.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.F2Avail = False
    End Sub

    Public Sub F2sizeResize()
        Dim siz_ As Size = Me.Size
        Me.Size = siz
    End Sub

    Public Sub F2move2orderedPoint()
        Dim loc_ As Point = Me.Location
        Me.Location = loc
    End Sub

    ''' <summary>
    ''' Shows the left, right and bottom panels at ww pixels only in the bordered mode; otherwise it
    ''' hides them. They share the label's drag, key and double-click handlers.
    ''' </summary>
    Private Sub MyOuterFrame10()    ' 2020/02/28
        If Form1.OSverSW = "10" And Form1.Win10sw Then
            Panel_B.Height = ww
            Panel_L.Width = ww
            Panel_R.Width = ww
            Panel_B.Visible = True
            Panel_L.Visible = True
            Panel_R.Visible = True
        Else
            Panel_B.Visible = False
            Panel_L.Visible = False
            Panel_R.Visible = False
        End If
    End Sub

End Class
