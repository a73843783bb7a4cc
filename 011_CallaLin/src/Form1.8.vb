Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "起動時の初期設定"

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        '-- OS とスクリーン
        OSverSW = osVer()
        Win10sw = True
        ww = 7
        VistaXP = (OSverSW = "XP" Or OSverSW = "Vista")
        PMSZ = Screen.PrimaryScreen.Bounds.Size
        WASZ = Screen.PrimaryScreen.WorkingArea.Size
        MXSZ = SystemInformation.PrimaryMonitorMaximizedWindowSize
        DPT = New Point(PMSZ.Width \ 2, PMSZ.Height \ 2)
        XPT = New Point(MXSZ.Width \ 2, MXSZ.Height \ 2)
        WPT = New Point(WASZ.Width \ 2, WASZ.Height \ 2)
        ' 行と列の帯は フォームの端まで届く長さ（窓枠の最大値と同じ スクリーンの２倍）
        naga = Math.Max(PMSZ.Width, PMSZ.Height) * 2

        '-- 窓枠の大きさ（メニューの「最小値 (20x20)」「初期値 (800x300)」、設定画面の上限 スクリーンの２倍）
        WdMinSz = New Size(20, 20)
        WdIniSz = New Size(800, 300)
        WdMaxSz = New Size(PMSZ.Width * 2, PMSZ.Height * 2)
        '-- メイン画面の大きさ（設定画面の「通常の大きさ」と同じ 20 からスクリーンの大きさまで）
        Me.MinimumSize = WdMinSz
        Me.MaximumSize = PMSZ
        ' Mono はフォントによる拡大のあと MaximumSize で大きさを切り詰めないので、ここで合わせる
        Me.Size = New Size(Math.Min(Me.Width, PMSZ.Width), Math.Min(Me.Height, PMSZ.Height))

        tsWS = New ToolStripMenuItem() {ToolStripMenuItem_WS1, ToolStripMenuItem_WS2, ToolStripMenuItem_WS3,
                                        ToolStripMenuItem_WS4, ToolStripMenuItem_WS5, ToolStripMenuItem_WS6,
                                        ToolStripMenuItem_WS7, ToolStripMenuItem_WS8, ToolStripMenuItem_WS9}

        style_NonTitleBar()
        VistaXP_orLater()
        Initialized = True

        '-- 設定ファイルがない初回の値
        wdsw = True : elsw = False : wdct = 1
        chou = WdIniSz.Width : tann = WdIniSz.Height
        chou_v = chou : tann_v = tann
        tmsw = True : tbsw = Me.ShowInTaskbar : ptsw = False
        otsw = (Me.FormBorderStyle <> FormBorderStyle.None)
        mgsw = True : dmsw = False
        PCsw = True : PLsw = True
        wdcl = Color.Yellow
        curr = DPT
        optRBTpLT = True : optRBTctW = True
        optFrameHINT = True : optOptionHINT = True
        optCOLOR = PictureBox1.BackColor : optOPACITY = Me.Opacity
        ReDim settei(36)
        For i As Integer = 0 To settei.Length - 1
            settei(i) = ""
        Next
        settingsOut()

        '-- 前回の設定
        ReadSetteiXML()
        OuterFrameSett()
        OuterFrame10()

        Timer1.Enabled = tmsw
        Frame()
    End Sub

#End Region

    ''' <summary>
    ''' New Region(gp) の交互塗りつぶし（奇数回重なった所だけ残る）を、図形ごとの Xor で作ります。
    ''' Mono の libgdiplus はパスから作った Region で塗りつぶしモードを無視して全図形の和にするため、
    ''' どの環境でも同じ結果になるこの形にしています。
    ''' </summary>
    Private Shared Function AlternateRegion(gp As GraphicsPath) As Region
        Dim rgn As Region = Nothing
        Dim it As New GraphicsPathIterator(gp)
        Dim figure As New GraphicsPath
        Dim isClosed As Boolean
        Dim formBounds As RectangleF
        While it.NextSubpath(figure, isClosed) > 0
            If rgn Is Nothing Then
                rgn = New Region(figure)
                formBounds = figure.GetBounds()
            Else
                ' フォームの外にはみ出す部分（行と列の帯）は切り落としてから重ねる
                Using part As New Region(figure)
                    part.Intersect(formBounds)
                    rgn.Xor(part)
                End Using
            End If
        End While
        it.Dispose()
        figure.Dispose()
        Return rgn
    End Function

    ' PictureBox1_MouseMove / MouseUp と組になり、ドラッグの起点をそのコントロールの座標で記憶する
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        PictureBox1.MouseDown, Label_ControlTitlebar.MouseDown, Label_ControlIcon.MouseDown, _
        Panel_B.MouseDown, Panel_L.MouseDown, Panel_R.MouseDown, Panel_TR.MouseDown, Panel_TL.MouseDown
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = System.Windows.Forms.MouseButtons.Left Then
            mousePoint = New Point(e.X, e.Y)
        End If
        ' クリックした窓枠がキー操作（PictureBox1_PreviewKeyDown）を受ける
        PictureBox1.Focus()
    End Sub

End Class
