' Gives a borderless window its own close, minimize and maximize labels, saves the window's
' settings on close and restores them at load through the Settings XML store. ReadSetteiXML copies
' Settings.Instance.Settei into settei and settingsInn applies it to globals and the form. On
' closing, settingsOut writes that state back into settei before SaveSetteiXML stores it. Resize
' and ResizeEnd redraw the label glyphs, then call Frame and reassert TopMost. The Initialized
' flag sets the order of calls: style_NonTitleBar only runs while it is False, and the settings
' methods only run once it is True.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "フォームとコントロールボックスのスタイル"

    ''' <summary>
    ''' AddHandler does not check for an existing subscription, so each call made before Initialized
    ''' becomes True adds another copy of all nine handlers.
    ''' </summary>
    Private Sub style_NonTitleBar()
        If Initialized = True Then Exit Sub
        '-- Set Label events （ラベルのイベントセット）
        AddHandler Label_ControlClose.Click, AddressOf Label_ControlClose_Click
        AddHandler Label_ControlMinimize.Click, AddressOf Label_ControlMinimize_Click
        AddHandler Label_ControlMaximize.Click, AddressOf Label_ControlMaximize_Click

        AddHandler Label_ControlClose.MouseEnter, AddressOf Label_ControlClose_MouseEnter
        AddHandler Label_ControlMinimize.MouseEnter, AddressOf Label_ControlMinimize_MouseEnter
        AddHandler Label_ControlMaximize.MouseEnter, AddressOf Label_ControlMaximize_MouseEnter

        AddHandler Label_ControlClose.MouseLeave, AddressOf Label_ControlClose_MouseLeave
        AddHandler Label_ControlMinimize.MouseLeave, AddressOf Label_ControlMinimize_MouseLeave
        AddHandler Label_ControlMaximize.MouseLeave, AddressOf Label_ControlMaximize_MouseLeave

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This runs before SaveSetteiXML, whose settingsOut records position and size only when
        ' WindowState is Normal.
        If Me.WindowState = FormWindowState.Minimized Or Me.Visible = False Then
            size_Normalize()
        End If

        ' A Cancelled close skips saving and shows the LabelLicence message on the splash instead.
        If Cancelled = False Then
            SaveSetteiXML()
        End If
        ' Timer1 is started before ShowDialog because ShowDialog blocks, so FormClosing does not
        ' return until the splash closes.
        Dim spla2 As SplashScreen1 = New SplashScreen1
        spla2.TopMost = True
        If restartSW = True Then
            spla2.Label1.Text = "再起動しています。。。"

        End If
        If Cancelled = True Then
            spla2.LabelLicence.Text = "バージョンアップ用に" + vbCrLf + "臨時終了中"
            spla2.LabelLicence.Visible = True
        End If

        spla2.Label1.Visible = True

        spla2.Timer1.Start()
        spla2.ShowDialog()
    End Sub

    '-- Vista or XPでは、タスクバーからアイコンが消える '
    Private Sub VistaXP_orLater()
        ' ShowInTaskbar always ends up as the inverse of VistaXP. settingsInn also sets it from
        ' settei(13), so whichever of the two runs last decides the value.
        If VistaXP = True Then
            ShowInTaskbar = False
        Else
            ShowInTaskbar = True
        End If
    End Sub

#End Region

