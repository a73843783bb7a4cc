' Builds the tooltip and copy text that report the window's measured size, aspect ratio, dpi,
' corner coordinates and angle or unit figures. It also handles the small UI events around that
' text: toggling the window frame, opening the conversion form, stepping the two scale factors,
' preset and list-chosen sizes, hover highlighting, and minimizing or restoring from the tray
' icon. Handlers generally end by calling KeiSoKu, F1sizeResize or MesgSet so the figures follow
' the change. The shared flags otsw, ww, OSverSW and Win10sw tie the frame code to the
' measurements: with the Windows 10 flags set and the frame shown, the form carries an extra
' border of thickness ww that is drawn by panels and subtracted before measuring.
Option Explicit On

Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'このファイルには個々で使用される関数等を入れることを基本とする。

#Region "各部の説明"
    ''' <summary>
    ''' Builds one text block, stores it in CopyText and assigns it, with prefixes, to many
    ''' tooltips. The aspect ratio reduces height and width by their greatest common divisor. For
    ''' example, height 600 and width 800 share 200 and give "4:3". For 601×800, GetMaxDev returns
    ''' 0, so the raw "800:601" is shown.
    ''' </summary>
    Private Sub MesgSet()
        '吹き出し（ツールチップ）の内容を設定する
        Dim i, j, iW, iH As Integer     '確実に整数値のみで扱われる値
        Dim dd As Single                '比を測る際などに用いられる中間結果
        Dim l As Integer                '最大公約数を求める為だけに使用
        Dim f1, f2, f3, f4, f5, f6, f7, f8, f9 As String    '吹き出し（ツールチップ）の設定に用いる
        Dim dgr, fun As Integer         '角度の度分秒（水平側）
        Dim sbyo As Double              '角度の度分秒: 秒（小数点以下を含む）
        Dim dgr2, fun2 As Integer       '角度の度分秒（垂直側）
        Dim sbyo2 As Double             '角度の度分秒: 秒（小数点以下を含む）
        Dim sdgr As Double              '垂直側の角度
        Dim siTnI, siTnU As String      'コピー用: 表示中の文字列と対角線
        Dim siMnU As String             'コピー用: 面積
        Dim dmsh As Boolean             'Win10 対策

        dmsh = False
        ' When this condition holds, the outer size includes the border OuterFrame added (ww twice
        ' across, once down), so it is removed here to measure the inner area; OuterFrame10 uses
        ' the same condition for its panels.
        If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then dmsh = True

        i = Me.Height
        If dmsh Then i = Me.Height - ww
        j = Me.Width
        If dmsh Then j = Me.Width - ww - ww
        l = GetMaxDev({i, j})
        iH = 1
        iW = 1
        If l <> 0 Then
            ' l divides both sizes exactly, so these divisions are whole even though "/" produces
            ' a floating value that is converted back to Integer.
            iH = i / l
            iW = j / l
        Else
            iH = i
            iW = j
        End If
        dd = 0
        ' Larger side over smaller side; for example 600 and 800 give 1.333.
        If i > j Then dd = i / j Else dd = j / i   '常に1以上
        f5 = i.ToString
        f6 = j.ToString
        ' Left-pads the shorter number so the tooltip rows line up; with equal lengths the Else
        ' branch pads to its own length and changes nothing. The dpi pair and the PMSZ pair below
        ' are treated the same way.
        If 0 < f6.Length - f5.Length Then f5 = f5.PadLeft(f6.Length) Else f6 = f6.PadLeft(f5.Length)
        f7 = gX.ToString
        f8 = gY.ToString
        If 0 < f8.Length - f7.Length Then f7 = f7.PadLeft(f8.Length) Else f8 = f8.PadLeft(f7.Length)
        f3 = PMSZ.Height.ToString
        f4 = PMSZ.Width.ToString
        If 0 < f4.Length - f3.Length Then f3 = f3.PadLeft(f4.Length) Else f4 = f4.PadLeft(f3.Length)
#End Region

        f1 = ""
        If CheckBox_Center.Checked = False Then f1 = "画面移動：ドラッグ操作／alt+矢印キー" & vbCrLf

        ' The vertical-side angle is the complement of kakudoH; for example 30 gives 60.
        sdgr = 90 - kakudoH

#Region "角度の度分秒を求める"

        dgr = 0
        fun = 0
        sbyo = 0
        dgr2 = 0
        fun2 = 0
        sbyo2 = 0
        DoFunByou(kakudoH, dgr, fun, sbyo)
        DoFunByou(sdgr, dgr2, fun2, sbyo2)

#End Region

        f2 = "縦横比: [" & dd.ToString("F3") & "] ; アスペクト比: [" & iW.ToString & ":" & iH.ToString & "]"
