' Runs a full-screen overlay on which the user picks a rectangle with two clicks, or with keys
' such as Return or Space, and hands its corners to FormSettings. Each mouse move updates the
' cursor point CP and sorts it against the first click SvP into a top-left p1 and a bottom-right
' p2. It then touches Label1's text so that Label1_Paint redraws the previous rectangle, the
' reticle or rubber band, and the coordinate text. The second click stores the corners and closes
' the form, and FormClosed then calls FormSettings.RectSetting_Done.
Option Strict On

Public Class FormRectSetting
    Private Clicks As Integer = 0
    ''' <summary>
    ''' Read once at construction, so until the first mouse move the reticle and text sit where the
    ''' cursor was when the form was created.
    ''' </summary>
    Dim CP As Point = Cursor.Position
    Private LP As Point
    Private SvP As Point
    Private p1 As Point
    Private p2 As Point
    Private bitmap As Image
    Dim dispX As Integer = Screen.PrimaryScreen.Bounds.Width
    Dim dispY As Integer = Screen.PrimaryScreen.Bounds.Height
    ''' <summary>
    ''' These parse Form1's label text once at construction; CInt and CBool throw if the text cannot
    ''' be converted.
    ''' </summary>
    Dim UFOsize As Integer = CInt(Form1.LabelUFOsize.Text)
    Dim UFOshape As String = Form1.LabelUFOshape.Text
    Dim GijiDekaSW As Boolean = CBool(Form1.LabelGijiDeka.Text)
    ''' <summary>
    ''' Multiplier on Label1's font size for the cursor text, read at load; 1.5 turns a 9 pt font
    ''' into 13.5 pt.
    ''' </summary>
    Private MacroCharPts As Double = 0.0R
    ''' <summary>
    ''' When False, the text beside the cursor is skipped, but the rectangles and lines are still
    ''' drawn.
    ''' </summary>
    Private dispSW As Boolean = True
    ''' <summary>
    ''' Set only by the second click, so closing with Escape does not report a result to
    ''' FormSettings.
    ''' </summary>
    Private SecondClicked As Boolean = False

    Private Sub Form5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bitmap = My.Resources.dummyGif
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        ' With Opaque set, no background is erased before OnPaint, which covers the whole client
        ' area with the bitmap anyway.
        Me.SetStyle(ControlStyles.Opaque, True)
        ' Label1_Paint has no Handles clause, so this is its only hook.
        AddHandler Label1.Paint, AddressOf Label1_Paint

        MacroCharPts = CDbl(Form1.LabelMacroCharPts.Text)

        With Me
            .Width = Screen.PrimaryScreen.Bounds.Width
            .Height = Screen.PrimaryScreen.Bounds.Height
            .Location = New Point(0, 0)
            .TopMost = True
            ' Setting TopMost to True and then False raises the form to the front without keeping
            ' it pinned above other windows.
            .TopMost = False
            .Activate()
        End With
    End Sub

    Private Sub FormRectSetting_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If CBool(Form1.LabelSettingsAllowToEndUser.Text) Then
            GoBackToUFO()
        End If
    End Sub

    Private Sub Label1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Const RETICLE_HALF_SIZE As Integer = 10

        Dim p As Point
        Dim Xs, Ys As Integer
        Dim width, height As Integer
        Dim myText As String = ""
        Dim myText2 As String = ""
        Dim cp1 As Point, cp2 As Point
        Dim sf As New StringFormat

        cp1.X = CInt(FormSettings.NumericUpDownP1x.Value)
        cp1.Y = CInt(FormSettings.NumericUpDownP1y.Value)
        cp2.X = CInt(FormSettings.NumericUpDownP2x.Value)
        cp2.Y = CInt(FormSettings.NumericUpDownP2y.Value)

        ' The previously saved corners come from FormSettings, not from this session's clicks.
        width = cp2.X - cp1.X
        height = cp2.Y - cp1.Y

        '▼▲現在値(ラバーバンド)用
        Dim NB As New SolidBrush(Color.SlateGray)
        e.Graphics.FillRectangle(NB, cp1.X, cp1.Y, width, height)

        myText = "前回 X= " + cp1.X.ToString + "　横幅: " + Math.Abs(cp2.X - cp1.X).ToString + _
                  vbCrLf + "左上 Y= " + cp1.Y.ToString + "　高さ: " + Math.Abs(cp1.Y - cp2.Y).ToString
        myText2 = "前回 X= " + cp2.X.ToString + vbCrLf + "右下 Y= " + cp2.Y.ToString
        Dim sz As SizeF = e.Graphics.MeasureString(myText2, Label1.Font, 1000, sf)
        ' This right-aligns the second text to the old bottom-right corner: with cp2 at (800,600)
        ' and text measuring 90×40, it is drawn at (710,560).
        p.X = cp2.X - CInt(sz.Width)
        p.Y = cp2.Y - CInt(sz.Height)

        e.Graphics.DrawString(myText, Label1.Font, Brushes.White, cp1)
        e.Graphics.DrawString(myText2, Label1.Font, Brushes.White, p)

        '▼レティクルなど
        NB.Dispose()
        myText = ""
        myText2 = ""

        If Clicks = 0 Then '1点目
            myText = "X= " + CP.X.ToString + vbCrLf + _
                     "Y= " + CP.Y.ToString + vbCrLf + _
                     "あと " + (2 - Clicks).ToString + "回クリックしてください" + vbCrLf + _
                     "(または escキーで中断)"

            'レティクル作成
            Xs = CP.X - 20
            Ys = CP.X + 20
            width = CP.Y - 20
            height = CP.Y + 20

            '現在値(カーソルから)
            e.Graphics.DrawLine(Pens.Black, CP.X, width, CP.X, height)
            e.Graphics.DrawLine(Pens.Black, Xs, CP.Y, Ys, CP.Y)

        Else '2点目以降
            myText = "X= " + CP.X.ToString + "　横幅: " + Math.Abs(CP.X - SvP.X).ToString + vbCrLf + _
                     "Y= " + CP.Y.ToString + "　高さ: " + Math.Abs(CP.Y - SvP.Y).ToString + vbCrLf + _
                     "あと " + (2 - Clicks).ToString + "回クリックしてください" + vbCrLf + _
                     "(または escキーで中断)"
            myText2 = "X= " + SvP.X.ToString + vbCrLf + "Y= " + SvP.Y.ToString

            '現在値(ピンポイントマーカー + 左上テキスト + 原点線)
            e.Graphics.DrawString(myText2, Label1.Font, Brushes.Black, SvP)
            ' p1 and p2 come from PointResearch, so the red box has a non-negative size whichever
            ' way the cursor lies from the anchor SvP.
            e.Graphics.DrawLine(Pens.Red, SvP, CP)

            'FIX 2011 08 29
            'カーソルの右下にマップみたくRectangle描画
            '枠線、矩形領域の描画
            width = p2.X - p1.X
            height = p2.Y - p1.Y
            e.Graphics.DrawRectangle(Pens.Red, p1.X, p1.Y, width, height)
        End If

        '▼カーソル付近に描画
        Dim sz2 As SizeF = e.Graphics.MeasureString(myText, Label1.Font, 1000, sf)
        Dim lpos As Point
        ' The text starts 15 px right of and below the cursor.
        lpos = New Point(CP.X + RETICLE_HALF_SIZE + 5, CP.Y + RETICLE_HALF_SIZE + 5)

        ' If the text would cross the working area's right or bottom edge, it flips to the left of
        ' or above the cursor. With a width of 1920, CP.X 1850 and text 200 wide, 1865 + 200 >
        ' 1920, so lpos.X becomes 1650.
        Select Case True
            Case lpos.X + CInt(sz2.Width) > System.Windows.Forms.SystemInformation.WorkingArea.Width And _
                   lpos.Y + CInt(sz2.Height) > System.Windows.Forms.SystemInformation.WorkingArea.Height
                lpos.X = CP.X - CInt(sz2.Width) : lpos.Y = CP.Y - CInt(sz2.Height)

            Case lpos.X + CInt(sz2.Width) > System.Windows.Forms.SystemInformation.WorkingArea.Width And _
                   lpos.Y + CInt(sz2.Height) <= System.Windows.Forms.SystemInformation.WorkingArea.Height
                lpos.X = CP.X - CInt(sz2.Width)

            Case lpos.X + CInt(sz2.Width) <= System.Windows.Forms.SystemInformation.WorkingArea.Width And _
                   lpos.Y + CInt(sz2.Height) > System.Windows.Forms.SystemInformation.WorkingArea.Height
                lpos.Y = CP.Y - CInt(sz2.Height)
        End Select

        '20110107文字列描画関連
        '20101225フォント倍率関連ここから
        If dispSW = True Then
            Dim _baseFont As Font = Label1.Font
            Dim _fontStyle As FontStyle = FontStyle.Bold
            Dim _emSize As Single = _baseFont.Size
            _emSize = CSng(_emSize * MacroCharPts) '%値として、倍率を変化'

            Dim _font As Font = _
                New Font(_baseFont.FontFamily, _emSize, _fontStyle)

            '20101211元々はこの１行渾身です。
            e.Graphics.DrawString(myText, _font, Brushes.Black, lpos)

            _font.Dispose()
        End If


        sf.Dispose()
        ' Clearing the text means the next mouse move's " " is again a change, which makes the
        ' label repaint.
        Label1.Text = ""
    End Sub

    ''' <summary>
    ''' Sorts the anchor and the cursor into corners. With SvP at (300,100) and CP at (200,400), the
    ''' third case gives p1 (200,100) and p2 (300,400). Equal coordinates fall into the &gt;= cases.
    ''' </summary>
    Private Sub PointResearch()
        Select Case True
            Case SvP.X < CP.X And _
                 SvP.Y < CP.Y     '2点目右下
                p1.X = SvP.X : p1.Y = SvP.Y
                p2.X = CP.X : p2.Y = CP.Y
            Case SvP.X < CP.X And _
                 SvP.Y >= CP.Y    '2点目右上
                p1.X = SvP.X : p1.Y = CP.Y
                p2.X = CP.X : p2.Y = SvP.Y
            Case SvP.X >= CP.X And _
                 SvP.Y < CP.Y     '2点目左下
                p1.X = CP.X : p1.Y = SvP.Y
                p2.X = SvP.X : p2.Y = CP.Y
            Case SvP.X >= CP.X And _
                 SvP.Y >= CP.Y     '2点目左上
                p1.X = CP.X : p1.Y = CP.Y
                p2.X = SvP.X : p2.Y = SvP.Y
        End Select
    End Sub

    Private Sub Form5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, Label1.MouseMove
        CP = Cursor.Position
        PointResearch()
        ' Changing the text is what triggers Label1_Paint, not an explicit Invalidate.
        Label1.Text = " "
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Click_Proc()
    End Sub

    Private Sub Click_Proc()
        ' Clicks only ever grows; the second click closes the form, so later values are not
        ' handled.
        Clicks = Clicks + 1

        Select Case Clicks
            Case 1
                SvP.X = CP.X : SvP.Y = CP.Y
                ' When this setting is on, the UFO forms are rebuilt right after the first click
                ' as well as on Shown.
                If CBool(Form1.LabelSettingsAllowToEndUser.Text) Then
                    GoBackToUFO()
                End If

            Case 2
                PointResearch()
                SecondClicked = True
                ' These are screen coordinates, because CP comes from Cursor.Position and the form
                ' covers the primary screen from (0,0).
                FormSettings._P1x = p1.X : FormSettings._P1y = p1.Y
                FormSettings._P2x = p2.X : FormSettings._P2y = p2.Y
                GoBackToSettings()
        End Select
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        ' The bitmap is stretched over the client area; Label1 paints on top of it.
        e.Graphics.DrawImage(bitmap, ClientRectangle)
    End Sub

    Private Sub GoBackToSettings()
        Form1.Visible = True
        FormSettings.Visible = True
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub GoBackToUFO()
        ' Each UFO form is closed and disposed before Show. With VB default instances, the later
        ' Show calls create fresh forms.
        FormUFOcarpet.Close()
        FormUFOcarpet.Dispose()
        FormUFOshape.Close()
        FormUFOshape.Dispose()
        FormUFOcursor.Close()
        FormUFOcursor.Dispose()
        FormUFOscanner.Close()
        FormUFOscanner.Dispose()
        rePositioning()
        FormUFOcarpet.Show()
        FormUFOshape.Show()
    End Sub

    Private Sub FormRectSetting_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Guarded because FormClosed can run after Dispose via the KeyDown quit path.
        If bitmap IsNot Nothing Then
            bitmap.Dispose()
            bitmap = Nothing
        End If
        If SecondClicked Then
            FormSettings.RectSetting_Done()
        End If
    End Sub

    Private Sub Form5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode '20120808全部変更
            'UFOcursor ENDキー 20101006メイン・テンキーだけ ESCキーも追加
            Case Keys.End, Keys.D9, Keys.E, Keys.Q, Keys.NumPad9, Keys.F9 '◆終了
                Me.Close()
                Me.Dispose()
                Form1.Close()
                Application.Exit()
            ' These keys return without writing any corners; SecondClicked stays False.
            Case Keys.Escape, Keys.D8, Keys.A, Keys.S, Keys.NumPad8, Keys.F8
                GoBackToSettings()
            Case Keys.Home, Keys.D7, Keys.R, Keys.Z, Keys.NumPad7, Keys.F7
                ' This only sets Form1's label text; any action on it happens in Form1.
                Form1.Label_Restart.Text = "Restart"
            Case Keys.PageUp, Keys.PageDown, Keys.Oemplus, Keys.OemMinus, Keys.Add, Keys.Subtract

                ' Flips whether the cursor text is shown, and Refresh redraws at once without
                ' waiting for a mouse move.
                If dispSW = True Then dispSW = False Else dispSW = True

                Me.Refresh()
            Case Keys.Return, Keys.D1, Keys.Space, Keys.NumPad1, Keys.F1 '◆操作
                ' These keys act like a click at the current CP.
                Click_Proc()
        End Select
    End Sub

End Class
