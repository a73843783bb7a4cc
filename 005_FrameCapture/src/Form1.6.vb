' Builds the form's own title-bar buttons, and drives capture through a shutter, a countdown timer
' and a burst timer that four mirrored sets of buttons share. Shared fields hold the run state:
' Timer1CountDown and BurstCNT count ticks, optCHKbs and optNUMbsC choose whether a burst follows
' a shot, and AutoSaveERR lets BitMapAutoSave stop a running burst. Shutter_proc and Timer1_Tick
' each take one picture and then either start BurstTimer or reset the buttons. BurstEnd is the one
' exit that stops both timers and restores the captions. The rest saves the picture under a
' numbered name, grabs the primary screen with GDI BitBlt, compares bitmaps by hash, and keeps the
' four copies of the folder, name and number fields in step.
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.VBMath

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Form1（コントロール・ボックスのデザイン）
    Private Sub draw_ControlBoxLabels()

        '描画先とするImageオブジェクトを作成する
        Dim bmpBtC As New Bitmap(Label_ControlClose.Width, _
                                 Label_ControlClose.Height)
        ' Each button gets a new bitmap the size of its label, so the glyphs scale with the label;
        ' the label's old image is disposed only after the new one is set.
        Dim bmpBtM As New Bitmap(Label_ControlMaximize.Width, _
                                 Label_ControlMaximize.Height)
        Dim bmpBtN As New Bitmap(Label_ControlMinimize.Width, _
                                 Label_ControlMinimize.Height)

        '縦横14ドット分ぐらいを占める✖マークのマージン
        Dim width As Integer = 2
        ' Every glyph is inset by this margin plus the label's Padding on that side; for a 30x20
        ' close label with no padding, the cross runs from (3,3) to (27,17) and from (3,17) to
        ' (27,3).
        Dim margin As Integer = 3

        Dim c As Brush
        c = SystemBrushes.ControlText
        ' ACTV switches between the active look (black glyphs, red close button) and the inactive
        ' look (ControlDark glyphs, light salmon close button).
        If ACTV Then
            c = Brushes.Black
            Label_ControlTitlebar.ForeColor = Color.FromKnownColor(KnownColor.ControlText)
            Label_ControlClose.BackColor = Color.Red
        Else
            c = SystemBrushes.ControlDark
            Label_ControlTitlebar.ForeColor = Color.FromKnownColor(KnownColor.ControlDark)
            Label_ControlClose.BackColor = Color.LightSalmon
        End If

        ' p1 is the white 2-pixel pen for the cross, p2 the 2-pixel glyph-colour pen for thick
        ' edges, and pfrm the 1-pixel pen for thin edges.
        Dim p1 As New Pen(Brushes.White, width)
        Dim p2 As New Pen(c, width)
        Dim pfrm As New Pen(c, 1)

        Dim cleft, cright, ctop, cbottom As Integer
        cleft = Label_ControlClose.Padding.Left
        cright = Label_ControlClose.Padding.Right
        ctop = Label_ControlClose.Padding.Top
        cbottom = Label_ControlClose.Padding.Bottom

        Dim mleft, mright, mtop, mbottom As Integer
        mleft = Label_ControlMaximize.Padding.Left
        mright = Label_ControlMaximize.Padding.Right
        mtop = Label_ControlMaximize.Padding.Top
        mbottom = Label_ControlMaximize.Padding.Bottom

        Dim nleft, nright, ntop, nbottom As Integer
        nleft = Label_ControlMinimize.Padding.Left
        nright = Label_ControlMinimize.Padding.Right
        ntop = Label_ControlMinimize.Padding.Top
        nbottom = Label_ControlMinimize.Padding.Bottom

        '描画先のImageオブジェクトからGraphicsオブジェクトを作成する
        Dim grC As Graphics = Graphics.FromImage(bmpBtC)

        'アンチエイリアスで描画されるようにする
        grC.SmoothingMode = SmoothingMode.AntiAlias

        '✖マークの元となる点を作成
        Dim xp1 As New Point(margin, margin)
        ' The four corners of the inset box; the cross joins opposite corners.
        Dim xp2 As New Point(margin, Label_ControlClose.Height - margin)
        Dim xp3 As New Point(Label_ControlClose.Width - margin, margin)
        Dim xp4 As New Point(Label_ControlClose.Width - margin, _
                        Label_ControlClose.Height - margin)

        'Padding値によってマージンを調整
        xp1 = New Point(xp1.X + cleft, xp1.Y + ctop)
        ' Padding is added on the left and top sides and subtracted on the right and bottom sides,
        ' so each point moves inward.
        xp2 = New Point(xp2.X + cleft, xp2.Y - cbottom)
        xp3 = New Point(xp3.X - cright, xp3.Y + ctop)
        xp4 = New Point(xp4.X - cright, xp4.Y - cbottom)

        '✖マークを描画する
        grC.DrawLine(p1, xp1, xp4)
        grC.DrawLine(p1, xp2, xp3)

        '後始末
        grC.Dispose()

        '作成したImageを表示する
        Dim oldC As Image = Label_ControlClose.Image
        ' The new image is attached before the old one is disposed, so the label never shows a
        ' disposed image.
        Label_ControlClose.Image = bmpBtC
        If oldC IsNot Nothing Then oldC.Dispose()

        '描画先とするImageオブジェクトからGraphicsオブジェクトを作成する
        Dim grN As Graphics = Graphics.FromImage(bmpBtN)
        'アンチエイリアスで描画されるようにする
        grN.SmoothingMode = SmoothingMode.AntiAlias
        '-マークのマージンデータ
        Dim xcn1 As New Point(margin, Label_ControlMinimize.Height - margin)
        ' The minimise glyph is a single thick line along the bottom inset edge of the label.
        Dim xcn2 As New Point(Label_ControlMinimize.Width - margin, _
                        Label_ControlMinimize.Height - margin)
        xcn1 = New Point(xcn1.X + nleft, xcn1.Y - nbottom)
        xcn2 = New Point(xcn2.X - nright, xcn2.Y - nbottom)
        grN.DrawLine(p2, xcn1, xcn2)
        '後 始 末
        grN.Dispose()
        '作成したImageを表示する
        Dim oldN As Image = Label_ControlMinimize.Image
        Label_ControlMinimize.Image = bmpBtN
        If oldN IsNot Nothing Then oldN.Dispose()

        Dim grM As Graphics = Graphics.FromImage(bmpBtM)
        'アンチエイリアスで描画されるようにする
        grM.SmoothingMode = SmoothingMode.AntiAlias
        ' When maximised, a restore glyph of two squares offset by vv pixels is drawn; otherwise a
        ' single square is drawn.
        If WindowState = FormWindowState.Maximized Then
            Dim vv As Integer = 6

            '□マークのマージンデータ
            Dim xsqd1d1 As New Point(margin, margin + vv)
            Dim xsqd1d2 As New Point(margin, Label_ControlMaximize.Height - margin)
            Dim xsqd1d3 As New Point(Label_ControlMaximize.Width - margin - vv, _
                           margin + vv)
            Dim xsqd1d4 As New Point(Label_ControlMaximize.Width - margin - vv, _
                        Label_ControlMaximize.Height - margin)

            xsqd1d1 = New Point(xsqd1d1.X + mleft, xsqd1d1.Y)
            xsqd1d2 = New Point(xsqd1d2.X + mleft, xsqd1d2.Y - mbottom)
            xsqd1d3 = New Point(xsqd1d3.X, xsqd1d3.Y)
            xsqd1d4 = New Point(xsqd1d4.X, xsqd1d4.Y - mbottom)

            ' The left, bottom and right edges use the thin pen, and the top edge is drawn
            ' afterwards with the thick pen, like a window title bar.
            grM.DrawLine(pfrm, xsqd1d1, xsqd1d2)
            grM.DrawLine(pfrm, xsqd1d2, xsqd1d4)
            grM.DrawLine(pfrm, xsqd1d3, xsqd1d4)

            grM.DrawLine(p2, xsqd1d1, xsqd1d3)


            '□マークのマージンデータ
            Dim xsqd2d1 As New Point(margin + vv, margin)
            Dim xsqd2d2 As New Point(margin + vv, Label_ControlMaximize.Height - margin - vv)
            Dim xsqd2d3 As New Point(Label_ControlMaximize.Width - margin, margin)
            Dim xsqd2d4 As New Point(Label_ControlMaximize.Width - margin, _
                        Label_ControlMaximize.Height - margin - vv)

            ' These two points are the front square's top-left and bottom-right corners, where the
            ' back square's visible edges meet the front square.
            Dim xsqd2d5 As New Point(margin + vv, margin + vv)
            Dim xsqd2d6 As New Point(Label_ControlMaximize.Width - margin - vv, _
                        Label_ControlMaximize.Height - margin - vv)

            xsqd2d1 = New Point(xsqd2d1.X, xsqd2d1.Y + mtop)
            xsqd2d2 = New Point(xsqd2d2.X, xsqd2d2.Y)
            xsqd2d3 = New Point(xsqd2d3.X - mright, xsqd2d3.Y + mtop)
            xsqd2d4 = New Point(xsqd2d4.X - mright, xsqd2d4.Y)

            ' Only the parts of the back square outside the front square are drawn: the left edge
            ' stub above it, the bottom edge stub to its right, and the full right and top edges.
            grM.DrawLine(pfrm, xsqd2d1, xsqd2d5)
            grM.DrawLine(pfrm, xsqd2d6, xsqd2d4)
            grM.DrawLine(pfrm, xsqd2d3, xsqd2d4)

            grM.DrawLine(p2, xsqd2d1, xsqd2d3)

        Else

            '□マークのマージンデータ
            Dim xsq1 As New Point(margin, margin)
            ' Non-maximised case: one square over the full inset box, with a thin frame and a
            ' thick top edge.
            Dim xsq2 As New Point(margin, Label_ControlMaximize.Height - margin)
            Dim xsq3 As New Point(Label_ControlMaximize.Width - margin, margin)
            Dim xsq4 As New Point(Label_ControlMaximize.Width - margin, _
                        Label_ControlMaximize.Height - margin)

            xsq1 = New Point(xsq1.X + mleft, xsq1.Y + mtop)
            xsq2 = New Point(xsq2.X + mleft, xsq2.Y - mbottom)
            xsq3 = New Point(xsq3.X - mright, xsq3.Y + mtop)
            xsq4 = New Point(xsq4.X - mright, xsq4.Y - mbottom)

            grM.DrawLine(pfrm, xsq1, xsq2)
            grM.DrawLine(pfrm, xsq2, xsq4)
            grM.DrawLine(pfrm, xsq3, xsq4)

            grM.DrawLine(p2, xsq1, xsq3)

        End If

        '後 始 末
        grM.Dispose()
        '作成したImageを表示する
        Dim oldM As Image = Label_ControlMaximize.Image
        Label_ControlMaximize.Image = bmpBtM
        If oldM IsNot Nothing Then oldM.Dispose()

        ' The pens are shared by all three glyphs, so they are disposed only after the last one is
        ' drawn.
        p1.Dispose()
        p2.Dispose()
        pfrm.Dispose()

        Me.Refresh()

    End Sub

    '連続撮影用に、シャッターのタイマー処理＆作動状態をロック
    Private Sub ButtonShutter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShutter1.Click, ButtonShutter2.Click, ButtonShutter3.Click, ButtonShutter4.Click
        ' One click handler serves three states: a running countdown is cancelled, an idle shutter
        ' takes a picture, and a running burst is stopped.
        If Timer1.Enabled = True Then
            Timer1Stopper()
            TimerResetter()
            ShutterResetter()
        ElseIf BurstTimer.Enabled = False Then
            Shutter_proc()
        ElseIf BurstTimer.Enabled = True Then
            BurstEnd()
        End If
    End Sub

    '撮影処理
    Public Sub Shutter_proc()

        ' Called directly, it first cancels any countdown still running, so a manual shot always
        ' replaces the timer.
        If Timer1.Enabled = True Then
            Timer1Stopper()
            TimerResetter()
            ShutterResetter()
        End If
        ' CaptionSW is False on this manual path and True on the timer path in TimerShutter_proc.
        CaptionSW = False
        GetPicture()
        ' A burst follows only when the burst option is on and more than one shot is set; the shot
        ' just taken counts as the first.
        If optCHKbs And optNUMbsC > 1 Then
            BurstShutter_proc()
        Else
            ShutterResetter()
        End If
    End Sub

    'タイマー作動中にタイマーボタンが押されたか否か
    Private Sub ButtonExTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExTimer1.Click, ButtonExTimer2.Click, ButtonExTimer3.Click, ButtonExTimer4.Click
        ' During a burst, the timer buttons act as stop buttons; otherwise they start or cancel
        ' the countdown.
        If BurstTimer.Enabled = False Then
            TimerShutter_proc()
        ElseIf BurstTimer.Enabled = True Then
            BurstEnd()
        End If
    End Sub

    'タイマー撮像
    Public Sub TimerShutter_proc()
        ' The shutter buttons turn into STOP first; the cancel branch below restores them through
        ' ShutterResetter.
        ShutterStopperActivate()
        CaptionSW = True
        If Timer1.Enabled = False Then
            ' The countdown is loaded from the seconds box and shown at once; with 3 seconds the
            ' buttons read 3, then 2 and 1 on the next ticks, and the third tick takes the
            ' picture.
            Timer1CountDown = NumericUpDownSec1.Value
            Timer1.Enabled = True
            Timer1.Start()
            Timer1Counting()
        Else
            Timer1Stopper()
            TimerResetter()
            ShutterResetter()
        End If
        ButtonShutterSelector()
    End Sub
    'カウントダウン・スタート
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Each tick lowers the count by one, and a count of exactly 0 triggers the capture.
        Timer1CountDown -= 1

        If Timer1CountDown = 0 Then
            Timer1Stopper()
            ' Timer1 is stopped before the capture, so a slow capture cannot cause a second tick
            ' to fire it again.
            TimerProcessing()
            GetPicture()
            ' Same burst rule as Shutter_proc: after the timed shot, a burst continues only when
            ' the option is on and the shot count is above 1.
            If optCHKbs And optNUMbsC > 1 Then
                BurstShutter_proc()
            Else
                TimerResetter()
            End If
        Else
            Timer1Counting()
        End If
    End Sub

    'カウントダウン数値表示
    Private Sub Timer1Counting()
        ' All four button sets show the same text, because they are copies of one control.
        ButtonExTimer1.Text = Timer1CountDown.ToString
        ButtonExTimer2.Text = Timer1CountDown.ToString
        ButtonExTimer3.Text = Timer1CountDown.ToString
        ButtonExTimer4.Text = Timer1CountDown.ToString
        TimerButtonRefresh()
    End Sub

    'ストップ
    Private Sub Timer1Stopper()
        Timer1.Stop()
        Timer1.Enabled = False
    End Sub

    Private Sub BurstShutter_proc()
        ' A burst is not started when the auto-save of the first shot has flagged an error.
        If AutoSaveERR = False Then
            ' BurstCNT starts at 1 because the picture already taken counts as shot one.
            BurstCNT = 1
            BurstTimer.Enabled = True
            BurstTimer.Start()
            ShutterStopperActivate()
            BurstCounting()
        End If
    End Sub

    Private Sub BurstEnd()
        ' BurstCNT is set to the target so the counter reads as complete, and both timers are
        ' stopped, so the call works from the burst, the countdown or a save error.
        Timer1CountDown = 0
        Timer1Stopper()
        BurstCNT = optNUMbsC
        BurstStopper()
        TimerResetter()
        ShutterResetter()
    End Sub

    Private Sub BurstAutoSaveStop()
        ' The message appears only when both burst and auto-save options are on, since only then
        ' can a save error cut a burst short.
        If optCHKbs And optCHKas Then
            MessageBox.Show("自動保存の際に発生した一時的なエラーにより" _
                & vbCrLf & "連続撮影の一連の処理が" _
                & vbCrLf & "ご指定の枚数まで到達せずに中断されました。" + vbCrLf + vbCrLf _
                & "保存先の状況や保存予定のファイル名、連番桁数などをご確認の上" + vbCrLf _
                & "必要であれば再び連続撮影をおこなってください。", _
                "連続撮影時の自動保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    'カウントダウン・スタート
    Private Sub BurstTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BurstTimer.Tick
        ' With optNUMbsC = 5, ticks raise BurstCNT from 2 to 5 and take one picture each, making
        ' five pictures with the first shot; the next tick finds 5 and calls BurstEnd.
        If BurstCNT < optNUMbsC Then
            BurstCNT += 1
            TimerProcessing()
            GetPicture()
            BurstCounting()
        Else
            BurstEnd()
        End If
    End Sub

    'カウントダウン数値表示
    Private Sub BurstCounting()
        ' Progress is shown as taken/target, for example 3/5.
        ButtonExTimer1.Text = BurstCNT.ToString + "/" + optNUMbsC.ToString
        ButtonExTimer2.Text = BurstCNT.ToString + "/" + optNUMbsC.ToString
        ButtonExTimer3.Text = BurstCNT.ToString + "/" + optNUMbsC.ToString
        ButtonExTimer4.Text = BurstCNT.ToString + "/" + optNUMbsC.ToString
        TimerButtonRefresh()
    End Sub

    'ストップ
    Private Sub BurstStopper()
        BurstTimer.Stop()
        BurstTimer.Enabled = False
    End Sub

    Private Sub TimerProcessing()
        ' The star marks a tick that is capturing right now, between the countdown number and the
        ' reset caption.
        ButtonExTimer1.Text = "✸"
        ButtonExTimer2.Text = "✸"
        ButtonExTimer3.Text = "✸"
        ButtonExTimer4.Text = "✸"
        TimerButtonRefresh()
    End Sub
    Private Sub TimerResetter()
        ' Both caption sets go back to their idle text, and each set is refreshed at once so the
        ' change shows before any slow work that follows.
        ButtonShutter1.Text = "撮影"
        ButtonShutter2.Text = "撮影"
        ButtonShutter3.Text = "撮影"
        ButtonShutter4.Text = "撮影"

        ShutterButtonRefresh()
        ButtonExTimer1.Text = "Timer"
        ButtonExTimer2.Text = "Timer"
        ButtonExTimer3.Text = "Timer"
        ButtonExTimer4.Text = "Timer"

        TimerButtonRefresh()
    End Sub
    Private Sub TimerButtonRefresh()
        ButtonExTimer1.Refresh()
        ButtonExTimer2.Refresh()
        ButtonExTimer3.Refresh()
        ButtonExTimer4.Refresh()
    End Sub
    Private Sub ShutterStopperActivate()
        ButtonShutter1.Text = "STOP"
        ButtonShutter2.Text = "STOP"
        ButtonShutter3.Text = "STOP"
        ButtonShutter4.Text = "STOP"
        ShutterButtonRefresh()
    End Sub
    Private Sub ShutterResetter()
        ' The shutter caption and the colour of both button sets follow the burst option: red 連続撮影
        ' when it is on, and the normal control text colour with 撮影 when it is off.
        Dim c As System.Drawing.Color = Color.Black
        If optCHKbs = True Then
            ButtonShutter1.Text = "連続撮影"
            ButtonShutter2.Text = "連続撮影"
            ButtonShutter3.Text = "連続撮影"
            ButtonShutter4.Text = "連続撮影"
            c = Color.FromArgb(222, 0, 0)
        Else
            ButtonShutter1.Text = "撮影"
            ButtonShutter2.Text = "撮影"
            ButtonShutter3.Text = "撮影"
            ButtonShutter4.Text = "撮影"
            c = Color.FromKnownColor(KnownColor.ControlText)
        End If
        ButtonShutter1.ForeColor = c
        ButtonShutter2.ForeColor = c
        ButtonShutter3.ForeColor = c
        ButtonShutter4.ForeColor = c
        ButtonExTimer1.ForeColor = c
        ButtonExTimer2.ForeColor = c
        ButtonExTimer3.ForeColor = c
        ButtonExTimer4.ForeColor = c
        ShutterButtonRefresh()
    End Sub
    Private Sub ShutterButtonRefresh()
        ButtonShutter1.Refresh()
        ButtonShutter2.Refresh()
        ButtonShutter3.Refresh()
        ButtonShutter4.Refresh()
    End Sub

    'ビットマップ画像の自動保存
    Friend Sub BitMapAutoSave()

        Dim bmpB As Bitmap
        Dim KETA As Integer
        Dim FileName As String
        Dim extension As String
        Dim NUM1 As Integer

        Dim NoError As Boolean = True
        NUM1 = 0
        ' NumericUpDownKeta1 gives the digit count of the serial number; 0 means a fixed file name
        ' with no number.
        KETA = NumericUpDownKeta1.Value
        FileName = ""
        extension = ""

        '自動保存が選択されている場合、入力欄の名前を優先して保存を試みる
        Select Case True
            ' The first checked format button sets the extension; if none is checked, the
            ' extension stays empty and the Save block below writes nothing.
            Case RB_bmp1.Checked
                extension = ".bmp"
            Case RB_gif1.Checked
                extension = ".gif"
            Case RB_jpg1.Checked
                extension = ".jpg"
            Case RB_png1.Checked
                extension = ".png"
            Case RB_tif1.Checked
                extension = ".tif"
        End Select

        ' The flag is cleared before each attempt, so it records only this save's outcome.
        AutoSaveERR = False
        '連番桁数が１以上ならファイル名は自動生成
        If KETA > 0 Then
            ' The number box text is converted straight to Integer, so it must hold digits, which
            ' TextBoxNumbering_TextChanged enforces.
            NUM1 = Me.TextBoxNumbering1.Text
            'ファイル書式を生成
            Dim fmt As String = "D" + KETA.ToString
            'パスの生成
            FileName = LabelFolderPath1.Text + "\" _
                + Me.TextBoxFileName1.Text + NUM1.ToString(fmt) + extension

            ' Taken numbers are skipped: with 3 digits, name img and number 7, img007 is tried,
            ' then img008 while img007 exists, and so on.
            If System.IO.File.Exists(FileName) Then
                '既に同じ名前のファイルがあった時の処理
                Do While System.IO.File.Exists(FileName)
                    NUM1 += 1
                    FileName = LabelFolderPath1.Text + "\" _
                    + Me.TextBoxFileName1.Text + NUM1.ToString(fmt) + extension
                Loop
            End If
            ' The box then holds the number after the one used, so saving img008 leaves 009 for
            ' the next shot; this happens before the save, so the number advances even if the save
            ' fails.
            NUM1 += 1
            Me.TextBoxNumbering1.Text = NUM1.ToString(fmt)
        Else
            '連番桁数が０ならファイル名は固定
            FileName = LabelFolderPath1.Text + "\" _
            + Me.TextBoxFileName1.Text + extension

            ' A fixed name that already exists ends any burst and asks before overwriting, with No
            ' as the default button.
            If System.IO.File.Exists(FileName) Then
                '既に同じ名前のファイルがあった時の処理
                AutoSaveERR = True
                BurstEnd()
                Select Case MessageBox.Show("指定されたファイル名［" + System.IO.Path.GetFileName(FileName) + "］は" _
                                        + vbCrLf + "既に保存先に存在しています。" + vbCrLf + vbCrLf _
                                        + "上書きしてよろしいですか？", "ファイル名の重複", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    ' Yes falls through to the save, but AutoSaveERR stays True, so the burst
                    ' message at the end can still appear.
                    Case DialogResult.Yes
                        '処理継続
                    Case DialogResult.No
                        MessageBox.Show("画像は保存されていません。" + vbCrLf + vbCrLf _
                                        + "保存先またはファイル名を変更して" + vbCrLf _
                                        + "再度お試しください。", "上書きの回避", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' On No, nothing is written and the method returns before reading the
                        ' picture.
                        NoError = False
                        BurstAutoSaveStop()
                        Exit Sub
                End Select
            End If
        End If

        ' The picture saved is the one shown in DialogPicture's picture box.
        bmpB = DialogPicture.PictureBox1.Image

        ' Image.Save hands the path to GDI+ as it is, so the separator is made the platform's own.
        FileName = FileName.Replace("\", System.IO.Path.DirectorySeparatorChar)

        Try
            Select Case True
                Case RB_bmp1.Checked
                    bmpB.Save(FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                Case RB_gif1.Checked
                    bmpB.Save(FileName, System.Drawing.Imaging.ImageFormat.Gif)
                Case RB_jpg1.Checked
                    bmpB.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case RB_png1.Checked
                    bmpB.Save(FileName, System.Drawing.Imaging.ImageFormat.Png)
                Case RB_tif1.Checked
                    bmpB.Save(FileName, System.Drawing.Imaging.ImageFormat.Tiff)
            End Select
        Catch ex As Exception
            ' A failed save ends any running burst before the error message is shown, so no
            ' further ticks try to save.
            AutoSaveERR = True
            BurstEnd()
            MessageBox.Show("保存に失敗しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NoError = False
        End Try

        ' Both the refused-overwrite path and the failed-save path end here or earlier with the
        ' burst message when burst and auto-save are both on.
        If AutoSaveERR = True Then
            BurstAutoSaveStop()
        End If

    End Sub

    ''' <summary>
    ''' The caller owns the returned bitmap, which is new on each call.
    ''' </summary>
    Public Shared Function CaptureScreen() As System.Drawing.Bitmap
        'Gets a device context to the screen
        'and assigns the result to hDC.
        Dim hDC As IntPtr = GetDC(IntPtr.Zero)
        ' Only the primary screen is captured: the bitmap takes its size, and BitBlt copies from
        ' origin 0,0 of the whole-screen device context.
        Dim bounds As Rectangle = Screen.PrimaryScreen.Bounds
        Dim returnBitmap As Bitmap = _
           New Bitmap( _
           bounds.Width, _
           Screen.PrimaryScreen.Bounds.Height, _
           System.Drawing.Imaging.PixelFormat.Format32bppRgb)
        'Takes the screenshot
        Dim g As Graphics = Graphics.FromImage(returnBitmap)
        ' GDI needs the bitmap's own device context as the target, so it is taken from the
        ' Graphics object and released before that object is disposed.
        Dim hDC2 As IntPtr = g.GetHdc()
        BitBlt(hDC2, 0, 0, returnBitmap.Width, _
        returnBitmap.Height, _
        hDC, 0, 0, Form1.SRCCOPY)
        g.ReleaseHdc(hDC2)
        g.Dispose()
        'Releases this device context to free up some memory
        ReleaseDC(IntPtr.Zero, hDC)
        Return returnBitmap

    End Function

    'Jpg（bmp,gif）タイプのIMG画像が同一かどうか比較する
    Function CompJpeg(ByVal bmp1 As Bitmap, ByVal bmp2 As Bitmap) As Boolean
        'サイズが異なる場合は、異なる
        If bmp1.Width <> bmp2.Width Then
            ' Different width or height ends the check early, with no locking done.
            Return False
        End If
        If bmp1.Height <> bmp2.Height Then
            Return False
        End If

        'Bitmapをロックする
        Dim bmp1d As System.Drawing.Imaging.BitmapData = _
            bmp1.LockBits( _
                New System.Drawing.Rectangle(0, 0, bmp1.Width, bmp1.Height), _
                System.Drawing.Imaging.ImageLockMode.ReadOnly, _
                bmp1.PixelFormat)
        ' Both bitmaps are locked read-only in their own pixel format, so each byte array holds
        ' the raw stored rows.
        Dim bmp2d As System.Drawing.Imaging.BitmapData = _
            bmp2.LockBits( _
                New System.Drawing.Rectangle(0, 0, bmp2.Width, bmp2.Height), _
                System.Drawing.Imaging.ImageLockMode.ReadOnly, _
                bmp2.PixelFormat)

        'STrideプロパティが異なれば、異なる
        'この値はスキャン幅。
        'これは、RGBを何byteで抽出しているかに依存する
        If bmp1d.Stride <> bmp2d.Stride Then
            ' Both locks are released before this early return, so the bitmaps stay usable by the
            ' caller.
            bmp1.UnlockBits(bmp1d)
            bmp2.UnlockBits(bmp2d)
            Return False
        End If

        '画像のバイト数
        Dim len As Integer = bmp1d.Stride * bmp1.Height
        'Bitmapデータを格納する配列
        Dim bmp1b As Byte() = New Byte(len) {}
        ' A VB array bound of len gives len+1 elements; only len bytes are copied, so the last
        ' element is zero in both and does not change the result.
        Dim bmp2b As Byte() = New Byte(len) {}
        'Bitmapデータを配列にコピー
        System.Runtime.InteropServices.Marshal.Copy( _
            bmp1d.Scan0, bmp1b, 0, len)
        System.Runtime.InteropServices.Marshal.Copy( _
            bmp2d.Scan0, bmp2b, 0, len)

        'Bitmapのロック解除
        bmp1.UnlockBits(bmp1d)
        bmp2.UnlockBits(bmp2d)

        'それぞれのMD5値を比較
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        ' Equal MD5 hashes of the two byte arrays are taken as equal pictures.
        Dim md5ByteArray1 As Byte() = md5.ComputeHash(bmp1b)
        Dim md5ByteArray2 As Byte() = md5.ComputeHash(bmp2b)

        Return System.Linq.Enumerable.SequenceEqual(Of Byte)( _
            md5ByteArray1, md5ByteArray2)
    End Function

    Private Sub ButtonSaveFolderS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveFolder1.Click, ButtonSaveFolder2.Click, ButtonSaveFolder3.Click, ButtonSaveFolder4.Click
        SaveFolder()
    End Sub

    Private Sub LabelFolderPathS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelFolderPath1.Click, LabelFolderPath2.Click, LabelFolderPath3.Click, LabelFolderPath4.Click
        SaveFolder()
    End Sub

    ''' <summary>
    ''' Both the folder buttons and clicks on the path labels open this chooser.
    ''' </summary>
    Private Sub SaveFolder()
        d2_ESCAPE = True
        Dim fbd As New FolderBrowserDialog()
        fbd.Description = "保存先フォルダを指定してください。"
        fbd.RootFolder = Environment.SpecialFolder.Desktop
        ' The dialog opens at the current folder, and OK writes only LabelFolderPath1; its
        ' TextChanged handler then copies the path to the other three labels.
        fbd.SelectedPath = LabelFolderPath1.Text
        fbd.ShowNewFolderButton = True

        'ダイアログを表示する
        If fbd.ShowDialog(Me) = DialogResult.OK Then
            LabelFolderPath1.Text = fbd.SelectedPath
        End If
        Me.Refresh()
        ' The shutter button set is chosen again after the dialog closes.
        ButtonShutterSelector()
    End Sub

    Private Sub PictureBox1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.SizeChanged
        ' A new picture box size updates the size labels and redraws the scope.
        SizeDisp()
        Scope_reDraw()

    End Sub

    Private Sub SizeDisp()

        ' In full-screen mode the size shown is the primary screen's, for example 横1920x縦1080;
        ' otherwise it is the picture box's.
        If CheckBoxFullScreen1.Checked = True Then
            LabelSize1.Text = "横" & Screen.PrimaryScreen.Bounds.Width.ToString _
                & "x縦" & Screen.PrimaryScreen.Bounds.Height.ToString
            LabelSize2.Text = "横" & Screen.PrimaryScreen.Bounds.Width.ToString _
                & "x縦" & Screen.PrimaryScreen.Bounds.Height.ToString
            LabelSize3.Text = "横" & Screen.PrimaryScreen.Bounds.Width.ToString _
                & "x縦" & Screen.PrimaryScreen.Bounds.Height.ToString
            LabelSize4.Text = "横" & Screen.PrimaryScreen.Bounds.Width.ToString _
                & "x縦" & Screen.PrimaryScreen.Bounds.Height.ToString
        Else
            LabelSize1.Text = "横" & PictureBox1.Size.Width.ToString _
                & "x縦" & PictureBox1.Size.Height.ToString
            LabelSize2.Text = "横" & PictureBox1.Size.Width.ToString _
                & "x縦" & PictureBox1.Size.Height.ToString
            LabelSize3.Text = "横" & PictureBox1.Size.Width.ToString _
                & "x縦" & PictureBox1.Size.Height.ToString
            LabelSize4.Text = "横" & PictureBox1.Size.Width.ToString _
                & "x縦" & PictureBox1.Size.Height.ToString
        End If
        ' The tooltips are reset here and on every form move, so they follow the capture area's
        ' current state.
        ToolTip1.SetToolTip(LabelSize1, LabelSizeArea())
        ToolTip1.SetToolTip(LabelSize2, LabelSizeArea())
        ToolTip1.SetToolTip(LabelSize3, LabelSizeArea())
        ToolTip1.SetToolTip(LabelSize4, LabelSizeArea())
        LabelSize1.Refresh()
        LabelSize2.Refresh()
        LabelSize3.Refresh()
        LabelSize4.Refresh()
    End Sub

    Private Sub Form1_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Move
        Frame()
        'フォーム移動に追従してエリア指定フォームを移動（フォームが開かれている場合のみ）
        Dim notEXIST As Boolean = False
        ' My.Forms.FormTarget is the default instance; matching by name among the open forms
        ' decides whether the area form is showing.
        For Each f As Form In My.Application.OpenForms
            If f.Name = My.Forms.FormTarget.Name Then
                notEXIST = True
            End If
        Next
        ' notEXIST is True when the area form was found, and then that form is placed over this
        ' one at the same location and size.
        If notEXIST = True Then
            My.Forms.FormTarget.Location = Me.Location
            My.Forms.FormTarget.Size = Me.Size
            My.Forms.FormTarget.Refresh()
        End If

        ToolTip1.SetToolTip(LabelSize1, LabelSizeArea())
        ToolTip1.SetToolTip(LabelSize2, LabelSizeArea())
        ToolTip1.SetToolTip(LabelSize3, LabelSizeArea())
        ToolTip1.SetToolTip(LabelSize4, LabelSizeArea())
    End Sub

    Private Sub LabelFolderPathS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelFolderPath1.TextChanged, LabelFolderPath2.TextChanged, LabelFolderPath3.TextChanged, LabelFolderPath4.TextChanged
        ' During start-up the handler exits, so filling the controls does not copy values between
        ' them.
        If Initialized = False Then Exit Sub

        Dim lbl As Label
        lbl = CType(sender, Label)
        Dim i, idx As Integer
        i = 0
        ' The loop finds which of the four labels raised the event; idx defaults to 0 if none
        ' matches.
        For i = 0 To LBFPs.Length - 1
            If lbl.Name = LBFPs(i).Name Then
                idx = i
                Exit For
            End If
        Next

        ' Every other label in LBFPs gets the sender's text, so all four copies show one folder.
        For i = 0 To LBFPs.Length - 1
            If i <> idx Then
                LBFPs(i).Text = lbl.Text
            End If
        Next
    End Sub

    Private Sub LabelFolderPathS_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LabelFolderPath1.Paint, LabelFolderPath2.Paint, LabelFolderPath3.Paint, LabelFolderPath4.Paint
        If Initialized = False Then Exit Sub

        Dim lbl As Label = CType(sender, Label)
        Dim rect As Rectangle

        rect = lbl.DisplayRectangle
        ' The text is drawn 2 pixels lower to suit the font's layout.
        rect.Y = rect.Y + 2 'FONT構成の都合（必ずではない）
        e.Graphics.Clear(lbl.BackColor)
        ' PathEllipsis shortens a long path in the middle, so the start of the path and the last
        ' folder stay visible.
        TextRenderer.DrawText(e.Graphics, lbl.Text, lbl.Font, rect, lbl.ForeColor, TextFormatFlags.PathEllipsis)


    End Sub

    'ファイル名として使えない文字がないか調べる
    Private Function IsValidFileNameOrPath(ByVal name As String) As Boolean
        ' Null is rejected; InStr is 1-based, so any result above 0 means an invalid path
        ' character was found.
        If name Is Nothing Then Return False

        'ファイル名/パスで使用できない文字が含まれているか調べる
        For Each invalidChar As Char In System.IO.Path.GetInvalidPathChars
            If InStr(name, invalidChar) > 0 Then
                Return False
            End If
        Next

        Return True
    End Function

    Private Sub TextBoxFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFileName1.TextChanged, TextBoxFileName2.TextChanged, TextBoxFileName3.TextChanged, TextBoxFileName4.TextChanged
        If Initialized = False Then Exit Sub

        '使えない文字が入力された時（デフォルト値に戻したりすると実行される）、一つ前の文字列に変換
        Dim tbx As TextBox = CType(sender, TextBox)

        ' tbx2text keeps the last valid name; invalid input is replaced by it, and that
        ' replacement raises this handler again, this time with valid text.
        If IsValidFileName(tbx.Text) Then
            tbx2text = tbx.Text
        Else
            MessageBox.Show("ファイル名に使えない文字が入力されました。" + vbCrLf _
                            + "元に戻します。", "使用文字の制限", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tbx.Text = tbx2text
        End If

        Dim i As Integer
        i = 0
        Dim idx As Integer
        idx = 0
        ' The sender is located in TBFNs, and its text is copied to the other three name boxes.
        For i = 0 To TBFNs.Length - 1
            If tbx.Name = TBFNs(i).Name Then
                idx = i
                Exit For
            End If
        Next

        For i = 0 To TBFNs.Length - 1
            If i <> idx Then
                TBFNs(i).Text = tbx.Text
            End If
        Next
        If DiagPicIsDisplayed = True Then
            ' When the picture dialog is open, its name box shows the file name followed by the
            ' current number text.
            My.Forms.DialogPicture.TextBoxFileName.Text = tbx.Text + TextBoxNumbering1.Text
        End If
    End Sub

    ''' <summary>
    ''' Null is rejected; the text is invalid if it holds any character in GetInvalidFileNameChars,
    ''' a stricter set than the path check above.
    ''' </summary>
    Public Function IsValidFileName(ByVal s As String) As Boolean
        If s Is Nothing Then Return False

        Dim invalidChars As Char() = System.IO.Path.GetInvalidFileNameChars()

        'ファイル名で使用できない文字が含まれているか調べる
        For Each invalidChar As Char In invalidChars
            If InStr(s, invalidChar) > 0 Then
                Return False
            End If
        Next

        Return True
    End Function

    Private Sub TextBoxNumbering_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNumbering1.TextChanged, TextBoxNumbering2.TextChanged, TextBoxNumbering3.TextChanged, TextBoxNumbering4.TextChanged
        If Initialized = False Then Exit Sub

        '数字ではない文字が入力された時（デフォルト値に戻したりすると実行される）、一つ前の文字列に変換
        Dim tbx As TextBox = CType(sender, TextBox)

        ' tbx3text keeps the last text that passed NumbersCheck, and rejected input is put back to
        ' it.
        If NumbersCheck(tbx.Text) Then
            tbx3text = tbx.Text
        Else
            MessageBox.Show("数字だけで入力してください。" + vbCrLf _
                            + "元に戻します。", "入力値の制限", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tbx.Text = tbx3text

        End If

        ' The caret is placed at the digit count from NumericUpDownKeta1, after the expected
        ' digits.
        tbx.SelectionStart = NumericUpDownKeta1.Value

        Dim i As Integer
        i = 0
        Dim idx As Integer
        idx = 0
        For i = 0 To TBNBs.Length - 1
            If tbx.Name = TBNBs(i).Name Then
                idx = i
                Exit For
            End If
        Next

        ' The number is copied to the other three boxes in TBNBs, and the open picture dialog
        ' shows the name plus this number.
        For i = 0 To TBNBs.Length - 1
            If i <> idx Then
                TBNBs(i).Text = tbx.Text
            End If
        Next
        If DiagPicIsDisplayed = True Then
            My.Forms.DialogPicture.TextBoxFileName.Text = TextBoxFileName1.Text + tbx.Text
        End If
    End Sub
End Class
