' Draws a frame that follows the cursor over the form on every timer tick, and handles the form's
' custom title-bar buttons and sizing. Timer1_Tick samples the cursor into curr and calls Frame.
' Frame centres a chou-by-tann rectangle on the cursor and updates the title label and its
' tooltip. It then either paints the shapes into a bitmap shown as PictureBox1's background (when
' dmsw is True) or adds them to a GraphicsPath that becomes the form's Region. The sizing helpers
' save the normal bounds in settei(5) to settei(8) before maximizing and read them back when
' restoring.
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole overlay from the cursor position held in curr, so curr must be set before
    ''' the call; the double-click handler relies on the last value the timer stored.
    ''' </summary>
    Public Sub Frame()

        ' Returns without drawing until setup has finished, after cancellation, and while the form
        ' is minimized or hidden, so no Region or bitmap is built for a form that cannot be seen.
        If Initialized = False Then Exit Sub
        If Cancelled = True Then Exit Sub
        If Me.WindowState = FormWindowState.Minimized Or Me.Visible = False Then Exit Sub

        ' wk1 starts as the cursor in form-client coordinates and ends up as the centre of every
        ' shape built below.
        Dim wk1 As Point = Me.PointToClient(curr)
        ' bw is half the difference between the form's outer width and the picture box width; for
        ' example 816 and 800 give 8.
        Dim bw As Integer = CInt((Me.Width - PictureBox1.Width) / 2)

        ' Without dmsw, a sizable form measures the cursor from PictureBox1 instead and adds bw on
        ' both axes plus the title bar height, giving form coordinates for the Region path. With
        ' dmsw the title bar height is subtracted instead, because those shapes are painted into
        ' the picture box bitmap.
        If dmsw = False Then
            If Me.FormBorderStyle = FormBorderStyle.Sizable Then
                wk1 = PictureBox1.PointToClient(curr)
                wk1.X = wk1.X + bw
                wk1.Y = wk1.Y + bw
                If Panel_TitleBar.Visible = True Then
                    wk1.Y = wk1.Y + Panel_TitleBar.Height
                End If
            End If
        ElseIf Panel_TitleBar.Visible = True Then
            wk1.Y = wk1.Y - Panel_TitleBar.Height
        End If

        ' Windows 10 offsets by ww: shift right unless tmsw is set, and with otsw on the Region
        ' path move back by ww+1 on both axes.
        If OSverSW = "10" And Win10sw = True Then
            If tmsw = False Then
                wk1.X = wk1.X + ww
            End If
            If otsw = True And dmsw = False Then
                wk1.X = wk1.X - ww - 1
                wk1.Y = wk1.Y - ww - 1
            End If
        End If

        ' And binds tighter than Or here, so the size is copied into chou_v/tann_v when either the
        ' width or the height differs from both its initial and its minimum value; chou equal to
        ' WdIniSz.Width with tann differing from both heights still stores both.
        If chou <> WdIniSz.Width And chou <> WdMinSz.Width Or tann <> WdIniSz.Height And tann <> WdMinSz.Height Then
            chou_v = chou
            tann_v = tann
        End If

        ' Centres the chou-by-tann rectangle on wk1; with wk1 (500,300), chou 200 and tann 100
        ' this gives (400,250,200,100). CInt rounds halves to even, so an odd chou of 201 gives
        ' 399.5, which becomes 400.
        Dim wdRect As New Rectangle(CInt(wk1.X - chou / 2 + 0), CInt(wk1.Y - tann / 2 + 0), chou, tann)
        ' colRect and rowRect are strips through the rectangle that start at the form's top or
        ' left edge and run naga pixels long; colRect keeps wdRect's x and width, rowRect its y
        ' and height.
        Dim colRect As New Rectangle(wdRect.X, 0, chou, naga)
        Dim rowRect As New Rectangle(0, wdRect.Y, naga, tann)
        ' Each bar is 4 pixels thick and centred on the rectangle's middle line; with the example
        ' above barL is (0,298,400,4) reaching the left edge, barT is (498,0,4,250) reaching the
        ' top, and barR and barB run naga pixels outward.
        Dim barL As New Rectangle(0, CInt(wdRect.Top + wdRect.Height / 2 - 2), wdRect.Left, 4)
        Dim barR As New Rectangle(wdRect.Right, CInt(wdRect.Top + wdRect.Height / 2 - 2), naga, 4)
        Dim barT As New Rectangle(CInt(wdRect.Left + wdRect.Width / 2 - 2), 0, 4, wdRect.Top)
        Dim barB As New Rectangle(CInt(wdRect.Left + wdRect.Width / 2 - 2), wdRect.Bottom, 4, naga)
        ' End points of the full-length crosshair lines drawn when PLsw is set.
        Dim lineL As New Point(0, CInt(wdRect.Top + wdRect.Height / 2))
        Dim lineR As New Point(Me.Right, CInt(wdRect.Top + wdRect.Height / 2))
        Dim lineT As New Point(CInt(wdRect.Left + wdRect.Width / 2), 0)
        Dim lineB As New Point(CInt(wdRect.Left + wdRect.Width / 2), Me.Bottom)
        Dim ttl As String = "CallaLin"
        ' allRect, dispRect and basePt only feed the info text; adjusting them moves nothing that
        ' is drawn.
        Dim allRect As New Rectangle(Me.Location, Me.Size)
        Dim dispRect As Rectangle = wdRect
        Dim basePt As Point = curr

        ' With dmsw the reported rectangle is moved back to form coordinates by adding the border
        ' and title bar that were taken off wk1.
        If dmsw = True Then
            dispRect.X = dispRect.X + bw
            dispRect.Y = dispRect.Y + bw
            If Panel_TitleBar.Visible = True Then
                dispRect.Y = dispRect.Y + Panel_TitleBar.Height
            End If
        End If

        ' On Windows 10 with otsw the reported rectangles are corrected by ww. When maximized, the
        ' drawn shapes themselves also shift by ww+1, so the strips' x/y and all four bars are
        ' rebuilt from the moved wdRect, while the line end points keep their earlier values.
        If OSverSW = "10" And Win10sw = True Then
            If Me.WindowState = FormWindowState.Normal And otsw = True Then
                allRect.X = allRect.X + ww
                allRect.Width = allRect.Width - ww * 2
                allRect.Height = allRect.Height - ww
                dispRect.X = dispRect.X - ww
                If dmsw = False Then
                    dispRect.X = dispRect.X + ww + 1
                    dispRect.Y = dispRect.Y + ww + 1
                End If
            ElseIf Me.WindowState = FormWindowState.Maximized And otsw = True AndAlso dmsw = False Then
                wdRect.X = wdRect.X + ww + 1
                wdRect.Y = wdRect.Y + ww + 1
                colRect.X = wdRect.X
                rowRect.Y = wdRect.Y
                barL = New Rectangle(0, CInt(wdRect.Top + wdRect.Height / 2 - 2), wdRect.Left, 4)
                barR = New Rectangle(wdRect.Right, CInt(wdRect.Top + wdRect.Height / 2 - 2), naga, 4)
                barT = New Rectangle(CInt(wdRect.Left + wdRect.Width / 2 - 2), 0, 4, wdRect.Top)
                barB = New Rectangle(CInt(wdRect.Left + wdRect.Width / 2 - 2), wdRect.Bottom, 4, naga)
                dispRect.X = dispRect.X + ww + 1
                dispRect.Y = dispRect.Y + ww + 1
            End If
            If tmsw = False Then
                basePt.X = basePt.X + ww
            End If
        End If

        ' Fields are joined with full-width spaces so one Replace can later put each on its own
        ' tooltip line; the "0%" format shows an Opacity of 0.8 as 80%.
        Dim info As String = "　濃度:" & Me.Opacity.ToString("0%") & "　全体:" & allRect.ToString & "　窓枠:" & dispRect.ToString & "　基準:" & basePt.ToString
        If debugSW = True Then
            info = info & "　curr:" & curr.ToString & "　shin:" & wk1.ToString
        End If

        ' With ptsw the info is appended to the title itself, so the label shows it on one line
        ' while the tooltip shows one field per line; otherwise the tooltip is cleared.
        If ptsw = True Then
            ttl &= info
            ToolTip1.SetToolTip(Label_ControlTitlebar, ttl.Replace("　", vbCrLf))
        Else
            ToolTip1.SetToolTip(Label_ControlTitlebar, "")
        End If
        Label_ControlTitlebar.Text = ttl
        Label_ControlTitlebar.Refresh()

        ' Reapplies only the current size; the position arguments are ignored because of
        ' BoundsSpecified.Size.
        Me.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height, BoundsSpecified.Size)

        ' The path always begins with the whole form rectangle; the shapes are added after it as
        ' extra figures, and on the dmsw branch the path holds only that rectangle.
        Dim gp As New GraphicsPath
        gp.AddRectangle(New Rectangle(0, 0, Me.Width, Me.Height))

        If dmsw = True Then

            ' A fresh bitmap the size of PictureBox1 is drawn on each call, using wdRect and the
            ' related shapes in the coordinates worked out above.
            Dim br As Brush = New SolidBrush(wdcl)
            Dim bmpW As Integer = PictureBox1.Width
            Dim bmpH As Integer = PictureBox1.Height
            Dim bmp As New Bitmap(bmpW, bmpH)
            Dim gr As Graphics = Graphics.FromImage(bmp)
            gr.SmoothingMode = SmoothingMode.AntiAlias

            If wdsw = True Then
                ' wdct picks the shape set: 1 the rectangle alone, 2 adds top and bottom bars, 3
                ' left and right bars, 4 all four, 5 the row strip, 6 the column strip, 7 and 10
                ' the rectangle with both strips, 8 the row strip with top and bottom bars, 9 the
                ' column strip with side bars. Other values draw nothing, and elsw makes the
                ' rectangle an ellipse only in cases 1 to 4.
                Select Case wdct
                    Case 1
                        If elsw = False Then
                            gr.FillRectangle(br, wdRect)
                        Else
                            gr.FillEllipse(br, wdRect)
                        End If
                    Case 2
                        If elsw = False Then
                            gr.FillRectangle(br, wdRect)
                        Else
                            gr.FillEllipse(br, wdRect)
                        End If
                        gr.FillRectangle(br, barT)
                        gr.FillRectangle(br, barB)
                    Case 3
                        If elsw = False Then
                            gr.FillRectangle(br, wdRect)
                        Else
                            gr.FillEllipse(br, wdRect)
                        End If
                        gr.FillRectangle(br, barL)
                        gr.FillRectangle(br, barR)
                    Case 4
                        If elsw = False Then
                            gr.FillRectangle(br, wdRect)
                        Else
                            gr.FillEllipse(br, wdRect)
                        End If
                        gr.FillRectangle(br, barT)
                        gr.FillRectangle(br, barB)
                        gr.FillRectangle(br, barL)
                        gr.FillRectangle(br, barR)
                    Case 5
                        gr.FillRectangle(br, rowRect)
                    Case 6
                        gr.FillRectangle(br, colRect)
                    Case 7
                        gr.FillRectangle(br, wdRect)
                        gr.FillRectangle(br, rowRect)
                        gr.FillRectangle(br, colRect)
                    Case 8
                        gr.FillRectangle(br, rowRect)
                        gr.FillRectangle(br, barT)
                        gr.FillRectangle(br, barB)
                    Case 9
                        gr.FillRectangle(br, colRect)
                        gr.FillRectangle(br, barL)
                        gr.FillRectangle(br, barR)
                    Case 10
                        gr.FillRectangle(br, wdRect)
                        gr.FillRectangle(br, rowRect)
                        gr.FillRectangle(br, colRect)
                End Select
            End If

            ' txtBr is a shared system brush, so it is left out of the Dispose calls below.
            Dim txtBr As Brush = SystemBrushes.ControlText
            Dim pn As New Pen(txtBr)
            Dim fnt As New Font("MS UI Gothic", 10)

            ' sfCenter serves table cells and the guide text, sfBottom the key cells, and sfLeft
            ' and sfRight the table header.
            Dim sfCenter As New StringFormat
            sfCenter.Alignment = StringAlignment.Center
            sfCenter.LineAlignment = StringAlignment.Center
            Dim sfBottom As New StringFormat
            sfBottom.Alignment = StringAlignment.Center
            sfBottom.LineAlignment = StringAlignment.Far
            Dim sfLeft As New StringFormat
            sfLeft.Alignment = StringAlignment.Near
            sfLeft.LineAlignment = StringAlignment.Center
            Dim sfRight As New StringFormat
            sfRight.Alignment = StringAlignment.Far
            sfRight.LineAlignment = StringAlignment.Far

            ' GUIDEnum 0 draws the short guide text and optional guide lines; 1 to 3 draw one page
            ' of the key table.
            If GUIDEnum = 0 Then

                Dim guide As String = "操作ガイド ＝ [F7]" & vbCrLf & vbCrLf & "簡易パネル＝ [shift]+[ESC] / [shift]+[home]"
                If debugSW = True Then
                    Dim dbgRect As New Rectangle(Me.Location, Me.Size)
                    guide = guide & vbCrLf & "◆◆ DEBUG ◆◆" & vbCrLf & dbgRect.ToString & vbCrLf & wdRect.ToString & vbCrLf & curr.ToString & vbCrLf & info.Replace("　", vbCrLf)
                End If

                If PCsw = True Then
                    gr.DrawString(guide, fnt, txtBr, wdRect, sfCenter)
                End If

                If PLsw = True Then
                    gr.DrawLine(pn, lineL, lineR)
                    gr.DrawLine(pn, lineT, lineB)
                    gr.DrawRectangle(pn, wdRect)
                    If elsw = True Then
                        gr.DrawEllipse(pn, wdRect)
                    End If
                End If

            Else

                ' Splits resource String6 into lines at carriage returns and each line into
                ' columns at full-width spaces, growing the jagged array with ReDim Preserve one
                ' row at a time. The resource needs at least stIdx+rowCnt lines for the page shown
                ' (19 for page 3), or the indexing below throws.
                Dim guideTbl As String()() = New String(-1)() {}
                Dim lines As String() = My.Resources.String6.Split(ControlChars.Cr)
                For li As Integer = 0 To lines.Length - 1
                    ReDim Preserve guideTbl(li)
                    Dim cols As String() = lines(li).Split("　"c)
                    ReDim Preserve guideTbl(li)(cols.Length - 1)
                    For ci As Integer = 0 To cols.Length - 1
                        guideTbl(li)(ci) = cols(ci)
                    Next
                Next

                Dim rowH As Integer = 20
                Dim tblW As Integer = 460
                Dim keyW As Integer = 100
                Dim subW1 As Integer = 180
                Dim subW2 As Integer = 180
                Dim colW1 As Integer = 120
                Dim colW2 As Integer = 120
                Dim colW3 As Integer = 120
                Dim tblH As Integer = 0
                Dim stIdx As Integer = 0
                Dim rowCnt As Integer = 0

                ' Page 1 shows rows 0-4, page 2 rows 5-12 and page 3 rows 13-18; any other value
                ' leaves rowCnt at 0, so only the header and the note are drawn.
                Select Case GUIDEnum
                    Case 1
                        stIdx = 0
                        rowCnt = 5
                    Case 2
                        stIdx = 5
                        rowCnt = 8
                    Case 3
                        stIdx = 13
                        rowCnt = 6
                End Select

                ' The table is centred on the cursor: its left edge is wk1.X minus half of tblW
                ' (230), the first row starts rowH*rowCnt/2 above wk1.Y, and the header sits one
                ' row higher. On page 2 with wk1.Y of 300, the first row starts at 220 and the
                ' header at 200.
                Dim hdRectL As New Rectangle(CInt(wk1.X - tblW / 2 + 0), CInt(wk1.Y - rowH * rowCnt / 2 - rowH), keyW, rowH)
                Dim hdRectR As New Rectangle(CInt(wk1.X - tblW / 2 + keyW), CInt(wk1.Y - rowH * rowCnt / 2 - rowH), subW1 + subW2, rowH)
                gr.DrawString("キー操作", fnt, txtBr, hdRectL, sfLeft)
                gr.DrawString(GUIDEnum.ToString & " / 3 pages", fnt, txtBr, hdRectR, sfRight)

                tblH = rowH * rowCnt
                Dim rowNo As Integer = 0
                For ri As Integer = stIdx To stIdx + rowCnt - 1

                    ' Each key cell is keyW wide, and row n starts rowH*n below the table top.
                    Dim cell0 As New Rectangle(CInt(wk1.X - tblW / 2 + 0), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), keyW, rowH)
                    gr.DrawRectangle(pn, cell0)
                    gr.DrawString(guideTbl(ri)(0), fnt, txtBr, cell0, sfBottom)

                    ' The column count picks the layout, and every layout spans keyW+360 = tblW.
                    ' Two columns give one 360 cell; three give 180+180 on page 2 and 120+240
                    ' elsewhere; four give three 120 cells. Any other count draws only the key
                    ' cell.
                    Select Case guideTbl(ri).Length
                        Case 2
                            Dim cell1 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), subW1 + subW2, rowH)
                            gr.DrawRectangle(pn, cell1)
                            gr.DrawString(guideTbl(ri)(1), fnt, txtBr, cell1, sfCenter)
                        Case 3
                            If GUIDEnum = 2 Then
                                Dim cell1 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), subW1, rowH)
                                gr.DrawRectangle(pn, cell1)
                                gr.DrawString(guideTbl(ri)(1), fnt, txtBr, cell1, sfCenter)
                                Dim cell2 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW + subW1), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), subW2, rowH)
                                gr.DrawRectangle(pn, cell2)
                                gr.DrawString(guideTbl(ri)(2), fnt, txtBr, cell2, sfCenter)
                            Else
                                Dim cell1 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), colW1, rowH)
                                gr.DrawRectangle(pn, cell1)
                                gr.DrawString(guideTbl(ri)(1), fnt, txtBr, cell1, sfCenter)
                                Dim cell2 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW + colW1), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), colW1 + colW2, rowH)
                                gr.DrawRectangle(pn, cell2)
                                gr.DrawString(guideTbl(ri)(2), fnt, txtBr, cell2, sfCenter)
                            End If
                        Case 4
                            Dim cell1 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), colW1, rowH)
                            gr.DrawRectangle(pn, cell1)
                            gr.DrawString(guideTbl(ri)(1), fnt, txtBr, cell1, sfCenter)
                            Dim cell2 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW + colW1), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), colW2, rowH)
                            gr.DrawRectangle(pn, cell2)
                            gr.DrawString(guideTbl(ri)(2), fnt, txtBr, cell2, sfCenter)
                            Dim cell3 As New Rectangle(CInt(wk1.X - tblW / 2 + keyW + colW1 + colW2), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowNo), colW3, rowH)
                            gr.DrawRectangle(pn, cell3)
                            gr.DrawString(guideTbl(ri)(3), fnt, txtBr, cell3, sfCenter)
                    End Select

                    rowNo = rowNo + 1
                Next

                ' The note goes in a two-row box directly under the last row; page 2 gets only its
                ' first sentence.
                Dim note As String = "第１項はキー単独、第２項は修飾キー(shift/crtl/alt)つき。" & vbCrLf & "３項ある場合は第２項がshift、第３項がctrl/alt。"
                If GUIDEnum = 2 Then
                    note = "第１項はキー単独、第２項は修飾キー(shift/crtl/alt)つき。"
                End If
                Dim noteRect As New Rectangle(CInt(wk1.X - tblW / 2 + 0), CInt(wk1.Y - rowH * rowCnt / 2 + rowH * rowCnt), tblW, rowH * 2)
                gr.DrawString(note, fnt, txtBr, noteRect, sfCenter)

            End If

            ' The temporary drawing objects are released here, while the bitmap is kept because it
            ' becomes the background.
            gr.Dispose()
            br.Dispose() : pn.Dispose() : fnt.Dispose()
            ' The old background is disposed only after the new one is assigned, so the picture
            ' box never points at a disposed image and each tick's bitmap is freed on the next.
            Dim oldBmp As Image = PictureBox1.BackgroundImage
            PictureBox1.BackgroundImage = bmp
            If oldBmp IsNot Nothing Then oldBmp.Dispose()
            PictureBox1.Refresh()

        ElseIf wdsw = True Then

            ' Uses the same wdct mapping as the bitmap branch, but adds the shapes as figures to
            ' the path that becomes the Region.
            Select Case wdct
                Case 1
                    If elsw = False Then
                        gp.AddRectangle(wdRect)
                    Else
                        gp.AddEllipse(wdRect)
                    End If
                Case 2
                    If elsw = False Then
                        gp.AddRectangle(wdRect)
                    Else
                        gp.AddEllipse(wdRect)
                    End If
                    gp.AddRectangle(barT)
                    gp.AddRectangle(barB)
                Case 3
                    If elsw = False Then
                        gp.AddRectangle(wdRect)
                    Else
                        gp.AddEllipse(wdRect)
                    End If
                    gp.AddRectangle(barL)
                    gp.AddRectangle(barR)
                Case 4
                    If elsw = False Then
                        gp.AddRectangle(wdRect)
                    Else
                        gp.AddEllipse(wdRect)
                    End If
                    gp.AddRectangle(barT)
                    gp.AddRectangle(barB)
                    gp.AddRectangle(barL)
                    gp.AddRectangle(barR)
                Case 5
                    gp.AddRectangle(rowRect)
                Case 6
                    gp.AddRectangle(colRect)
                Case 7
                    gp.AddRectangle(wdRect)
                    gp.AddRectangle(rowRect)
                    gp.AddRectangle(colRect)
                Case 8
                    gp.AddRectangle(rowRect)
                    gp.AddRectangle(barT)
                    gp.AddRectangle(barB)
                Case 9
                    gp.AddRectangle(colRect)
                    gp.AddRectangle(barL)
                    gp.AddRectangle(barR)
                Case 10
                    gp.AddRectangle(wdRect)
                    gp.AddRectangle(rowRect)
                    gp.AddRectangle(colRect)
            End Select

        End If

        ' On every call, the result of AlternateRegion for the path replaces the form's Region.
        Me.Region = AlternateRegion(gp)

    End Sub

    ''' <summary>
    ''' Sets ACTV before redrawing the control box labels, so the redraw sees the new activation
    ''' state.
    ''' </summary>
    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ACTV = True
        draw_ControlBoxLabels()

    End Sub

    Private Sub Form1_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate

        ACTV = False
        draw_ControlBoxLabels()

        ' d2_ESCAPE is cleared on the first deactivation after it has been set.
        If d2_ESCAPE = True Then d2_ESCAPE = False : Exit Sub

    End Sub

    Private Sub Label_ControlClose_Click(sender As Object, e As EventArgs)

        END_PROC()

    End Sub

    ''' <summary>
    ''' Asks for confirmation, with Yes as the default, and warns that the screen will brighten
    ''' suddenly once the app closes. No leaves everything running; Yes closes and disposes the form
    ''' and then ends the application.
    ''' </summary>
    Public Sub END_PROC()

        Dim DR As DialogResult = MessageBox.Show(
            "CallaLin を終了しようとしています。" + vbCrLf +
            vbCrLf +
            "　当アプリの終了に際しましては、一時的に" + vbCrLf +
            "　光量の急激な増加が予想されます。" + vbCrLf +
            "　目の健康維持・安全への配慮をお薦めします。" + vbCrLf +
            vbCrLf +
            "本当に終了してよろしいですか？",
            "CallaLin 終了時のご確認",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Information,
            MessageBoxDefaultButton.Button1)

        If DR = Windows.Forms.DialogResult.No Then Exit Sub

        Me.Close()
        Me.Dispose()
        Application.Exit()

    End Sub

    Private Sub Label_ControlMinimize_Click(sender As Object, e As EventArgs)

        f1_Minimize_proc()

    End Sub

    Private Sub Label_ControlMaximize_Click(sender As Object, e As EventArgs)

        size_MaxOrNormal()

    End Sub

    ''' <summary>
    ''' Double-clicking the title label or the icon toggles the size the same way as the maximize
    ''' button.
    ''' </summary>
    Private Sub Label_ControlTitlebar_DoubleClick(sender As Object, e As EventArgs) Handles Label_ControlTitlebar.DoubleClick, Label_ControlIcon.DoubleClick

        size_MaxOrNormal()

    End Sub

    ''' <summary>
    ''' Hover colours: close turns MediumPurple, and maximize and minimize take
    ''' GradientActiveCaption; the matching MouseLeave handlers restore Red and Control.
    ''' </summary>
    Private Sub Label_ControlClose_MouseEnter(sender As Object, e As EventArgs)

        Label_ControlClose.BackColor = Color.FromKnownColor(KnownColor.MediumPurple)

    End Sub

    Private Sub Label_ControlMaximize_MouseEnter(sender As Object, e As EventArgs)

        Label_ControlMaximize.BackColor = Color.FromKnownColor(KnownColor.GradientActiveCaption)

    End Sub

    Private Sub Label_ControlMinimize_MouseEnter(sender As Object, e As EventArgs)

        Label_ControlMinimize.BackColor = Color.FromKnownColor(KnownColor.GradientActiveCaption)

    End Sub

    Private Sub Label_ControlClose_MouseLeave(sender As Object, e As EventArgs)

        Label_ControlClose.BackColor = Color.FromKnownColor(KnownColor.Red)

    End Sub

    Private Sub Label_ControlMaximize_MouseLeave(sender As Object, e As EventArgs)

        Label_ControlMaximize.BackColor = Color.FromKnownColor(KnownColor.Control)

    End Sub

    Private Sub Label_ControlMinimize_MouseLeave(sender As Object, e As EventArgs)

        Label_ControlMinimize.BackColor = Color.FromKnownColor(KnownColor.Control)

    End Sub

    ''' <summary>
    ''' Only a Normal form is maximized; a maximized or a minimized form both go through
    ''' size_Normalize.
    ''' </summary>
    Private Sub size_MaxOrNormal()

        If Me.WindowState = FormWindowState.Normal Then

            size_Maximize()

        Else

            size_Normalize()

        End If

    End Sub

    ''' <summary>
    ''' Saves the bounds as strings in settei(5) to settei(8) only when coming from Normal, so the
    ''' last normal bounds survive being called again while maximized or minimized. The border is
    ''' removed before the state changes.
    ''' </summary>
    Private Sub size_Maximize()

        If Me.WindowState = FormWindowState.Normal Then

            settei(5) = Me.Location.X.ToString
            settei(6) = Me.Location.Y.ToString
            settei(7) = Me.Width.ToString
            settei(8) = Me.Height.ToString

        End If

        Me.FormBorderStyle = FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized

        ToolTip1.SetToolTip(Me.Label_ControlMaximize, "通常の大きさ")
        OuterFrame10()

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Maximizes from the minimized state without touching settei, so the bounds saved earlier stay
    ''' available to size_Normalize.
    ''' </summary>
    Private Sub size_MaximizeFromMin()

        Me.WindowState = FormWindowState.Maximized
        Me.FormBorderStyle = FormBorderStyle.None

        ToolTip1.SetToolTip(Me.Label_ControlMaximize, "通常の大きさ")
        OuterFrame10()

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Restores the border (Sizable only with otsw) and the bounds saved by size_Maximize.
    ''' settei(5) to settei(8) must hold integer strings, since CInt throws on anything else. The
    ''' bounds are applied before WindowState returns to Normal.
    ''' </summary>
    Private Sub size_Normalize()

        If otsw = True Then

            Me.FormBorderStyle = FormBorderStyle.Sizable

        Else

            Me.FormBorderStyle = FormBorderStyle.None

        End If

        ToolTip1.SetToolTip(Me.Label_ControlMaximize, "最大化")

        Dim p As Point
        p.X = CInt(settei(5))
        p.Y = CInt(settei(6))
        Me.Location = p
        Me.Width = CInt(settei(7))
        Me.Height = CInt(settei(8))

        Me.WindowState = FormWindowState.Normal
        OuterFrame10()

        Me.Refresh()

    End Sub


    ''' <summary>
    ''' Samples the screen cursor and redraws on each tick; while CTXMS is set, both curr and the
    ''' frame stay as they were.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If CTXMS = True Then Exit Sub

        curr = Cursor.Position

        Frame()

    End Sub

    ''' <summary>
    ''' A double-click on the picture box or any border panel runs WindowDemo and redraws at once
    ''' with the last curr, instead of waiting for the next tick.
    ''' </summary>
    Private Sub PictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDoubleClick, Panel_B.MouseDoubleClick, Panel_L.MouseDoubleClick, Panel_R.MouseDoubleClick, Panel_TR.MouseDoubleClick, Panel_TL.MouseDoubleClick

        WindowDemo()
        Frame()

    End Sub

End Class