#Region "設定の読み込みと出力　XMLファイルを使います"

    '－－－－－－設定の読み込み－－－－－－－
    Private Sub ReadSetteiXML()
        If Initialized = False Then Exit Sub
        ' okSW starts True and is checked after the load. When it comes back False, settei and the
        ' form keep their current values.
        Dim okSW As Boolean = True
        Settings.LoadFromXmlFile(okSW)
        If okSW = False Then Exit Sub
        ' settei is resized to exactly the loaded length and filled element by element, so it is a
        ' separate array from Settings.Instance.Settei. settingsInn reads up to index 36, so the
        ' loaded array needs at least 37 entries.
        ReDim settei(Settings.Instance.Settei.Length - 1)
        Settings.Instance.Settei.CopyTo(settei, 0)
        settingsInn()
    End Sub

    '－－－－－－－読み込んだ設定をフォームなどに反映
    Private Sub settingsInn()
        ' The strings are converted back with CBool, CInt and CDbl. The "True"/"False" text that
        ' settingsOut writes with ToString round-trips, and an empty or non-numeric entry throws
        ' InvalidCastException. Indexes 9 and 28 to 32 are not read.
        If Initialized = False Then Exit Sub
        '****グローバルの変数をセット
        wdsw = CBool(settei(3))
        elsw = CBool(settei(4))
        Dim ploc As Point
        ploc.X = CInt(settei(5)) : ploc.Y = CInt(settei(6))
        Me.Location = ploc
        Me.Width = CInt(settei(7))
        Me.Height = CInt(settei(8))
        'settei(9)'コードはありません-'
        wdct = CInt(settei(10))
        chou = CInt(settei(11))
        tann = CInt(settei(12))
        Me.ShowInTaskbar = CBool(settei(13))
        Me.Panel_TitleBar.Visible = CBool(settei(14))
        ptsw = CBool(settei(15))
        tmsw = CBool(settei(16))
        tbsw = CBool(settei(17))
        curr.X = CInt(settei(18)) : curr.Y = CInt(settei(19))
        mgsw = CBool(settei(20))
        dmsw = CBool(settei(21))
        otsw = CBool(settei(22))
        PCsw = CBool(settei(23)) : PLsw = CBool(settei(24))
        ' FromArgb with three arguments gives an opaque colour, and each part must be 0 to 255.
        ' For example, "255","0","0" in settei(25..27) gives red.
        wdcl = System.Drawing.Color.FromArgb(CInt(settei(25)), CInt(settei(26)), CInt(settei(27)))

        optCOLOR = System.Drawing.Color.FromArgb(CInt(settei(33)), CInt(settei(34)), CInt(settei(35)))
        optOPACITY = CDbl(settei(36))
        Me.PictureBox1.BackColor = optCOLOR
        Me.Opacity = optOPACITY
        ' The assignment made before the size, taskbar and opacity changes is repeated, so ploc is
        ' the last position applied.
        Me.Location = ploc

    End Sub

    '－－－－－－設定の出力－－－－－－－－－－
    Private Sub SaveSetteiXML()
        If Initialized = False Then Exit Sub
        settingsOut()
        ' This assigns a reference to the array, not a copy, so settei and
        ' Settings.Instance.Settei are the same array when SaveToXmlFile runs.
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()
    End Sub

    '－－－－－－書き込む設定のインスタンスを表示するフォームなどの状況を反映してかえる
    Private Sub settingsOut()
        If Initialized = False Then Exit Sub
        settei(3) = wdsw.ToString
        settei(4) = elsw.ToString
        LocationSizeHolder()
        If WindowState = FormWindowState.Normal Then
            ' Under this condition ww is taken off the stored frame. X moves right by ww, width
            ' shrinks by 2*ww and height by ww. Example: X 100, Width 400, Height 300, ww 8 gives
            ' 108, 384 and 292.
            If OSverSW = "10" And Win10sw = True And otsw = True Then
                settei(5) = CStr(CDbl(Me.Location.X.ToString) + ww)
                settei(6) = Me.Location.Y.ToString

                settei(7) = CStr(Me.Width - (ww * 2))

                settei(8) = CStr(Me.Height - ww)
            Else
                settei(5) = Me.Location.X.ToString
                settei(6) = Me.Location.Y.ToString

                settei(7) = Me.Width.ToString

                settei(8) = Me.Height.ToString
            End If

            ' settei(9) is "True" for any state other than Normal. In that case settei(5..8) keep
            ' whatever LocationSizeHolder or the load last put there.
            settei(9) = "False"
        Else
            settei(9) = "True"
            '-最小化SW-'
        End If
        settei(10) = wdct.ToString
        settei(11) = chou.ToString : settei(12) = tann.ToString
        settei(13) = Me.ShowInTaskbar.ToString
        settei(14) = Me.Panel_TitleBar.Visible.ToString
        settei(15) = ptsw.ToString : settei(16) = tmsw.ToString : settei(17) = tbsw.ToString
        settei(18) = curr.X.ToString : settei(19) = curr.Y.ToString
        settei(20) = mgsw.ToString : settei(21) = dmsw.ToString : settei(22) = otsw.ToString
        settei(23) = PCsw.ToString : settei(24) = PLsw.ToString
        ' Each colour is stored as three separate R, G, B strings, which settingsInn reassembles
        ' with FromArgb. Indexes 28 to 32 are left untouched.
        settei(25) = wdcl.R.ToString : settei(26) = wdcl.G.ToString : settei(27) = wdcl.B.ToString
        'settei(28) - 28/29は計算結果、つまり不要　　　32とともに消滅

        settei(33) = PictureBox1.BackColor.R.ToString : settei(34) = PictureBox1.BackColor.G.ToString : settei(35) = PictureBox1.BackColor.B.ToString
        ' Opacity is written with ToString and read back with CDbl, and both use the current
        ' culture's decimal format.
        settei(36) = Me.Opacity.ToString
    End Sub