#Region "換算表"

        f9 = "角度(仰角): " & kakudoH.ToString("F3") & "°"

        '対角線（コピー用文字列）
        siTnI = "" : siTnU = ""

        '面積（コピー用文字列）
        siMnU = ""

        ' Angle mode reports both angles in decimal degrees, degrees-minutes-seconds and radians,
        ' plus the pixel diagonal TAIKAKU1. The other mode uses Label2, TAIKAKU2 and MENSEKI2 in
        ' the chosen unit, so siMnU stays empty in angle mode.
        If RadioButton_angle.Checked = True Then
            '角度指定の場合
            f9 = "角度: " & kakudoH.ToString("F6") & "° (水平側=仰角) / (垂直側=俯角(伏角)) " & sdgr.ToString("F6") & "°" & vbCrLf & _
                "(度分秒): " & dgr.ToString() & "°" & fun.ToString() & "′" & sbyo.ToString("F3") & "″ / " & dgr2.ToString() & "°" & fun2.ToString() & "′" & sbyo2.ToString("F3") & "″" & vbCrLf & _
                "(ラジアン): " & ToRadian(kakudoH).ToString("F3") & " rad / " & ToRadian(sdgr).ToString("F3") & " rad"
            siTnI = Label1.Text & vbCrLf
            'コピー用
            siTnU = "対角線: " & TAIKAKU1.ToString & " px" & vbCrLf
        Else
            '単位等指定の場合
            siTnI = Label2.Text & vbCrLf

            '単位等のミリ系からインチ系へ置換
            '本来、単位ごとに換算式を求めて入力すべきだが、手抜き
            If siTnI.Contains("in") Then siTnI = siTnI.Replace("in", "インチ")

            'コピー用
            '単位から面積の単位への置換え
            Dim temp, temA As String
            temp = TANNI
            If temp.Contains("in") Then temp = temp.Replace("in", "インチ")
            temA = temp
            ' Select Case True runs only the first case whose test is True, so "インチ" wins over the
            ' later units. A unit that matches none keeps its length name for the area.
            Select Case True
                Case temA.Contains("インチ")
                    temA = temA.Replace("インチ", "平方インチ")
                Case temA.Contains("寸")
                    temA = temA.Replace("寸", "平方寸")
                Case temA.Contains("cm")
                    temA = temA.Replace("cm", "cm²")
                Case temA.Contains("px")
                    temA = temA.Replace("px", "(px²)")
            End Select
            ' For example, TANNI "cm" with TAIKAKU2 12.345 gives "対角線: 12.345cm", and the area
            ' line ends in "cm²".
            siTnU = "対角線: " & TAIKAKU2.ToString("F3") & temp & vbCrLf
            siMnU = vbCrLf & "面積: " & MENSEKI2.ToString("F3") & temA
        End If
        ' The order is the measurement line, the diagonal, the aspect line, the angle text and
        ' then the area; every tooltip below reuses this text.
        CopyText = siTnI & siTnU & f2 & vbCrLf & f9 & siMnU
