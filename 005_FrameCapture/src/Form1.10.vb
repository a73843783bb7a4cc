Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '起動時の準備
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        myAppFolder = Application.StartupPath

        '４面のコントロールの組
        RB1s = New RadioButton() {RB_bmp1, RB_gif1, RB_jpg1, RB_png1, RB_tif1}
        RB2s = New RadioButton() {RB_bmp2, RB_gif2, RB_jpg2, RB_png2, RB_tif2}
        RB3s = New RadioButton() {RB_bmp3, RB_gif3, RB_jpg3, RB_png3, RB_tif3}
        RB4s = New RadioButton() {RB_bmp4, RB_gif4, RB_jpg4, RB_png4, RB_tif4}
        LBFPs = New Label() {LabelFolderPath1, LabelFolderPath2, LabelFolderPath3, LabelFolderPath4}
        TBFNs = New TextBox() {TextBoxFileName1, TextBoxFileName2, TextBoxFileName3, TextBoxFileName4}
        TBNBs = New TextBox() {TextBoxNumbering1, TextBoxNumbering2, TextBoxNumbering3, TextBoxNumbering4}
        NMUDKs = New NumericUpDown() {NumericUpDownKeta1, NumericUpDownKeta2, NumericUpDownKeta3, NumericUpDownKeta4}
        NMUDSs = New NumericUpDown() {NumericUpDownSec1, NumericUpDownSec2, NumericUpDownSec3, NumericUpDownSec4}

        'Windows 7 / Vista / XP は標準のタイトルバー
        sw_SevenVistaXP = Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version < New Version(6, 2)
        style_SevenVistaXP()

        'サウンド
        soundDIR = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "Media")
        SoundSW = System.IO.Directory.Exists(soundDIR)

        '画面の大きさと中央
        PMSZ = Screen.PrimaryScreen.Bounds.Size
        DPT = New Point(PMSZ.Width \ 2, PMSZ.Height \ 2)
        MXSZ = SystemInformation.PrimaryMonitorMaximizedWindowSize
        XPT = New Point(MXSZ.Width \ 2, MXSZ.Height \ 2)
        WASZ = Screen.PrimaryScreen.WorkingArea.Size
        WPT = New Point(Screen.PrimaryScreen.WorkingArea.X + WASZ.Width \ 2, Screen.PrimaryScreen.WorkingArea.Y + WASZ.Height \ 2)

        '確認画面の画像テーブル
        ITMAX = 99
        ClearAll_proc()

        'オプションの既定値
        optCOLOR = SplitContainer_B.BackColor
        optOPACITY = Me.Opacity
        optRBTpLT = True
        optRBTctD = True
        optNUMbsI = BurstTimer.Interval / 1000
        optNUMbsC = 3
        optAutoReSize = False.ToString
        optScaleR = 1 : optScaleG = 1 : optScaleB = 1
        optSELFxR = 0.3 : optSELFxG = 0.4 : optSELFxB = 0.5
        xR = 0.3086 : xG = 0.6094 : xB = 0.082
        optGammaValue = 2.2
        optGammaMINUS = True : optGammaPLUS = True
        optSIKII = 0.5
        optJOSUU = 2
        optJoWAY = 2
        optReadFilePath = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
        optReadFileName = ""
        optReadFilterIndex = 1
        optFrameHINT = True
        optOptionHINT = True
        optDiagPicHINT = True
        optionSZ = New Size(550, 470)
        optDiagPicTimer = 180
        optTargetOpacity = 0.5
        LabelFolderPath1.Text = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
        For Each lbl As Label In LBFPs
            lbl.Text = LabelFolderPath1.Text
        Next
        tbx2text = TextBoxFileName1.Text
        tbx3text = TextBoxNumbering1.Text
        SVsz = Me.Size
        SVspd1 = SplitContainer_B.SplitterDistance
        SVspd2 = SplitContainer_T.SplitterDistance
        SVspd3 = SplitContainer_L.SplitterDistance
        SVspd4 = SplitContainer_R.SplitterDistance

        Initialized = True
        Panel_Layout()
        ControlsEnabler(nowRB())

        '設定ファイル
        ReadSetteiXML()
        If settei Is Nothing Then ReDim settei(69)
        If settei.Length < 70 Then ReDim Preserve settei(69)

        Frame()
        SizeDisp()
        ShutterResetter()

    End Sub

    ''' <summary>
    ''' 選択中の操作パネル（B,T,L,R）だけを開く
    ''' </summary>
    Private Sub Panel_Layout()
        SplitContainerBase_B.Panel2Collapsed = Not RadioButton_B1.Checked
        SplitContainerBase_T.Panel1Collapsed = Not RadioButton_T1.Checked
        SplitContainerBase_L.Panel1Collapsed = Not RadioButton_L1.Checked
        SplitContainerBase_R.Panel2Collapsed = Not RadioButton_R1.Checked
    End Sub

    ''' <summary>
    ''' 撮影対象域（PictureBox1）の位置を求め、その部分をくり抜いた枠にする
    ''' </summary>
    Private Sub Frame()
        If Not Initialized Then Exit Sub
        FrameClientLocation = PointToClient(PictureBox1.PointToScreen(Point.Empty))
        FrameScreenLocation = PictureBox1.PointToScreen(Point.Empty)
        FrameFormLocation = New Point(FrameScreenLocation.X - Me.Left, FrameScreenLocation.Y - Me.Top)

        If WindowState = FormWindowState.Minimized Then Exit Sub
        Dim rgn As New Region(New Rectangle(0, 0, Me.Width, Me.Height))
        rgn.Exclude(New Rectangle(FrameFormLocation, PictureBox1.ClientSize))
        Me.Region = rgn
    End Sub

    ''' <summary>
    ''' 撮影：対象域（または全画面）を画像にして確認画面のテーブルへ加える
    ''' </summary>
    Public Sub GetPicture()
        Dim rect As Rectangle
        If CheckBoxFullScreen1.Checked Then
            rect = Screen.PrimaryScreen.Bounds
        Else
            rect = New Rectangle(PictureBox1.PointToScreen(Point.Empty), PictureBox1.ClientSize)
        End If

        ' On Windows a plain screen copy leaves out layered (semi-transparent) windows such as this
        ' frame and the sight. Under X11 they are part of the screen image, so they are hidden
        ' while it is read.
        Dim ownWindows As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(w) w.Visible And (w Is Me Or TypeOf w Is FormTarget)).ToArray()
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            d2_ESCAPE = True
            For Each w As Form In ownWindows
                w.Visible = False
            Next
            Application.DoEvents()
            Threading.Thread.Sleep(150)
            Application.DoEvents()
        End If

        Dim bmp As New Bitmap(rect.Width, rect.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(rect.Location, Point.Empty, rect.Size)
            '全画面・タイマー撮影ではマウスポインタを描き加える
            If CheckBoxCursor1.Checked And (CheckBoxFullScreen1.Checked Or CaptionSW) Then
                Dim props As Reflection.PropertyInfo() = GetType(Cursors).GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
                Dim curs As Cursor = CType(props(CInt(CheckBoxCursor1.Tag.ToString)).GetValue(Nothing, Nothing), Cursor)
                Dim pt As New Point(Cursor.Position.X - rect.X - curs.HotSpot.X, Cursor.Position.Y - rect.Y - curs.HotSpot.Y)
                curs.Draw(g, New Rectangle(pt, curs.Size))
            End If
        End Using
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            For Each w As Form In ownWindows
                w.Visible = True
            Next
            d2_ESCAPE = True
            Me.Activate()
        End If

        If optCHKsd And SoundItem <> "" Then
            If SoundSW Then
                PlaySound(soundDIR & "\" & SoundItem, IntPtr.Zero, PlaySoundFlags.SND_ASYNC Or PlaySoundFlags.SND_FILENAME)
            Else
                PlaySound(SoundItem, IntPtr.Zero, PlaySoundFlags.SND_ASYNC Or PlaySoundFlags.SND_ALIAS)
            End If
        End If

        DuplexSimul_proc(ITL, bmp, bmp.Size)
        DialogPicture.ITP = ITL
        DialogPicture.DispITP()
        DialogPicture.BackForeCheck()

        If optCHKas Then
            '自動保存（確認画面は出さない）
            BitMapAutoSave()
        ElseIf BurstTimer.Enabled And BurstCNT < optNUMbsC Then
            '連続撮影の途中
        ElseIf optCHKbs And optNUMbsC > 1 And Not BurstTimer.Enabled Then
            '連続撮影の１枚目
        Else
            DiagPicDisp()
        End If
    End Sub

    ''' <summary>
    ''' 確認画面に最新の画像を表示する
    ''' </summary>
    Public Sub DiagPicDisp()
        DialogPicture.ITP = ITL
        DialogPicture.DispITP()
        DialogPicture.BackForeCheck()
        If Not DiagPicIsDisplayed Then
            If DiagPicLocation <> Point.Empty Then DialogPicture.Location = DiagPicLocation
            DialogPicture.Show()
            DiagPicIsDisplayed = True
        End If
        d2_ESCAPE = True
        DialogPicture.Activate()
    End Sub

    'フレームをつかんで移動（つかんだ位置を記憶）
    Private Sub TableLayoutPanel_S_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel_T.MouseDown, PanelSub2R.MouseDown, PanelSub2L.MouseDown, PanelSub1R.MouseDown, PanelSub1L.MouseDown, TableLayoutPanel_RT.MouseDown, TableLayoutPanel_RB.MouseDown, TableLayoutPanel_RB2.MouseDown, TableLayoutPanel_R.MouseDown, TableLayoutPanel_LT.MouseDown, TableLayoutPanel_LB.MouseDown, TableLayoutPanel_LB2.MouseDown, TableLayoutPanel_L.MouseDown, TableLayoutPanel_TR.MouseDown, TableLayoutPanel_TR2.MouseDown, TableLayoutPanel_TL.MouseDown, TableLayoutPanel_BR.MouseDown, TableLayoutPanel_BR2.MouseDown, TableLayoutPanel_BL.MouseDown, TableLayoutPanel_B.MouseDown, TableLayoutPanel_Control.MouseDown, Panel_TC.MouseDown, Panel_RC.MouseDown, Panel_LC.MouseDown, Panel_BC.MouseDown, LabelSize4.MouseDown, LabelSize3.MouseDown, LabelSize2.MouseDown, LabelSize1.MouseDown, TableLayoutPanel_4.MouseDown, TableLayoutPanel_3.MouseDown, TableLayoutPanel_2.MouseDown, TableLayoutPanel_1.MouseDown, Label_ControlTitlebar.MouseDown, Label_ControlIcon.MouseDown, Label6.MouseDown, Label5.MouseDown, Label4.MouseDown, Label1.MouseDown
        If (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            mousePoint = New Point(e.X, e.Y)
        End If
    End Sub

End Class