#End Region

#Region "フォーム周りの動作"

    '－－－－－－最大化、最小化LabelControlの位置調整－－－－－－－－
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The glyphs are redrawn on every resize, including minimize, so the maximize label's
        ' shape follows WindowState.
        draw_ControlBoxLabels()
        ' _Minimized makes the first Normal-state resize after a minimize return early. That
        ' restore skips Frame and TopMost, while a Maximized resize always reaches them.
        If Me.WindowState = FormWindowState.Minimized Then
            _Minimized = True
            '-最小化SW-'
            Exit Sub
            ' ここから下は、最小化されている以外のときにのみ行われる
            ' Form.Resizeハンドラはタイミングの関係で、フォームが「非表示」のときにも発生するため
        ElseIf Me.WindowState = FormWindowState.Normal AndAlso _Minimized Then
            ' その解決策...
            _Minimized = False
            '-最小化SW-'
            Exit Sub
        End If
        Frame()


        ' TopMost is reasserted after each resize that reaches Frame.
        Me.TopMost = True

    End Sub

    Private Sub Form1_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd

        ' ResizeEnd fires after the user finishes a move or drag-resize, so Frame and TopMost also
        ' run when Resize was skipped.
        Frame()
        Me.TopMost = True

    End Sub

    '－－－－－－－－フォームサイズとフォーム位置の保存
    Private Sub LocationSizeHolder()
        ' Only the Normal state is captured, so restoring from maximized or minimized still saves
        ' the last normal bounds.
        If Me.WindowState = FormWindowState.Normal Then
            settei(5) = Me.Location.X.ToString
            settei(6) = Me.Location.Y.ToString

            settei(7) = Me.Width.ToString

            settei(8) = Me.Height.ToString
        End If
    End Sub

#End Region

