' Runs the full-screen area selection. When the form is shown, it sizes itself, starts one of two
' timers, builds the help message and works out the first highlighted rectangle. On each tick the
' old rectangle is erased, the rectangle for the current index i is worked out again and drawn,
' and i moves on. The message label's paint handler puts the label in a corner and draws it
' through clip regions. Text that overlaps the rectangle, or its four frame bars, appears in
' reversed colors. The fields a, b, c, d (rectangle), w (line width), i, Clicks and yetSW link
' these methods, and the timers must not run before ShownProc has set them.
Imports System.Threading
Imports UFOcursor.CalmeDor.Utilities

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a selection run. With the mode switch on, the form covers the area stored in the
    ''' P1/P2 labels and the cursor moves to its center. Otherwise it covers the whole display. It
    ''' then loads the click settings and builds the message, and computes a, b, c, d for the
    ''' current i so the first tick has a rectangle to erase.
    ''' </summary>
    Public Sub Form1_ShownProc()
        ' Settings are kept as label text, and comparisons like this rely on implicit conversion.
        ' The text must parse as a Boolean, or as a number where it is used in arithmetic.
        If LabelModeSW.Text = True Then
            Location = New Point(LabelMyScreenSizeP1x.Text, LabelMyScreenSizeP1y.Text)
            ' Size is the second corner minus the first. For example, P1x=100 and P2x=900 give
            ' Width 800.
            Width = LabelMyScreenSizeP2x.Text - LabelMyScreenSizeP1x.Text
            Height = LabelMyScreenSizeP2y.Text - LabelMyScreenSizeP1y.Text
            a = Location.X
            b = Location.Y
            c = Width
            d = Height
            ' c / 2 is floating division, rounded when the Point is built. With a=100 and c=800
            ' the cursor lands at x=500.
            Dim needed As Point = New Point(a + c / 2, b + d / 2)
            Cursor.Position = needed
        Else
            Location = New Point(0, 0)
            Width = dispX
            Height = dispY
        End If
        Dim clk1, clk2, clk3, clk4, clk5, clk6 As Integer
        SplashScreen1.Visible = False
        ' SYOKI_GAMEN opens the settings form first. If Quit_UnSAVE is then set, the form closes
        ' and the application exits.
        If SYOKI_GAMEN = True Then
            FormSettings.Show()
            If Quit_UnSAVE = True Then
                Close()
                Application.Exit()
            End If
        End If
        ' Only one timer is started. Either the WinForms Tick timer or the DX timer with its
        ' Elapsed event drives TickProcess.
        If Label_PrecisionTimerSW.Text = False Then
            Timer1_miliSec.Start()
        Else
            Timer1_miliSecDX.Enabled = True
        End If
        Clicks = 0
        ' Each of the first six characters of LabelClicksCrsrSWs must be a digit, so the text
        ' needs at least six characters or Substring throws. Each digit is a 1-based index into
        ' ClickTexts, so it must be 1 or more.
        clk1 = LabelClicksCrsrSWs.Text.Substring(0, 1)
        clk2 = LabelClicksCrsrSWs.Text.Substring(1, 1)
        clk3 = LabelClicksCrsrSWs.Text.Substring(2, 1)
        clk4 = LabelClicksCrsrSWs.Text.Substring(3, 1)
        clk5 = LabelClicksCrsrSWs.Text.Substring(4, 1)
        clk6 = LabelClicksCrsrSWs.Text.Substring(5, 1)
        HelpTextsProc(clk1, clk2, clk3, clk4, clk5, clk6)

        ' The initial-area part maps items to Click1, Click3, Click5, Click2, Click6 and Click4 in
        ' that order. The UFO part uses the clk digits in the order 1, 3, 2, 5, 4, 6, the same
        ' mapping HelpTextsProc uses.
        Dim text1 As String = _
            vbCrLf & "【共通】" & vbCrLf & _
            "　終了：E/Q/[9]/end" & vbCrLf & _
            "　設定：S/A/[8]/esc" & vbCrLf & _
            "　再開：R/Z/[7]/home" & vbCrLf & _
                "　表示/非表示：[+]/[-]" & vbCrLf & vbCrLf & _
            "【初期エリア選択】" & vbCrLf & _
            "　　　[1] 選択：" & ClickTexts(Click1 - 1) & vbCrLf & _
            "　　　[2] 進行：" & ClickTexts(Click3 - 1) & vbCrLf & _
            "　　　[3] 変速：" & ClickTexts(Click5 - 1) & vbCrLf & _
            "　　　[4] 切替：" & ClickTexts(Click2 - 1) & vbCrLf & _
            "　　　[5] 巡回：" & ClickTexts(Click6 - 1) & vbCrLf & _
            "　　　[6] 設定：" & ClickTexts(Click4 - 1) & vbCrLf & vbCrLf & _
            "【ＵＦＯ操作系】" & vbCrLf & _
            "　　　[1] 選択：" & ClickTexts(clk1 - 1) & vbCrLf & _
            "　　　[2] 進行：" & ClickTexts(clk3 - 1) & " *" & vbCrLf & _
            "　　　[3] 変速：" & ClickTexts(clk2 - 1) & vbCrLf & _
            "　　　[4] 切替：" & ClickTexts(clk5 - 1) & vbCrLf & _
            "　　　[5] 巡回：" & ClickTexts(clk4 - 1) & vbCrLf & _
            "　　　[6] 跳躍：" & ClickTexts(clk6 - 1) & " *" & vbCrLf & "　"


        If LabelAreaMessageDisp.Text = True Then
            ' The opacity percentage is scaled to an alpha value and rounded on assignment. For
            ' example, 100 gives 255. Values above 100 go past 255, which Color.FromArgb rejects.
            Dim mardn As Integer = CInt(LabelOpacity5.Text) * 2.55
            ' The label holds a packed ARGB integer. Only its R, G and B are used, and the alpha
            ' comes from the opacity above.
            Dim mcolor As Color = Color.FromArgb(LabelAreaLineColor.Text)
            Label_Message.Visible = True
            Label_Message.BackColor = BackColor
            Label_Message.ForeColor = Color.FromArgb(mardn, mcolor.R, mcolor.G, mcolor.B)
            Label_Message.Text = text1
        Else
            Label_Message.Visible = False
            Text = ""
            Label_Message.Text = ""
        End If

        ' With buttons shown, Button1 gets the focus. With them hidden, both are disabled and the
        ' form itself is selected, focused and activated so that it keeps keyboard input.
        If LabelAreaButtonsDisp.Text = True Then
            TableLayoutPanel1.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Button1.Enabled = True
            Button2.Enabled = True
            Button1.Select()
        Else
            TableLayoutPanel1.Visible = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button1.Visible = False
            Button2.Visible = False
            [Select]()
            Focus()
            Activate()
        End If

        ' Line width and the two click-count limits are read again on each show, and RectFillSW is
        ' reset here. This matters because the paint handler can force RectFillSW to True for thin
        ' rectangles.
        w = LabelLineWidth.Text
        ClickDepth = LabelClickDepth.Text
        ClickDepth2 = LabelClickDepth2.Text
        RectFillSW = LabelRectFill.Text

        ' sw24 picks the layout. A value of 2 splits the form into two halves across its longer
        ' side. Values 4 and 9 use the TBL grid. Any other value leaves a, b, c, d unchanged.
        Select Case sw24
            Case 2
                ' Only indices 0 and 1 exist in the two-half layout, so i wraps to 0.
                If i > 1 Then
                    i = 0
                End If
                Dim y As Integer = Clicks Mod 2
                If Height < Width Then
                    Select Case i
                        Case 0
                            a = 0
                            b = 0
                            ' The two halves overlap by w across the middle. With Width 1000 and w
                            ' 10, half 0 covers 0–505 and half 1 covers 495–1000.
                            c = Width / 2 + w / 2
                            d = Height
                        Case 1
                            a = Width / 2 - w / 2
                            b = 0
                            c = Width / 2 + w / 2
                            d = Height
                    End Select
                Else
                    Select Case i
                        Case 0
                            a = 0
                            b = 0
                            c = Width
                            d = Height / 2 + w / 2
                        Case 1
                            a = 0
                            b = Height / 2 - w / 2
                            c = Width
                            d = Height / 2 + w / 2
                    End Select
                End If
            Case 4, 9
                ' i runs from 0 to Waku, so there are Waku+1 cells before it wraps back to 0.
                If i > Waku Then
                    i = 0
                End If
                Dim y, x As Integer
                y = 0
                x = 0
                ' Looks for the grid cell numbered i+1. Exit For leaves only the inner loop, so a
                ' number that appears in several rows resolves to the last row. If no cell
                ' matches, YY and TT keep their previous values.
                For y = 0 To Tate - 1
                    For x = 0 To Yoko - 1
                        If TBL(x, y) = i + 1 Then
                            YY = x + 1
                            TT = y + 1
                            Exit For
                        End If
                    Next x
                Next y
                ' Cells share the space left after one line width, and adjacent cells overlap by
                ' w. With Width 1010, w 10, Yoko 4 and YY 2, the pitch is 250, so a=250 and c=260.
                a = (Width - w) / Yoko * (YY - 1)
                b = (Height - w) / Tate * (TT - 1)
                c = (Width - w) / Yoko + w
                d = (Height - w) / Tate + w
        End Select
        ' Without the settings form available, the area stays on top and takes activation.
        If formSettingsAvail = False Then
            TopMost = True
            Activate()
        End If
    End Sub

    Public Sub HelpTextsProc(c1 As Integer, c2 As Integer, c3 As Integer, c4 As Integer, c5 As Integer, c6 As Integer)
        UFO_HelpTexts(0) = "◎ 1.選択=" & ClickTexts(c1 - 1)
        UFO_HelpTexts(1) = "　 2.進行=" & ClickTexts(c3 - 1)
        UFO_HelpTexts(2) = "▽ 3.変速=" & ClickTexts(c2 - 1)
        UFO_HelpTexts(3) = "♯ 4.切替=" & ClickTexts(c5 - 1)
        UFO_HelpTexts(4) = "★ 5.巡回=" & ClickTexts(c4 - 1)
        UFO_HelpTexts(5) = "　 6.跳躍=" & ClickTexts(c6 - 1)
    End Sub

    ''' <summary>
    ''' Sizes the label to its text and puts it in the chosen corner. It then draws the text itself:
    ''' plainly before the first tick, or after the first tick with the parts under the highlighted
    ''' rectangle or its frame bars drawn in reversed colors.
    ''' </summary>
    Private Sub Label_Message_Paint(ByVal sender As Object,
                                    ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim myLabel As Label = DirectCast(sender, Label)
        Dim myText As String = myLabel.Text
        Dim myFont As Font = myLabel.Font
        Dim myStringFormat As New StringFormat()

        myStringFormat.Alignment = StringAlignment.Near

        Dim Ardn As Integer = CInt(LabelOpacity5.Text) * 2.55
        Dim ArColor As Color = Color.FromArgb(LabelAreaLineColor.Text)

        ' Index 0 is the normal look, with the form background and colored text. Indices 1 to 4
        ' are reversed, with colored fill and background-colored text. Each index matches the clip
        ' rectangle with the same index below.
        Dim myPaintBrushs As Brush() = New Brush(4) {New SolidBrush(BackColor),
                                                     New SolidBrush(Color.FromArgb(Ardn, ArColor.R, ArColor.G, ArColor.B)),
                                                     New SolidBrush(Color.FromArgb(Ardn, ArColor.R, ArColor.G, ArColor.B)),
                                                     New SolidBrush(Color.FromArgb(Ardn, ArColor.R, ArColor.G, ArColor.B)),
                                                     New SolidBrush(Color.FromArgb(Ardn, ArColor.R, ArColor.G, ArColor.B))}

        Dim myTextBrushs As Brush() = New Brush(4) {New SolidBrush(Color.FromArgb(Ardn,
                                                                                  ArColor.R,
                                                                                  ArColor.G,
                                                                                  ArColor.B)),
                                                    New SolidBrush(BackColor),
                                                    New SolidBrush(BackColor),
                                                    New SolidBrush(BackColor),
                                                    New SolidBrush(BackColor)}

        ' labelRect uses the client size before the resize just below. A new size only affects
        ' drawing on the next paint.
        Dim labelRect As New RectangleF(0, 0, myLabel.ClientSize.Width,
                                        myLabel.ClientSize.Height)
        ' Text wraps at 500 pixels, and the label gets 20 pixels of padding added to the measured
        ' size.
        Dim stringSize As SizeF = e.Graphics.MeasureString(myText, myFont, 500, myStringFormat)
        myLabel.Width = CInt(stringSize.Width) + 20
        myLabel.Height = CInt(stringSize.Height) + 20

        Dim pt As Point = New Point(0, 0)
        ' Width and Height here are the form's, so the label sits 10 pixels in from the chosen
        ' corner. Any other code leaves the label at 0,0.
        Select Case LabelAreaMesgAlign.Text
            Case "TL"
                pt.X = 10
                pt.Y = 10
            Case "BL"
                pt.X = 10
                pt.Y = Height - myLabel.Height - 10
            Case "TR"
                pt.X = Width - myLabel.Width - 10
                pt.Y = 10
            Case "BR"
                pt.X = Width - myLabel.Width - 10
                pt.Y = Height - myLabel.Height - 10
        End Select
        myLabel.Location = pt

        ' The label's own text drawing becomes invisible, so only the text drawn below shows.
        myLabel.ForeColor = myLabel.BackColor
        ' yetSW stays True until the first timer event clears it. Until then, a, b, c, d may not
        ' describe a drawn rectangle, so no clipping is done.
        If yetSW Then
            e.Graphics.FillRectangle(myPaintBrushs(0), labelRect)
            e.Graphics.DrawString(myText, myFont, myTextBrushs(0), labelRect, myStringFormat)
        Else
            Dim myLabelLocateX, myLabelLocateY, myLabelWidth, myLabelHeight As Integer
            myLabelLocateX = myLabel.Location.X
            myLabelLocateY = myLabel.Location.Y
            myLabelWidth = myLabel.Width
            myLabelHeight = myLabel.Height

            Dim lineX, lineY, lineW, lineH As Integer
            ' The stroke center sits half a line width inside the rectangle. With a=250 and w=10,
            ' lineX is 255 and lineW is c-10.
            lineX = a + w / 2
            lineY = b + w / 2
            lineW = c - w
            lineH = d - w
            ' A rectangle less than two line widths across leaves no room for a frame, so the
            ' whole rectangle is treated as filled. The flag stays set until ShownProc reloads it.
            If lineW < w Then
                RectFillSW = True
            End If
            If lineH < w Then
                RectFillSW = True
            End If

            ' For an even w this rebuilds the full rectangle (a, b, c, d). It is the area used
            ' when the whole rectangle is filled.
            Dim outerX, outerY, outerW, outerH As Integer
            outerX = lineX - w / 2
            outerY = lineY - w / 2
            outerW = lineW + w
            outerH = lineH + w

            ' sp2 and sp3 are the left and right bars, and sp4 and sp5 are the top and bottom
            ' bars, each w thick. The side bars are shortened by w at both ends so the four bars
            ' tile the frame without overlapping.
            Dim sp2x, sp2y, sp2w, sp2h, sp3x, sp3y, sp3w, sp3h, sp4x, sp4y, sp4w, sp4h, sp5x, sp5y, sp5w, sp5h As Integer
            sp2x = outerX
            sp2y = outerY
            sp2w = w
            sp2h = outerH
            sp3x = outerX + outerW - w
            sp3y = outerY
            sp3w = w
            sp3h = outerH
            sp4x = outerX
            sp4y = outerY
            sp4w = outerW
            sp4h = w
            sp5x = outerX
            sp5y = outerY + outerH - w
            sp5w = outerW
            sp5h = w
            sp2y = sp2y + w
            sp2h = sp2h - w * 2
            sp3y = sp3y + w
            sp3h = sp3h - w * 2

            Dim rectRight, labelRight, lineRight, outerRight, sp2Right, sp3Right, sp4Right, sp5Right As Integer
            Dim rectBottom, labelBottom, lineBottom, outerBottom, sp2Bottom, sp3Bottom, sp4Bottom, sp5Bottom As Integer
            rectRight = a + c
            labelRight = myLabelLocateX + myLabelWidth
            lineRight = lineX + lineW
            outerRight = outerX + outerW
            sp2Right = sp2x + sp2w
            sp3Right = sp3x + sp3w
            sp4Right = sp4x + sp4w
            sp5Right = sp5x + sp5w
            rectBottom = b + d
            labelBottom = myLabelLocateY + myLabelHeight
            lineBottom = lineY + lineH
            outerBottom = outerY + outerH
            sp2Bottom = sp2y + sp2h
            sp3Bottom = sp3y + sp3h
            sp4Bottom = sp4y + sp4h
            sp5Bottom = sp5y + sp5h

            Dim x1, x2, x3, x4, x5 As Integer
            Dim y1, y2, y3, y4, y5 As Integer
            Dim ox1, ox2, ox3, ox4, ox5 As Integer
            Dim oy1, oy2, oy3, oy4, oy5 As Integer
            x1 = 0
            y1 = 0
            ox1 = 0
            oy1 = 0
            x2 = 0
            y2 = 0
            ox2 = 0
            oy2 = 0
            x3 = 0
            y3 = 0
            ox3 = 0
            oy3 = 0
            x4 = 0
            y4 = 0
            ox4 = 0
            oy4 = 0
            x5 = 0
            y5 = 0
            ox5 = 0
            oy5 = 0

            ' For each axis this finds where the target starts inside the label and how far they
            ' overlap. With the label at X=10, width 200 (right edge 210), and the target from 150
            ' to 400: x1=140 and ox1=60. A label that starts inside the target gets x1=0 and the
            ' smaller of its width and the remaining target.
            If RectFillSW Then
                If myLabelLocateX < outerX Then
                    If myLabelLocateX <= outerRight Then
                        x1 = myLabelWidth - (labelRight - outerX)
                        If labelRight < outerRight Then
                            ox1 = labelRight - outerX
                        Else
                            ox1 = outerRight - outerX
                        End If
                    End If
                Else
                    x1 = 0
                    If myLabelLocateX <= outerRight Then
                        If labelRight < outerRight Then
                            ox1 = myLabelWidth
                        Else
                            ox1 = outerRight - myLabelLocateX
                        End If
                    Else
                        ox1 = 0
                    End If
                End If
                If myLabelLocateY < outerY Then
                    If myLabelLocateY <= outerBottom Then
                        y1 = myLabelHeight - (labelBottom - outerY)
                        If labelBottom < outerBottom Then
                            oy1 = labelBottom - outerY
                        Else
                            oy1 = outerBottom - outerY
                        End If
                    End If
                Else
                    y1 = 0
                    If myLabelLocateY <= outerBottom Then
                        If labelBottom < outerBottom Then
                            oy1 = myLabelHeight
                        Else
                            oy1 = outerBottom - myLabelLocateY
                        End If
                    Else
                        oy1 = 0
                    End If
                End If

                ' The clip offsets are in label coordinates, while both positions being compared
                ' are in form coordinates.
                Dim clipRects As RectangleF() = New RectangleF(1) {New RectangleF(labelRect.Location, labelRect.Size),
                                                                   New RectangleF(x1, y1, ox1, oy1)}

                ' Order matters. The whole label is first painted normally, and then only the
                ' overlap is painted again in reversed colors on top.
                For xc As Integer = 0 To clipRects.Length - 1
                    e.Graphics.SetClip(clipRects(xc))
                    e.Graphics.FillRectangle(myPaintBrushs(xc), labelRect)
                    e.Graphics.DrawString(myText, myFont, myTextBrushs(xc), labelRect, myStringFormat)
                Next xc
            Else
                ' The same overlap calculation is done for each of the four frame bars, so only
                ' text crossing the drawn lines is reversed.
                If myLabelLocateX < sp2x Then
                    If myLabelLocateX <= sp2Right Then
                        x2 = myLabelWidth - (labelRight - sp2x)
                        If labelRight < sp2Right Then
                            ox2 = labelRight - sp2x
                        Else
                            ox2 = sp2Right - sp2x
                        End If
                    End If
                Else
                    x2 = 0
                    If myLabelLocateX <= sp2Right Then
                        If labelRight < sp2Right Then
                            ox2 = myLabelWidth
                        Else
                            ox2 = sp2Right - myLabelLocateX
                        End If
                    Else
                        ox2 = 0
                    End If
                End If
                If myLabelLocateY < sp2y Then
                    If myLabelLocateY <= sp2Bottom Then
                        y2 = myLabelHeight - (labelBottom - sp2y)
                        If labelBottom < sp2Bottom Then
                            oy2 = labelBottom - sp2y
                        Else
                            oy2 = sp2Bottom - sp2y
                        End If
                    End If
                Else
                    y2 = 0
                    If myLabelLocateY <= sp2Bottom Then
                        If labelBottom < sp2Bottom Then
                            oy2 = myLabelHeight
                        Else
                            oy2 = sp2Bottom - myLabelLocateY
                        End If
                    Else
                        oy2 = 0
                    End If
                End If
                If myLabelLocateX < sp3x Then
                    If myLabelLocateX <= sp3Right Then
                        x3 = myLabelWidth - (labelRight - sp3x)
                        If labelRight < sp3Right Then
                            ox3 = labelRight - sp3x
                        Else
                            ox3 = sp3Right - sp3x
                        End If
                    End If
                Else
                    x3 = 0
                    If myLabelLocateX <= sp3Right Then
                        If labelRight < sp3Right Then
                            ox3 = myLabelWidth
                        Else
                            ox3 = sp3Right - myLabelLocateX
                        End If
                    Else
                        ox3 = 0
                    End If
                End If
                If myLabelLocateY < sp3y Then
                    If myLabelLocateY <= sp3Bottom Then
                        y3 = myLabelHeight - (labelBottom - sp3y)
                        If labelBottom < sp3Bottom Then
                            oy3 = labelBottom - sp3y
                        Else
                            oy3 = sp3Bottom - sp3y
                        End If
                    End If
                Else
                    y3 = 0
                    If myLabelLocateY <= sp3Bottom Then
                        If labelBottom < sp3Bottom Then
                            oy3 = myLabelHeight
                        Else
                            oy3 = sp3Bottom - myLabelLocateY
                        End If
                    Else
                        oy3 = 0
                    End If
                End If
                If myLabelLocateX < sp4x Then
                    If myLabelLocateX <= sp4Right Then
                        x4 = myLabelWidth - (labelRight - sp4x)
                        If labelRight < sp4Right Then
                            ox4 = labelRight - sp4x
                        Else
                            ox4 = sp4Right - sp4x
                        End If
                    End If
                Else
                    x4 = 0
                    If myLabelLocateX <= sp4Right Then
                        If labelRight < sp4Right Then
                            ox4 = myLabelWidth
                        Else
                            ox4 = sp4Right - myLabelLocateX
                        End If
                    Else
                        ox4 = 0
                    End If
                End If
                If myLabelLocateY < sp4y Then
                    If myLabelLocateY <= sp4Bottom Then
                        y4 = myLabelHeight - (labelBottom - sp4y)
                        If labelBottom < sp4Bottom Then
                            oy4 = labelBottom - sp4y
                        Else
                            oy4 = sp4Bottom - sp4y
                        End If
                    End If
                Else
                    y4 = 0
                    If myLabelLocateY <= sp4Bottom Then
                        If labelBottom < sp4Bottom Then
                            oy4 = myLabelHeight
                        Else
                            oy4 = sp4Bottom - myLabelLocateY
                        End If
                    Else
                        oy4 = 0
                    End If
                End If
                If myLabelLocateX < sp5x Then
                    If myLabelLocateX <= sp5Right Then
                        x5 = myLabelWidth - (labelRight - sp5x)
                        If labelRight < sp5Right Then
                            ox5 = labelRight - sp5x
                        Else
                            ox5 = sp5Right - sp5x
                        End If
                    End If
                Else
                    x5 = 0
                    If myLabelLocateX <= sp5Right Then
                        If labelRight < sp5Right Then
                            ox5 = myLabelWidth
                        Else
                            ox5 = sp5Right - myLabelLocateX
                        End If
                    Else
                        ox5 = 0
                    End If
                End If
                If myLabelLocateY < sp5y Then
                    If myLabelLocateY <= sp5Bottom Then
                        y5 = myLabelHeight - (labelBottom - sp5y)
                        If labelBottom < sp5Bottom Then
                            oy5 = labelBottom - sp5y
                        Else
                            oy5 = sp5Bottom - sp5y
                        End If
                    End If
                Else
                    y5 = 0
                    If myLabelLocateY <= sp5Bottom Then
                        If labelBottom < sp5Bottom Then
                            oy5 = myLabelHeight
                        Else
                            oy5 = sp5Bottom - myLabelLocateY
                        End If
                    Else
                        oy5 = 0
                    End If
                End If
                ' One normal region plus one overlap per bar. A bar that misses the label gets
                ' zero width or height, so nothing is repainted there.
                Dim clipRects As RectangleF() = New RectangleF(4) {New RectangleF(labelRect.Location, labelRect.Size),
                                                                    New RectangleF(x2, y2, ox2, oy2),
                                                                    New RectangleF(x3, y3, ox3, oy3),
                                                                    New RectangleF(x4, y4, ox4, oy4),
                                                                    New RectangleF(x5, y5, ox5, oy5)}

                For clipIndex As Integer = 0 To clipRects.Length - 1 'Draw string parameters change depending on clipping region. 
                    e.Graphics.SetClip(clipRects(clipIndex))
                    e.Graphics.FillRectangle(myPaintBrushs(clipIndex), labelRect)
                    e.Graphics.DrawString(myText, myFont, myTextBrushs(clipIndex), labelRect, myStringFormat)
                Next clipIndex
            End If
        End If
        ' The string format and all ten brushes are created on every paint, so they are disposed
        ' here.
        myStringFormat.Dispose()
        For Each br As Brush In myPaintBrushs
            br.Dispose()
        Next br
        For Each br As Brush In myTextBrushs
            br.Dispose()
        Next br
    End Sub

    ''' <summary>
    ''' Both timer handlers clear yetSW, which turns on clipped drawing in the label paint handler,
    ''' and then run a tick only while TimerSW is "1".
    ''' </summary>
    Private Sub Timer1_miliSecDX_Elapsed(sender As Object, e As EventArgs) Handles Timer1_miliSecDX.Elapsed
        yetSW = False
        If TimerSW <> "1" Then Exit Sub
        TickProcess()
    End Sub

    Private Sub Timer1_miliSec_Tick(sender As Object, e As EventArgs) Handles Timer1_miliSec.Tick
        yetSW = False
        If TimerSW <> "1" Then Exit Sub
        TickProcess()
    End Sub

    ''' <summary>
    ''' Advances the highlight by one step. It plays the optional cycle sound and erases the old
    ''' rectangle. If the click limit is reached or the area is too small, it ends the run by
    ''' showing the UFO forms. Otherwise it computes and draws the next rectangle.
    ''' </summary>
    Private Sub TickProcess()
        Dim str As String
        ' ticker counts every tick after initialization, including ticks that stop at TimerSW "2".
        If Not Initialized Then Exit Sub
        ticker = ticker + 1
        If TimerSW = "2" Then Exit Sub
        ' cycle increases and wraps at CycleMeter. With CycleMeter 4 it goes 1, 2, 3, 0, and so
        ' on. The third step's sound depends on CycleThird, and cycle values above 3 play nothing.
        If LabelAreaSound.Text = True Then
            cycle = cycle + 1
            If cycle > CycleMeter - 1 Then
                cycle = 0
            End If
            ' The previous sound is stopped so the next one does not overlap it.
            StopSoundWave()
            Select Case cycle
                Case 0
                    PlaySoundWave(wavPath0)
                Case 1
                    PlaySoundWave(wavPath1)
                Case 2
                    If CycleThird = 0 Then
                        PlaySoundWave(wavPath0)
                    Else
                        PlaySoundWave(wavPath1)
                    End If
                Case 3
                    PlaySoundWave(wavPath1)
            End Select
        End If
        ' Erases the previous rectangle before a, b, c, d are replaced.
        rectClear(a, b, c, d)
        ' And binds tighter than Or. The test is (mode off and Clicks ≥ ClickDepth) or (mode on
        ' and Clicks ≥ ClickDepth2) or either side at most 20 pixels. All parts are evaluated.
        If LabelModeSW.Text = False And Clicks >= ClickDepth Or
            LabelModeSW.Text = True And Clicks >= ClickDepth2 Or
            Width <= 20 Or Height <= 20 Then
            ' The first time through only sets initSW. Later runs close and dispose the four UFO
            ' forms before they are positioned and shown again.
            If initSW = False Then
                initSW = True
            Else
                FormUFOcarpet.Close()
                FormUFOcarpet.Dispose()
                FormUFOshape.Close()
                FormUFOshape.Dispose()
                FormUFOcursor.Close()
                FormUFOcursor.Dispose()
                FormUFOscanner.Close()
                FormUFOscanner.Dispose()
            End If
            positioning()
            FormUFOcarpet.Show()
            ' "C" shows the shape form and "S" shows the scanner. "N" keeps only the carpet and
            ' sets its Labelsw text to "Carpet".
            Select Case CursolScanerSW
                Case "C"
                    FormUFOshape.Show()
                Case "S"
                    FormUFOscanner.Show()
                Case "N"
                    FormUFOcarpet.Labelsw.Text = "Carpet"
            End Select
            ' Both timers stop and the form goes back to full display, minimized and hidden.
            ' Clicks and the rectangle are zeroed, so a later ShownProc starts from a clean state.
            Timer1_miliSec.Stop()
            Timer1_miliSecDX.Enabled = False
            Location = New Point(0, 0)
            Width = dispX
            Height = dispY
            WindowState = FormWindowState.Minimized
            Visible = False
            Clicks = 0
            a = 0
            b = 0
            c = 0
            d = 0
            Exit Sub
        End If
        ' Same layout calculation as in ShownProc, but for the i value advanced by the last tick.
        Select Case sw24
            Case 2
                If i > 1 Then
                    i = 0
                End If
                If Width > Height Then
                    Select Case i
                        Case 0
                            a = 0
                            b = 0
                            c = Width / 2 + w / 2
                            d = Height
                        Case 1
                            a = Width / 2 - w / 2
                            b = 0
                            c = Width / 2 + w / 2
                            d = Height
                    End Select
                Else
                    Select Case i
                        Case 0
                            a = 0
                            b = 0
                            c = Width
                            d = Height / 2 + w / 2
                        Case 1
                            a = 0
                            b = Height / 2 - w / 2
                            c = Width
                            d = Height / 2 + w / 2
                    End Select
                End If
            Case 4, 9
                If i > Waku Then
                    i = 0
                End If
                Dim y, x As Integer
                y = 0
                x = 0
                For y = 0 To Tate - 1
                    For x = 0 To Yoko - 1
                        If TBL(x, y) = i + 1 Then
                            YY = x + 1
                            TT = y + 1
                            Exit For
                        End If
                    Next x
                Next y
                a = (Width - w) / Yoko * (YY - 1)
                b = (Height - w) / Tate * (TT - 1)
                c = (Width - w) / Yoko + w
                d = (Height - w) / Tate + w
        End Select
        ' Draws the rectangle for the new a, b, c, d.
        rectDraw(a, b, c, d)
        ' Setting the text to a different value and then back repaints the label. The paint
        ' handler then runs again, and the reversed-color clipping follows the new rectangle.
        str = Label_Message.Text
        Label_Message.Text = Label_Message.Text & " "
        Label_Message.Text = str
        ' i moves on after drawing. The layout checks at the start of the next tick wrap it.
        i = i + 1
        ' Without the settings form available, the area is kept on top and active on every tick.
        If formSettingsAvail = False Then
            TopMost = True
            Activate()
        End If
    End Sub

End Class