#End Region

        ' Only Label1's tooltip adds the dpi rows (gY down, gX across), the measured size against
        ' PMSZ, and the four corners taken from the form bounds.
        ToolTip1.SetToolTip(Label1, f1 & "右クリックから機能選択" & vbCrLf & CopyText & vbCrLf &
                            "●追加情報（dpi = dot per inch）" & vbCrLf &
                            "縦: " & f8 & " dpi ;【 " & f5 & " px 】/ " & f3 & " px" & vbCrLf &
                            "横: " & f7 & " dpi ;【 " & f6 & " px 】/ " & f4 & " px" & vbCrLf &
                            "　左上: (X=" & Me.Left.ToString & ", Y=" & Me.Top.ToString & ")　右上: (X=" & Me.Right.ToString & ", Y=" & Me.Top.ToString & ")" & vbCrLf &
                            "　左下: (X=" & Me.Left.ToString & ", Y=" & Me.Bottom.ToString & ")　右下: (X=" & Me.Right.ToString & ", Y=" & Me.Bottom.ToString & ")"
        )
        ' Reads back the tooltip just set on Label1, so it must stay after that call. f6 is reused
        ' here only as scratch text.
        f6 = "外周部クリックで外枠切り替え" & vbCrLf & ToolTip1.GetToolTip(Label1)
        ToolTip1.SetToolTip(Label_dummyL, f6)
        ToolTip1.SetToolTip(Label_dummyR, f6)
        ToolTip1.SetToolTip(Label_dummyT, f6)
        ToolTip1.SetToolTip(Label_dummyB, f6)

        f6 = "中央部クリックで換算表の表示／非表示" & vbCrLf & ToolTip1.GetToolTip(Label1)
        ToolTip1.SetToolTip(Label_dummyC, f6)

        f9 = f1 & "右クリックから機能選択" & vbCrLf & CopyText
        ToolTip1.SetToolTip(Me, f9)
        ToolTip1.SetToolTip(Label2, f9)
        ToolTip1.SetToolTip(TableLayoutPanel1, f9)
        ToolTip1.SetToolTip(TableLayoutPanel2, f9)
        ToolTip1.SetToolTip(TableLayoutPanel_Base, f9)
        ToolTip1.SetToolTip(TableLayoutPanel_Control, f9)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Splits decimal degrees through the ByRef outputs. For 30.5125, Floor gives 30 degrees;
    ''' 0.5125×60 = 30.75 gives 30 minutes; 0.75×60 = 45 seconds. Because Floor rounds down, -0.5
    ''' becomes -1 degree and 30 minutes.
    ''' </summary>
    Private Sub DoFunByou(ByVal kakudo As Double, ByRef Kaku As Integer, ByRef Funn As Integer, ByRef Byou As Double)
        If kakudo = 0 Then
            Kaku = 0
            Funn = 0
            Byou = 0
            Exit Sub
        End If
        Kaku = Floor(kakudo)
        kakudo = (kakudo - Kaku) * 60
        Funn = Floor(kakudo)
        kakudo = (kakudo - Funn) * 60
        Byou = kakudo
    End Sub

#Region "関連機能"
    Private Shared Function ToRadian(ByVal Degrees As Double) As Double
        Return PI / 180 * Degrees
    End Function

#End Region

#Region "対象のフォームが復活した時に"
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As EventArgs)   '対象のフォームがアクティブになった時

    End Sub
#End Region

#Region "枠の表示／非表示"
    ''' <summary>
    ''' Toggles the native frame while the form is hidden, then shows it again after repainting. In
    ''' Normal state with the Windows 10 flags, showing the frame widens the form by 2×ww, makes it
    ''' taller by ww and moves it ww to the left. Hiding the frame reverses all three, so the inner
    ''' area stays in place on screen. A maximized form always becomes borderless. otsw records the
    ''' choice for MesgSet, OuterFrame10 and OuterFrameSett.
    ''' </summary>
    Public Sub OuterFrame()

        Me.Visible = False

        If Me.WindowState = FormWindowState.Normal Then
            Dim s1 As String = ""
            Dim sz1 As System.Drawing.Size
            sz1 = Me.Size
            If FormBorderStyle() = FormBorderStyle.None Then  '表示
                FormBorderStyle = FormBorderStyle.Sizable
                otsw = True        '最大化時の復元可否判定用
                If OSverSW = "10" And Win10sw = True Then
                    s1 = "A"
                    sz1 = New Size(sz1.Width + ww * 2, sz1.Height + ww)
                End If
            Else                                            '非表示
                FormBorderStyle = FormBorderStyle.None
                otsw = False       '最大化時の復元否判定用
                If OSverSW = "10" And Win10sw = True Then
                    s1 = "B"
                    sz1 = New Size(sz1.Width - ww * 2, sz1.Height - ww)
                End If
            End If
            Me.Size = sz1

            If OSverSW = "10" And Win10sw = True Then
                If s1 = "A" Then
                    Me.Location = New Point(Me.Location.X - ww, Me.Location.Y)
                Else
                    Me.Location = New Point(Me.Location.X + ww, Me.Location.Y)
                End If
            End If

        ElseIf Me.WindowState = FormWindowState.Maximized Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

        ' Runs after the size change so the border panels, the KeiSoKu figures and TableLayout all
        ' match the new state.
        OuterFrame10()

        KeiSoKu()       '吹き出し（ツールチップ）の内容を設定する

        TableLayout()

        Me.Refresh()
        Me.Visible = True
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Shows the bottom, left and right panels at thickness ww only under the same condition
    ''' MesgSet uses. In every other case, including maximized and frameless, they are hidden.
    ''' </summary>
    Private Sub OuterFrame10()
        '外枠を擬似描画
        If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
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

    ''' <summary>
    ''' Re-applies the border style for the current state, taken from otsw when not maximized.
    ''' Unlike OuterFrame, it changes neither size nor position.
    ''' </summary>
    Public Sub OuterFrameSett()
        '非最大化状態でのオリジナルフレームの設定 
        '主に最大化状態からの復帰の場合を想定
        If Me.WindowState = FormWindowState.Maximized Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Else
            If otsw Then    'オリジナルフレーム表示中
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Else
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        End If

        LocationSizeHolder()    '自前処理
    End Sub

    Private Sub Label_dummyW_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_dummyL.Click, Label_dummyR.Click, Label_dummyT.Click, Label_dummyB.Click
        mousePoint = New Point(-1, -1)  'トリガーのリセット
        OuterFrame()
    End Sub

    ''' <summary>
    ''' Tints Panel1 while the pointer is over any of the four edge areas; the leave handler clears
    ''' the tint.
    ''' </summary>
    Private Sub Label_dummyW_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Label_dummyL.MouseEnter, Label_dummyR.MouseEnter, Label_dummyT.MouseEnter, Label_dummyB.MouseEnter
        Panel1.BackColor = Color.FromKnownColor(KnownColor.AppWorkspace)
        Panel1.Refresh()
    End Sub

    Private Sub Label_dummyW_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Label_dummyL.MouseLeave, Label_dummyR.MouseLeave, Label_dummyT.MouseLeave, Label_dummyB.MouseLeave
        Panel1.BackColor = Color.Transparent
        Panel1.Refresh()
    End Sub