#Region "最大化、最小化LabelControlの表示　言うまでもなくPictureBoxを使うほどのこともない　ミニマムのラベルや独自描画ですが"

    ''' <summary>
    ''' Builds fresh bitmaps sized to each label, draws the close, minimize and maximize glyphs with
    ''' GDI+, and swaps them into the labels' Image properties. Each previous image is disposed only
    ''' after its label holds the new one.
    ''' </summary>
    Private Sub draw_ControlBoxLabels()
        Dim sTextBrush As Brush, TR As Bitmap, MA As Bitmap, MI As Bitmap
        Dim padb As Integer, padr As Integer, padt As Integer, padl As Integer
        TR = New Bitmap(Me.Label_ControlClose.Width, Me.Label_ControlClose.Height)
        MA = New Bitmap(Me.Label_ControlMaximize.Width, Me.Label_ControlMaximize.Height)
        MI = New Bitmap(Me.Label_ControlMinimize.Width, Me.Label_ControlMinimize.Height)

        Dim G_TR As Graphics, G_MA As Graphics, G_MI As Graphics
        Dim ppadbMA As Integer, ppadrMA As Integer, ppadtMA As Integer, ppadlMA As Integer
        Dim ppadbMI As Integer, ppadrMI As Integer, ppadtMI As Integer, ppadlMI As Integer

        '線の幅決定
        Dim cpad As Integer
        cpad = 2
        '文字のパディング決定
        Dim tpad As Integer
        tpad = 3
        'タイトル横位置バー
        Dim hpad As Integer
        hpad = 3

        ' With OSverSW "10", columns 2 to 4 are set to 33 px and the horizontal inset hpad is 8.
        ' Otherwise they are 23 px and hpad stays 3.
        If OSverSW = "10" Then
            Me.TableLayoutPanel_Control.ColumnStyles(2) = New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!)
            Me.TableLayoutPanel_Control.ColumnStyles(3) = New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!)
            Me.TableLayoutPanel_Control.ColumnStyles(4) = New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!)
            hpad = 8
        Else
            Me.TableLayoutPanel_Control.ColumnStyles(2) = New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!)
            Me.TableLayoutPanel_Control.ColumnStyles(3) = New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!)
            Me.TableLayoutPanel_Control.ColumnStyles(4) = New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!)
        End If
        '色など
        sTextBrush = System.Drawing.SystemBrushes.ControlText '//0.5 set color
        ' The ControlText brush chosen above is always replaced here. ACTV picks black strokes and
        ' a red close background, or ControlDark strokes and a LightSalmon background.
        If ACTV = True Then
            sTextBrush = Brushes.Black '//0.6 set color
            Me.Label_ControlTitlebar.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText)
            Me.Label_ControlClose.BackColor = System.Drawing.Color.Red
        Else
            sTextBrush = SystemBrushes.ControlDark  '//0.7 set color    
            Me.Label_ControlTitlebar.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlDark)
            Me.Label_ControlClose.BackColor = System.Drawing.Color.LightSalmon
        End If

        Dim sb As Pen
        Dim sd As Pen
        Dim sc As Pen
        ' sb draws the 2 px white close cross. sd draws the 2 px minimize line and the top edge of
        ' each maximize box. sc draws the 1 px remaining maximize edges.
        sb = New Pen(Brushes.White, cpad)
        sd = New Pen(sTextBrush, cpad)
        '拡大のaxis
        sc = New Pen(sTextBrush, 1)


        '閉じるボタン
        padb = Me.Label_ControlClose.Padding.Left
        padr = Me.Label_ControlClose.Padding.Right
        padt = Me.Label_ControlClose.Padding.Top
        padl = Me.Label_ControlClose.Padding.Bottom

        ' ３つのボタン中真ん中のボタン
        ppadbMA = Me.Label_ControlMaximize.Padding.Left
        ppadrMA = Me.Label_ControlMaximize.Padding.Right
        ppadtMA = Me.Label_ControlMaximize.Padding.Top
        ppadlMA = Me.Label_ControlMaximize.Padding.Bottom

        '最小化
        ppadbMI = Me.Label_ControlMinimize.Padding.Left
        ppadrMI = Me.Label_ControlMinimize.Padding.Right
        ppadtMI = Me.Label_ControlMinimize.Padding.Top
        ppadlMI = Me.Label_ControlMinimize.Padding.Bottom

        'close----------------------------------------
        G_TR = Graphics.FromImage(TR)
        G_TR.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim tr_p1 As New Point(hpad, tpad)
        Dim tr_p4 As New Point(hpad, Me.Label_ControlClose.Height - tpad)
        Dim tr_p2 As New Point(Me.Label_ControlClose.Width - hpad, tpad)
        Dim tr_p3 As New Point(Me.Label_ControlClose.Width - hpad, Me.Label_ControlClose.Height - tpad)
        ' Example: a 45x30 label with hpad 8, tpad 3 and zero padding draws lines from (8,3) to
        ' (37,27) and from (8,27) to (37,3).
        tr_p1 = New Point(tr_p1.X + padb, tr_p1.Y + padt)
        tr_p4 = New Point(tr_p4.X + padb, tr_p4.Y - padl)
        tr_p2 = New Point(tr_p2.X - padr, tr_p2.Y + padt)
        tr_p3 = New Point(tr_p3.X - padr, tr_p3.Y - padl)

        G_TR.DrawLine(sb, tr_p1, tr_p3)
        G_TR.DrawLine(sb, tr_p4, tr_p2)
        G_TR.Dispose()
        Dim oldTR As Image = Me.Label_ControlClose.Image
        Me.Label_ControlClose.Image = TR
        ' The old bitmap is disposed after the swap, so the label never references a disposed
        ' image.
        If oldTR IsNot Nothing Then oldTR.Dispose()

        'minimizebox-------------------------------- 
        G_MI = Graphics.FromImage(MI)
        G_MI.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim tr_Ipm4 As New Point(hpad, Me.Label_ControlMinimize.Height - tpad)
        Dim tr_Ipm3 As New Point(Me.Label_ControlMinimize.Width - hpad, Me.Label_ControlMinimize.Height - tpad)
        ' Both ends use the bottom padding, which keeps the minimize stroke horizontal along the
        ' lower inset.
        tr_Ipm4 = New Point(tr_Ipm4.X + ppadbMI, tr_Ipm4.Y - ppadlMI)
        tr_Ipm3 = New Point(tr_Ipm3.X - ppadrMI, tr_Ipm3.Y - ppadlMI)
        G_MI.DrawLine(sd, tr_Ipm4, tr_Ipm3)
        G_MI.Dispose()
        Dim oldMI As Image = Me.Label_ControlMinimize.Image
        Me.Label_ControlMinimize.Image = MI
        If oldMI IsNot Nothing Then oldMI.Dispose()

        'maximizebox--------------------------------
        G_MA = Graphics.FromImage(MA)
        G_MA.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim trs_pm1 As Point, trs_pm4 As Point, trs_pm2 As Point, trs_pm3 As Point
        Dim realM_P1 As Point, realM_P2 As Point, realM_P3 As Point, realM_P4 As Point, realM_P5 As Point, realM_P6 As Point
        Dim mb As Integer
        ' When maximized, two boxes are drawn offset by mb = 6. The front box sits lower-left. For
        ' the back box, only its top and right edges and two short stubs (P1 to P5, P6 to P3) are
        ' drawn, so it appears to sit behind the front box.
        If Me.WindowState = FormWindowState.Maximized Then

            mb = 6
            trs_pm1 = New Point(hpad, tpad + mb)
            trs_pm4 = New Point(hpad, Me.Label_ControlMaximize.Height - tpad)
            trs_pm2 = New Point(Me.Label_ControlMaximize.Width - hpad - mb, tpad + mb)
            trs_pm3 = New Point(Me.Label_ControlMaximize.Width - hpad - mb, Me.Label_ControlMaximize.Height - tpad)


            trs_pm1 = New Point(trs_pm1.X + ppadbMA, trs_pm1.Y)
            trs_pm4 = New Point(trs_pm4.X + ppadbMA, trs_pm4.Y - ppadlMA)
            trs_pm2 = New Point(trs_pm2.X, trs_pm2.Y)
            trs_pm3 = New Point(trs_pm3.X, trs_pm3.Y - ppadlMA)

            G_MA.DrawLine(sc, trs_pm1, trs_pm4)
            G_MA.DrawLine(sc, trs_pm4, trs_pm3)
            G_MA.DrawLine(sc, trs_pm2, trs_pm3)
            G_MA.DrawLine(sd, trs_pm1, trs_pm2)

            realM_P1 = New Point(hpad + mb, tpad)
            realM_P4 = New Point(hpad + mb, Me.Label_ControlMaximize.Height - tpad - mb)
            realM_P2 = New Point(Me.Label_ControlMaximize.Width - hpad, tpad)
            realM_P3 = New Point(Me.Label_ControlMaximize.Width - hpad, Me.Label_ControlMaximize.Height - tpad - mb)
            realM_P5 = New Point(hpad + mb, tpad + mb)
            realM_P6 = New Point(Me.Label_ControlMaximize.Width - hpad - mb, Me.Label_ControlMaximize.Height - tpad - mb)

            realM_P1 = New Point(realM_P1.X, realM_P1.Y + ppadtMA)
            realM_P4 = New Point(realM_P4.X, realM_P4.Y)
            realM_P2 = New Point(realM_P2.X - ppadrMA, realM_P2.Y + ppadtMA)
            realM_P3 = New Point(realM_P3.X - ppadrMA, realM_P3.Y)

            G_MA.DrawLine(sc, realM_P1, realM_P5)
            G_MA.DrawLine(sc, realM_P6, realM_P3)
            G_MA.DrawLine(sc, realM_P2, realM_P3)
            G_MA.DrawLine(sd, realM_P1, realM_P2)


        Else
            ' In any other state a single padded rectangle is drawn, with a thicker top edge.
            trs_pm1 = New Point(hpad, tpad)
            trs_pm4 = New Point(hpad, Me.Label_ControlMaximize.Height - tpad)
            trs_pm2 = New Point(Me.Label_ControlMaximize.Width - hpad, tpad)
            trs_pm3 = New Point(Me.Label_ControlMaximize.Width - hpad, Me.Label_ControlMaximize.Height - tpad)

            trs_pm1 = New Point(trs_pm1.X + ppadbMA, trs_pm1.Y + ppadtMA)
            trs_pm4 = New Point(trs_pm4.X + ppadbMA, trs_pm4.Y - ppadlMA)
            trs_pm2 = New Point(trs_pm2.X - ppadrMA, trs_pm2.Y + ppadtMA)
            trs_pm3 = New Point(trs_pm3.X - ppadrMA, trs_pm3.Y - ppadlMA)

            G_MA.DrawLine(sc, trs_pm1, trs_pm4)
            G_MA.DrawLine(sc, trs_pm4, trs_pm3)
            G_MA.DrawLine(sc, trs_pm2, trs_pm3)
            G_MA.DrawLine(sd, trs_pm1, trs_pm2)
        End If
        G_MA.Dispose()
        Dim oldMA As Image = Me.Label_ControlMaximize.Image
        Me.Label_ControlMaximize.Image = MA
        If oldMA IsNot Nothing Then oldMA.Dispose()

        ' Only the pens are created here. The brushes come from the shared Brushes and
        ' SystemBrushes sets and are not disposed.
        sb.Dispose() : sd.Dispose()
        sc.Dispose()
        ' Refresh repaints the form and its labels at once, so the new images show without waiting
        ' for the next paint.
        Me.Refresh()
    End Sub


#End Region

End Class