#End Region

#Region "換算表"
    Private Sub Label_dummyC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_dummyC.Click
        mousePoint = New Point(-1, -1)  'トリガーのリセット
        KANSANHYOU()
    End Sub

    ''' <summary>
    ''' Returns early while Cancelled is set. Form2 is shown only the first time, tracked by
    ''' F2Available, and later calls only activate it. TopMost is cleared first so this form does
    ''' not stay above Form2.
    ''' </summary>
    Private Sub KANSANHYOU()
        If Cancelled = True Then Exit Sub
        TopMost = False
        If F2Available = False Then
            Form2.Show()        '換算表用フォームを生成
            F2Available = True
        End If
        Form2.Activate()    '換算表用フォームをアクティブにする
        Me.Refresh()
    End Sub

    Private Sub Label_dummyC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Label_dummyC.MouseEnter
        ' On hover the center image is images(2), and images(0) otherwise. Invalidate queues a
        ' repaint of TableLayoutPanel3 so the new currentImage is drawn.
        currentImage = images(2)
        TableLayoutPanel3.Invalidate()
    End Sub

    Private Sub Label_dummyC_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Label_dummyC.MouseLeave
        currentImage = images(0)
        TableLayoutPanel3.Invalidate()
    End Sub
#End Region

#Region "倍率変更"
    ''' <summary>
    ''' The step buttons below change Value, so they reach KeiSoKu through this handler.
    ''' </summary>
    Private Sub NumericUpDownS_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged
        KeiSoKu()
    End Sub

    ''' <summary>
    ''' Warns only after initialization and only while CheckBox_Scale is checked, when the product
    ''' of the two factors is below 0.4. For example, 0.5×0.7 = 0.35 warns, while 0.5×0.8 = 0.4 does
    ''' not.
    ''' </summary>
    Private Sub MesgSafety()
        If Initialized = False Then Exit Sub
        Dim dd As Single
        If CheckBox_Scale.Checked = True Then
            dd = NumericUpDown1.Value * NumericUpDown2.Value
            If 0.4F > dd Then
                MessageBox.Show("倍率の積が 0.4 を下回っています。" & vbCrLf & vbCrLf _
                    & "細かすぎる目盛りの描画はシステムの負荷を高めます。" & vbCrLf & vbCrLf _
                    & "特に必要でなければ「目盛り描画」のチェックを外して" & vbCrLf _
                    & "システムの負荷を下げることをお勧めします。", Application.ProductName & " : 安全のための勧告",
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub
#End Region

#Region "画面サイズ変更"
    ''' <summary>
    ''' Each preset sets the target width and height (500×300 here), resizes through F1sizeResize
    ''' and then centers the form; the matching menu item shares the handler.
    ''' </summary>
    Private Sub Label_AS43_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_AS43.Click, ToolStripMenuItem_SizeInit.Click
        optNUMszW = 500
        optNUMszH = 300
        F1sizeResize()
        CenterPositioning()
        Me.Refresh()
    End Sub

    Private Sub Label_VGA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_VGA.Click, ToolStripMenuItem_SizeVGA.Click
        optNUMszW = 640
        optNUMszH = 480
        F1sizeResize()
        CenterPositioning()
        Me.Refresh()
    End Sub

    Private Sub Label_XGA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_XGA.Click, ToolStripMenuItem_SizeXGA.Click
        optNUMszW = 1024
        optNUMszH = 768
        F1sizeResize()
        CenterPositioning()
        Me.Refresh()
    End Sub

    Private Sub Label_WXGA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_WXGA.Click, ToolStripMenuItem_SizeWXGA.Click
        optNUMszW = 1280
        optNUMszH = 800
        F1sizeResize()
        CenterPositioning()
        Me.Refresh()
    End Sub
#End Region

#Region "吹き出し（ツールチップ）テンポラリ"
    Private Sub Label_ButtonS_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Label_Reset1.MouseEnter, Label_Reset2.MouseEnter, _
        Label_XGA.MouseEnter, Label_WXGA.MouseEnter, Label_AS43.MouseEnter, Label_VGA.MouseEnter, _
        Label_Plus1.MouseEnter, Label_Minus1.MouseEnter, _
        Label_Change.MouseEnter,
        Label_Plus1000.MouseEnter, Label_Plus100.MouseEnter, Label_Plus10.MouseEnter, _
        Label_Minus1000.MouseEnter, Label_Minus100.MouseEnter, Label_Minus10.MouseEnter
        Dim s1 As Label
        ' The sender is cast to Label, so only Label controls can be listed in these Handles
        ' clauses.
        s1 = sender
        s1.BackColor = Color.FromKnownColor(KnownColor.ButtonHighlight)
        s1.Refresh()
    End Sub

    Private Sub Label_ButtonS_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Label_Reset1.MouseLeave, Label_Reset2.MouseLeave, _
        Label_XGA.MouseLeave, Label_WXGA.MouseLeave, Label_AS43.MouseLeave, Label_VGA.MouseLeave, _
        Label_Plus1.MouseLeave, Label_Minus1.MouseLeave, _
        Label_Change.MouseLeave,
        Label_Plus1000.MouseLeave, Label_Plus100.MouseLeave, Label_Plus10.MouseLeave, _
        Label_Minus1000.MouseLeave, Label_Minus100.MouseLeave, Label_Minus10.MouseLeave
        Dim s1 As Label
        s1 = sender
        s1.BackColor = Color.Transparent
        s1.Refresh()
    End Sub

    Private Sub Label_UpDownS_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Label_upT.MouseEnter, Label_dnT.MouseEnter, _
        Label_upB.MouseEnter, Label_dnB.MouseEnter, _
        Label_upL.MouseEnter, Label_dnL.MouseEnter, _
        Label_upR.MouseEnter, Label_dnR.MouseEnter, _
        Label_Center.MouseEnter, _
        Label_mvTL.MouseEnter, Label_mvT.MouseEnter, Label_mvTR.MouseEnter, _
        Label_mvL.MouseEnter, Label_mvR.MouseEnter, _
        Label_mvBL.MouseEnter, Label_mvB.MouseEnter, Label_mvBR.MouseEnter

        Dim s1 As Label
        s1 = sender
        s1.BackColor = Color.FromKnownColor(KnownColor.ButtonHighlight)
        s1.Refresh()
    End Sub
    Private Sub Label_UpDownS_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Label_upT.MouseLeave, Label_dnT.MouseLeave, _
        Label_upB.MouseLeave, Label_dnB.MouseLeave, _
        Label_upL.MouseLeave, Label_dnL.MouseLeave, _
        Label_upR.MouseLeave, Label_dnR.MouseLeave, _
        Label_Center.MouseLeave, _
        Label_mvTL.MouseLeave, Label_mvT.MouseLeave, Label_mvTR.MouseLeave, _
        Label_mvL.MouseLeave, Label_mvR.MouseLeave, _
        Label_mvBL.MouseLeave, Label_mvB.MouseLeave, Label_mvBR.MouseLeave

        Dim s1 As Label
        s1 = sender
        ' This group returns to ControlLight, while the button group above returns to Transparent.
        s1.BackColor = Color.FromKnownColor(KnownColor.ControlLight)
        s1.Refresh()
    End Sub

#End Region

#Region "コントロールパネル"
    ''' <summary>
    ''' A step that would pass Maximum or Minimum is dropped rather than clamped. For example, at
    ''' 9.95 with a maximum of 10, a +1 click does nothing. The sibling handlers step by 0.1 and
    ''' 0.01, and NumericUpDown2 steps only by 1.
    ''' </summary>
    Private Sub Label_Plus1000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Plus1000.Click
        Dim n As Single
        n = CSng(NumericUpDown1.Value) + 1
        If n <= NumericUpDown1.Maximum Then NumericUpDown1.Value = n
    End Sub

    Private Sub Label_Plus100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Plus100.Click
        Dim n As Single
        n = CSng(NumericUpDown1.Value) + 0.1F
        If n <= NumericUpDown1.Maximum Then NumericUpDown1.Value = n
    End Sub

    Private Sub Label_Plus10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Plus10.Click
        Dim n As Single
        n = CSng(NumericUpDown1.Value) + 0.01F
        If n <= NumericUpDown1.Maximum Then NumericUpDown1.Value = n
    End Sub

    Private Sub Label_Minus1000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Minus1000.Click
        Dim n As Single
        n = CSng(NumericUpDown1.Value) - 1
        If n >= NumericUpDown1.Minimum Then NumericUpDown1.Value = n
    End Sub

    Private Sub Label_Minus100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Minus100.Click
        Dim n As Single
        n = CSng(NumericUpDown1.Value) - 0.1F
        If n >= NumericUpDown1.Minimum Then NumericUpDown1.Value = n
    End Sub

    Private Sub Label_Minus10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Minus10.Click
        Dim n As Single
        n = CSng(NumericUpDown1.Value) - 0.01F
        If n >= NumericUpDown1.Minimum Then NumericUpDown1.Value = n
    End Sub

    Private Sub Label_Plus1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Plus1.Click
        Dim n As Single
        n = CSng(NumericUpDown2.Value) + 1
        If n <= NumericUpDown2.Maximum Then NumericUpDown2.Value = n
    End Sub

    Private Sub Label_Minus1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Minus1.Click
        Dim n As Single
        n = CSng(NumericUpDown2.Value) - 1
        If n >= NumericUpDown2.Minimum Then NumericUpDown2.Value = n
    End Sub

    Private Sub Label_Reset1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Reset1.Click
        ' ValueChanged, and with it KeiSoKu, fires only if the value was not already 1.
        NumericUpDown1.Value = 1
    End Sub

    Private Sub Label_Reset2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Reset2.Click
        NumericUpDown2.Value = 1
    End Sub

    Private Sub CheckBox_Option_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Option.CheckedChanged
        OptionControl() '選択可能項目の表示と吹き出し（ツールチップ）
        KeiSoKu()       '吹き出し（ツールチップ）の内容を設定する
    End Sub

    ''' <summary>
    ''' Shows or hides the settings and format panels and rewrites the four diagonal tooltips. The
    ''' note about scale direction is appended only in unit mode with CheckBox_Scale checked.
    ''' </summary>
    Private Sub OptionControl()
        If CheckBox_Option.Checked = True Then
            TableLayoutPanel_Settings.Visible = True
            TableLayoutPanel_Formats.Visible = True
        Else
            TableLayoutPanel_Settings.Visible = False
            TableLayoutPanel_Formats.Visible = False
        End If

        Dim s1, s2, s3, s4, s5 As String
        s1 = "赤い対角線を、左上隅から右下隅へ引きます。"    'RadioButton_TL
        s2 = "赤い対角線を、右上隅から左下隅へ引きます。"    'RadioButton_TR
        s3 = "赤い対角線を、左下隅から右上隅へ引きます。"    'RadioButton_BL
        s4 = "赤い対角線を、右下隅から左上隅へ引きます。"    'RadioButton_BR
        s5 = ""
        If RadioButton_angle.Checked = False And CheckBox_Scale.Checked = True Then
            s5 = vbCrLf &
            "（縦横の目盛りは、赤い対角線で２つに分かれる両側の" & vbCrLf &
            "　直角三角形の直角が始点で、斜辺(対角線)の隅が終点です。" & vbCrLf &
            "　対角線を切り替えれば、目盛りの方向も切り替わります。）" & vbCrLf &
            "（目盛りの方向は、始点付近の赤い矢印でも示しています。" & vbCrLf &
            "　矢印は方向のみを示し、始点からはズラして表示しています。）"
        End If
        ToolTip1.SetToolTip(RadioButton_TL, s1 & s5)
        ToolTip1.SetToolTip(RadioButton_TR, s2 & s5)
        ToolTip1.SetToolTip(RadioButton_BL, s3 & s5)
        ToolTip1.SetToolTip(RadioButton_BR, s4 & s5)
        Me.Refresh()

    End Sub

    Private Sub CheckBox_ExtraS_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Scale.CheckedChanged, CheckBox_Extra.CheckedChanged, CheckBox_pixelX.CheckedChanged
        KeiSoKu()       '吹き出し（ツールチップ）の内容を設定する
    End Sub
#End Region

#Region "NotifyIcon1をクリックする"
    Private Sub NotifyIcon1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NotifyIcon1.MouseDown
        ' A left click toggles the form: a hidden or minimized form is restored, and otherwise the
        ' form is minimized and the handler returns.
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If Me.Visible = False Or Me.WindowState = FormWindowState.Minimized Then
                f1_ReShow_proc()
            Else
                f1_Minimize_proc(False)
                Exit Sub
            End If
            Me.Visible = True
            If F2Available = True Then
                If TopMost = False Then
                    TopMost = True
                    TopMost = False
                End If
            End If
            Me.Refresh()
            Activate()
        End If
    End Sub
#End Region

#Region "フォームを最小化・復元する"
    ''' <summary>
    ''' Records whether the form was maximized so f1_ReShow_proc can restore the same state; a
    ''' Normal form also saves its bounds. With VistaXP False the form is minimized. Otherwise it is
    ''' hidden, and a notice is shown the first time. Cancel leaves the form visible and
    ''' MinimumFirst unset, so the notice appears again next time.
    ''' </summary>
    Public Sub f1_Minimize_proc(ByVal sw As Boolean)


        '最小化状態保存用（WindowStateプロパティプロパティの状態でよい）
        Select Case Me.WindowState
            Case FormWindowState.Maximized
                beforeMinimizeStateMax = True
            Case FormWindowState.Normal
                beforeMinimizeStateMax = False
                LocationSizeHolder()    '最大化状態からの復帰に備えて
        End Select

        If VistaXP = False Then
            '最小化（XP以降）
            Me.WindowState = FormWindowState.Minimized
        Else
            '最小化（XP以前）
            Dim s1 As String
            s1 = "メイン画面の大きさに［最小化］が選択されました。" & vbCrLf & vbCrLf &
            "現状では画面最下段のタスクバー領域に当アプリの表示がないため" & vbCrLf &
            "毎回初回のみ 本メッセージが表示されており" & vbCrLf &
            "下で［ＯＫ］を押した後に最小化されます。" & vbCrLf & vbCrLf &
            "通常の大きさに戻すには、画面右下側のタスクトレイ内にある" & vbCrLf &
            "当アプリのアイコンをクリックしてください。" & vbCrLf & vbCrLf &
            "（タスクトレイ内のアイコンで［右クリック］した場合には" & vbCrLf &
            "　再表示以外の機能も利用できるようになっています。）"
            If MinimumFirst = False Then
                Activate()
                If sw = True Then s1 = s1 & vbCrLf &
                                "（［換算表］からは、［定規］ボタンでも再表示できます。）"
                Dim i2 As DialogResult
                i2 = MessageBox.Show(s1, Application.ProductName & " : 初回［最小化］時の注意事項",
                                        MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                If i2 = Windows.Forms.DialogResult.Cancel Then Exit Sub
                MinimumFirst = True
            End If
            TopMost = False
            Me.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Restores through size_MaximizeFromMin or size_Normalize according to the state saved at
    ''' minimize time, then leaves the form visible and topmost.
    ''' </summary>
    Public Sub f1_ReShow_proc()
        If beforeMinimizeStateMax = True Then
            size_MaximizeFromMin()
        Else
            size_Normalize()
        End If
        Me.Visible = True
        TopMost = True
    End Sub
#End Region

#Region "数学関連"
    ''' <summary>
    ''' Euclid's algorithm by remainders. For GCM(12, 18), the values are swapped to 18 and 12. Then
    ''' 18 Mod 12 = 6 and 12 Mod 6 = 0, and c0 holds the last divisor, 6. If the smaller argument is
    ''' 0, the loop never runs and 0 is returned.
    ''' </summary>
    Public Function GCM(ByVal a As Integer, ByVal b As Integer) As Integer
        'ユークリッドの互除法による最大公約数を求める
        'a b はそれぞれ求める対象の値
        Dim c As Integer
        Dim c0 As Integer
        If a < b Then
            c = a
            a = b
            b = c
        Else
            c = b
        End If
        While c <> 0
            c = a Mod b
            a = b
            c0 = b
            b = c
        End While
        GCM = c0
    End Function

    ''' <summary>
    ''' Finds the GCD of any number of values by repeated subtraction, with x carrying the running
    ''' divisor into each next element. For {600, 800}: 800−600 = 200, 600−200 = 400, 400−200 = 200,
    ''' giving 200. Once the divisor reaches 1, the result is 0, which MesgSet treats as no common
    ''' factor. With a single element, that element is returned as is.
    ''' </summary>
    Public Function GetMaxDev(ByVal BaseValue() As Long) As Long
        '最大公約数を求める。
        'ByVal BaseValue() はユークリッドの互除法で最大公約数を求める対象となる値の集合（１次元固定）とし、値が２つとは限らない
        'その為に  ByVal BaseValue() に複数の整数を入れ複数の整数の最大公約数を求めます

        Dim u As Long
        Dim i As Long
        Dim x, y As Long
        u = UBound(BaseValue)

        x = BaseValue(0)
        For i = 0 To u - 1
            y = BaseValue(i + 1)
            Do Until x = y
                If x > y Then
                    x = x - y
                Else
                    y = y - x
                End If
            Loop
            If x = 1 Then Return 0
        Next
        Return x
    End Function
#End Region

#Region "設定用コンボボックス"
    Private Sub ComboBox1_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.MouseHover
        cbx1_mesg()
    End Sub

    Private Sub ComboBoxS_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox2.MouseHover, ComboBox3.MouseHover, ComboBox4.MouseHover
        Dim cb1 As ComboBox
        cb1 = sender
        cbxS_mesg(cb1)
    End Sub

    ''' <summary>
    ''' Index 0 and items starting with "-" count as no selection. Otherwise the text between the
    ''' first character and the character before the first space is parsed as width×height. For
    ''' example, "[640×480] VGA" yields 640 and 480, which are compared with the form's outer Width
    ''' and Height.
    ''' </summary>
    Private Sub cbx1_mesg()

        'ComboBox1の選択状態の内容を一応チェックして吹き出し（ツールチップ）に表示させることにする
        '選択中の項目を再選択で期待動作になるかは、今後OSの挙動を追っていくこととする

        Dim cb1 As ComboBox = ComboBox1
        Dim s1 As String = "既定の代表的な画面サイズを、一覧から選択できます。"
        If cb1.SelectedIndex = 0 Then
            s1 = s1 & vbCrLf & "（現在は項目が選択されていません。）"
        Else
            '選択項目そのまま
            Dim s2 As String
            s2 = cb1.SelectedItem

            If s2.StartsWith("-") Then
                'カテゴリーだった場合
                s1 = s1 & vbCrLf & "（現在は項目が選択されていません。）"
            Else
                'カテゴリー以外の場合
                s1 = s1 & vbCrLf & "現在選択中の項目（画面サイズ）：" & vbCrLf & s2

                s2 = s2.Substring(1, s2.IndexOf(" ") - 2)

                Dim n As Integer = s2.IndexOf("×")
                Dim n1 As Integer = s2.Substring(0, n)
                Dim n2 As Integer = s2.Substring(n + 1, s2.Length - n - 1)

                If n1 = Me.Width And n2 = Me.Height Then
                    s1 = s1 & vbCrLf & "（現在はこのサイズになっています。）"
                Else
                    s1 = s1 & vbCrLf & "（現在はこのサイズではありません。）"
                End If
            End If
        End If

        ToolTip1.SetToolTip(cb1, s1)

    End Sub

    Private Sub cbxS_mesg(ByVal CBX As ComboBox)
        'ComboBox2/ComboBox3/ComboBox4の選択状態の内容を一応チェックして吹き出し（ツールチップ）に表示させることにする
        '選択中の項目を再選択で期待動作になるかは、今後OSの挙動を追っていくこととする

        Dim s0, s1 As String
        Dim s2 As String = ""

        ' The suffix is chosen by comparing control names. The item text is shown as is, without
        ' parsing.
        Select Case CBX.Name
            Case ComboBox2.Name
                s2 = "（ミリ系）[1.414≒√2]"
            Case ComboBox3.Name
                s2 = "（その他ミリ系）"
            Case ComboBox4.Name
                s2 = "（インチ系）"

        End Select

        s0 = "既定の定形用紙等のサイズを、一覧から選択できます。"
        If CBX.SelectedIndex = 0 Then
            s0 = s0 & vbCrLf & "（現在は項目が選択されていません。）"
        Else
            s1 = CBX.SelectedItem

            s0 = s0 & vbCrLf & "現在選択中の項目" & s2 & "：" & vbCrLf & s1

        End If

        ToolTip1.SetToolTip(CBX, s0)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Skipped until Initialized is set. The item is parsed as in cbx1_mesg and then fitted to
        ' PMSZ: an item that fits is used as given. An item that fits only when rotated is swapped
        ' after a notice. If neither fits, only the Hand sound plays. For example, with PMSZ 1080
        ' wide and 1920 high, 1920×1080 fails as given but fits swapped, giving 1080×1920.
        If Initialized = False Then Exit Sub
        Dim s1 As String
        Dim n As Integer
        Dim n1 As Integer
        Dim n2 As Integer

        Dim cb1 As ComboBox
        cb1 = sender

        cbx1_mesg()

        If cb1.SelectedIndex = 0 Then Exit Sub

        s1 = cb1.SelectedItem

        If s1.StartsWith("-") Then Exit Sub

        s1 = s1.Substring(1, s1.IndexOf(" ") - 2)   '大きさだけを取り出す
        n = s1.IndexOf("×")                         'フォーマット用の文字の位置
        n1 = s1.Substring(0, n)                     '水平サイズ
        n2 = s1.Substring(n + 1, s1.Length - n - 1) '垂直サイズ

        If n1 > PMSZ.Width Or n2 > PMSZ.Height Then
            If n2 > PMSZ.Width Or n1 > PMSZ.Height Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Hand)
            Else
                MessageBox.Show("只今の選択は、画面サイズの制約により" & vbCrLf & "縦と横とを入れ替えて表示されます。",
                Application.ProductName & " : 画面サイズの制約", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                optNUMszW = n2
                optNUMszH = n1
                F1sizeResize()
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
            End If
        Else
            optNUMszW = n1
            optNUMszH = n2
            F1sizeResize()
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)
        End If
        ' Reached after any real item, including one that fits neither way, so centering and
        ' MesgSet always run.
        CenterPositioning()
        Me.Refresh()
        MesgSet()
    End Sub
#End Region

End Class
