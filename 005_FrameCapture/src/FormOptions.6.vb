' Event handlers of the FormOptions partial class that set up Form1's capture frame: its
' background colour, and a target size taken from typed values, the displayed image, an image
' file, a preset list or another window picked by clicking. Window picking runs in stages.
' TaisyouSentaku asks how to treat the window border, hides this form and starts TimerAttatch.
' Each attatchment tick follows the foreground window, and once a usable window is found,
' form1_ResizeMove copies its rectangle into Form1's optNUM fields and asks Form1 to resize and
' move, optionally again with a shadow margin. GETpic and KakuSyuku draw a sample image into
' PictureBox1, and the brightness, contrast and saturation boxes store values in Form1 and rerun
' Simulation.
Imports System.IO

Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    Private Sub ButtonColorDialog_Click(
                sender As System.Object,
                e As System.EventArgs) Handles ButtonColorDialog.Click
        Dim fcLocal As Color = Form1.SplitContainer_B.BackColor
        ' ColorDialog.CustomColors takes Win32 COLORREF integers laid out as 0x00BBGGRR, so the
        ' hex string is built blue first. For R=&H12, G=&H34, B=&H56 it gives "#563412", then
        ' "&H563412", which VB parses as the integer &H563412.
        Dim strColD As String =
            String.Format("#{0:X2}{1:X2}{2:X2}", fcLocal.B, fcLocal.G, fcLocal.R)
        Dim lngColC As Integer = CType(strColD.Replace("#", "&H"), Integer)
        ' The current frame colour is both the initial selection and the only custom swatch, so
        ' the user can return to it.
        ColorDialog1.Color = fcLocal
        ColorDialog1.CustomColors = New Integer() {lngColC}
        ColorDialog1.FullOpen = True
        Dim myResult As DialogResult = ColorDialog1.ShowDialog()
        If myResult = Windows.Forms.DialogResult.OK Then
            Form1.SplitContainer_B.BackColor = ColorDialog1.Color
            ' After a new colour is accepted, the RGB trackbars and frame preview are
            ' resynchronised from the colour now on SplitContainer_B.
            ColorGimmick_Reset(False)
        End If

    End Sub

    Public Sub ColorGimmick_Reset(sw As Boolean)
        ' Does nothing until init is True, so calls made while the form is still being set up
        ' leave the controls untouched.
        If init = False Then Exit Sub
        NumericRGB_Operation = False
        ' Clearing the Tag before ColorTrackSyncModeChange means the sync mode is re-evaluated
        ' from an empty state.
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()
        Dim fcLocal As Color
        fcLocal = Form1.SplitContainer_B.BackColor
        ' RGB_Control is True only while the three trackbars are assigned. NumericRGB_Operation
        ' stays False for the whole reset and is turned back on at the end.
        RGB_Control = True
        TrackBar_ColorR.Value = fcLocal.R
        TrackBar_ColorG.Value = fcLocal.G
        TrackBar_ColorB.Value = fcLocal.B
        RGB_Control = False
        FrameColorChange(fcLocal)
        NumericRGB_Operation = True
    End Sub

    Private Sub ButtonPastSize_Click(
            sender As System.Object,
            e As System.EventArgs) Handles ButtonPastSize.Click
        ' A size can be copied only while the confirmation picture is shown, because the size is
        ' looked up in Form1.ImgSzTbl at index DialogPicture.ITP.
        If Not Form1.DiagPicIsDisplayed Then
            MessageBox.Show(
                "確認画面が表示されていません。" & vbCrLf &
                vbCrLf &
                "変更予定のサイズ数値は設定されませんでした。",
                 "確認画面が未表示です。",
                 MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim szOrg As Size = Form1.ImgSzTbl(DialogPicture.ITP)
            ' Setting these values also raises NumericUpDownSizeS_ValueChanged, which ticks
            ' CheckBoxSIZE once init is True.
            NumericUpDownSizeWidth.Value = szOrg.Width
            NumericUpDownSizeHeight.Value = szOrg.Height
        End If
        ButtonOK.Select()

    End Sub

    Private Sub ButtonWindow_Click(
                sender As System.Object,
                e As System.EventArgs) Handles ButtonWindow.Click
        TaisyouSentaku()
    End Sub

    Public Sub TaisyouSentaku()
        ' Default button is Button2 (No), so pressing Enter includes the outer frame. Yes sets
        ' INNoutSIDE to True and later selects targetRectINN in form1_ResizeMove.
        Dim result As DialogResult = MessageBox.Show(
            "当アプリ本体画面の撮影対象域を" & vbCrLf &
            "次にクリックするウインドウの位置と大きさに合わせます。" & vbCrLf &
            "（当機能利用時は他のオプション項目の指定は無視されます。）" & vbCrLf &
            vbCrLf &
            "下の[はい]または[いいえ]で、このメッセージが消えたあとに" & vbCrLf &
            "対象にしたいアプリ等のウインドウをクリックすると" & vbCrLf &
            "そのウインドウを撮影対象域にできます。" & vbCrLf &
            "（当アプリ自体や特定のダイアログなど対象外のものがあります）" & vbCrLf &
            vbCrLf &
            "撮影範囲に対する対象ウインドウの、外枠の扱いを選べます。" & vbCrLf &
            "ウインドウ枠の内側部分を撮影対象域にしますか？" & vbCrLf &
            vbCrLf &
            "　はい：　　　　ウインドウ枠の内側部分を撮影対象域にする" & vbCrLf &
            "　いいえ：　　　ウインドウの外枠までを撮影対象域に含める" & vbCrLf &
            "　キャンセル：　今回は処理しない",
            "対象選択：撮影対象ウインドウの選択",
            MessageBoxButtons.YesNoCancel,
            MessageBoxIcon.Question,
            MessageBoxDefaultButton.Button2)

        Select Case result
            Case Windows.Forms.DialogResult.Yes
                INNoutSIDE = True
            Case Windows.Forms.DialogResult.No
                INNoutSIDE = False
            Case Windows.Forms.DialogResult.Cancel
                MessageBox.Show(
                   "処理はキャンセルされました。",
                   "対象選択のキャンセル",
                   MessageBoxButtons.OK,
                   MessageBoxIcon.Information)
                Exit Sub
            Case Else
        End Select

        ' The options form is made fully transparent rather than closed, so TimerAttatch keeps
        ' ticking while the user clicks another window. form1_ResizeMove closes it afterwards.
        Me.Opacity = 0
        ' getMyProcess must run before the timer starts, because attatchment compares the
        ' foreground window with myHandle and the found process with myProcessID.
        getMyProcess()
        attatchsw = True
        TimerAttatch.Start()

    End Sub

    Private Sub TimerAttatch_Tick(sender As System.Object, e As System.EventArgs) Handles TimerAttatch.Tick
        attatchment()
    End Sub

    Private Sub attatchment()
        ' GetWindowThreadProcessId returns the id of the thread that created the window.
        ' AttachThreadInput expects that thread id, which is why this value is passed as its first
        ' argument.
        myThreadProcessId = GetWindowThreadProcessId(myHandle, Nothing)
        If attatchsw Then
            targetWindowHandle = GetForegroundWindow()
            ' If the app's own main window comes to the front, focus goes back to the last tracked
            ' window, and the check on the next lines ends this tick without choosing a target.
            If targetWindowHandle = myHandle Then
                SetForegroundWindow(OldWindowHandle)
            ElseIf targetWindowHandle <> OldWindowHandle Then
                Dim targetThreadProcessId As Integer =
                    GetWindowThreadProcessId(targetWindowHandle, Nothing)
                If OldWindowHandle <> System.IntPtr.Zero Then
                    AttachThreadInput(
                        myThreadProcessId, GetWindowThreadProcessId(OldWindowHandle, Nothing), False)
                End If
                AttachThreadInput(
                    myThreadProcessId, targetThreadProcessId, True)
                OldWindowHandle = targetWindowHandle
            End If

            ' A zero handle (no foreground window) or the app's own window means the user has not
            ' picked yet, so the timer keeps polling.
            If targetWindowHandle = System.IntPtr.Zero Or targetWindowHandle = myHandle Then
                Exit Sub
            End If

            Dim targetProcess1 As Process() = Process.GetProcesses()
            Dim targetProcess2 As New Process()
            Dim targetProcessExists As Boolean = False

            ' Searches every running process for one whose main window is the foreground window,
            ' which gives the name that WindowController.Window needs and the id checked against
            ' this app.
            For Each targetProcess2 In targetProcess1
                If targetProcess2.MainWindowHandle = targetWindowHandle Then
                    targetProcess = targetProcess2
                    targetProcessID = targetProcess2.Id
                    targetProcessName = targetProcess2.ProcessName
                    targetProcessExists = True
                    Exit For
                End If
            Next
            targetProcess2.Close()
            targetProcess2.Dispose()

            If targetProcessExists Then
                ' A main window owned by this process is ignored, so the timer continues and the
                ' user can click again.
                If targetProcessID <> myProcessID Then
                    form1_ResizeMove()
                End If
            Else
                ' When no process has this window as its main window, the resize still runs, using
                ' whatever targetProcessName holds from before, and a beep is sounded.
                form1_ResizeMove()
                Beep()
            End If
        Else
            ' This branch runs once attatchsw is False. It stops polling, returns focus to the app
            ' and detaches the last attached input thread.
            TimerAttatch.Stop()
            SetForegroundWindow(myHandle)
            If OldWindowHandle <> System.IntPtr.Zero Then
                AttachThreadInput(
                    myThreadProcessId, GetWindowThreadProcessId(OldWindowHandle, Nothing), False)
            End If
        End If

    End Sub

    Private Sub getMyProcess()
        myProcess = Process.GetCurrentProcess()
        myProcessID = myProcess.Id
        ' myHandle is the process's main window, not necessarily this options form. attatchment
        ' uses it both to recognise the app and to bring it back to the front.
        myHandle = myProcess.MainWindowHandle
    End Sub

    Private Sub form1_ResizeMove()
        ' The timer is stopped first so no further tick can start another resize while this one
        ' runs, and input is detached from the chosen window's thread.
        TimerAttatch.Stop()
        SetForegroundWindow(myHandle)
        AttachThreadInput(
            myThreadProcessId, GetWindowThreadProcessId(targetWindowHandle, Nothing), False)
        Dim targetRect As Rectangle
        Dim rectAdjust As Rectangle
        Dim errMSG As String = "撮影対象域のサイズ変更に選択されたウインドウのサイズのため" & vbCrLf &
            "当アプリのフレームがディスプレイ内に収まらない模様です。" & vbCrLf &
            vbCrLf &
            "当アプリはフレーム部に操作域があり、対象域が大きすぎると" & vbCrLf &
            "操作域が隠れてしまい、操作不能に陥る場合があります。" & vbCrLf &
            "これを回避するため、サイズ変更はキャンセルされました。" & vbCrLf &
            vbCrLf &
            "（対処法：事前に当アプリのフレームの幅を細くしておく）" & vbCrLf &
            "（可能な場合：対象ウインドウの位置やサイズを変更する）" & vbCrLf &
            "（画面全体の撮影には［全体］スイッチが利用できます。）"
        Dim rezult As Boolean    ' サイズと位置の変更ができたかどうか

        Dim tWdw As New WindowController.Window(targetProcessName)
        rectAdjust = New Rectangle(0, 0, 1, 1)

        ' Picks the rectangle source. Inner mode uses targetRectINN. Otherwise, on Windows 10 the
        ' plain window rectangle is used, and other versions use targetRectOUT. The initial 1×1
        ' rectangle is always replaced.
        If INNoutSIDE Then
            rectAdjust = tWdw.targetRectINN(targetWindowHandle)
        ElseIf osVer() = "10" Then  ' GetWindowRectから
            rectAdjust = WindowHelper.GetWindowRectangle(targetWindowHandle)
        Else
            rectAdjust = tWdw.targetRectOUT(targetWindowHandle)  '外枠境界域
        End If
        Form1.optNUMszW = rectAdjust.Width
        Form1.optNUMszH = rectAdjust.Height
        Form1.optNUMptX = rectAdjust.X
        Form1.optNUMptY = rectAdjust.Y

        ' swResizeAndMove is set True before sizeResize. If it is False afterwards, the resize is
        ' taken as refused because the frame would not fit on the display, and the error message
        ' explains why.
        Form1.swResizeAndMove = True
        ' Form1 is hidden during the resize and shown again on both outcomes, so it never stays
        ' invisible.
        Form1.Visible = False
        Form1.sizeResize()

        rezult = False
        If Form1.swResizeAndMove = False Then
            Form1.Visible = True
            MessageBox.Show(
                errMSG,
                "サイズ変更はキャンセルされました",
                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Form1.move2orderedPoint()
            Form1.Visible = True
            rezult = True
        End If
        ' Close does not end this method. The optional shadow pass below still runs and uses only
        ' Form1, targetWindowHandle and locals.
        Me.Close()

        ' The shadow-margin pass only applies when the outer frame was used and the first resize
        ' succeeded.
        If INNoutSIDE = True Then Exit Sub
        If rezult = False Then Exit Sub
        rezult = False

        Select Case osVer()
            Case "XP"
                Exit Sub
            Case "8"
                Exit Sub
            Case "8.1"
                Exit Sub
            ' On Windows 10 the rectangle from GetWindowRectangle is widened by 15 pixels on each
            ' side. For example, 800×600 at (100,100) becomes 830×630 at (85,85).
            Case "10"   ' 上記で取り込んだウインドウサイズは本来の大きさ、
                '        + グラデーション部分も含む設定が標準
                Dim D10result As DialogResult = MessageBox.Show(
                       "撮影対象ウインドウに応じたサイズ変更は成功しました。" & vbCrLf &
                       vbCrLf &
                       "ただし お使いの Windows 10 系 OS の標準設定では" & vbCrLf &
                       "ウインドウの周囲に影のグラデーション領域もあります。" & vbCrLf &
                       vbCrLf &
                       "影のグラデーションまで含むように再変更しますか？",
                       "周囲のグラデーション領域への対応",
                       MessageBoxButtons.YesNo,
                       MessageBoxIcon.Information,
                       MessageBoxDefaultButton.Button2)
                If D10result <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
                rectAdjust.Width += 30
                rectAdjust.Height += 30
                rectAdjust.X -= 15
                rectAdjust.Y -= 15
            ' Only "Vista" and "7" reach this case, because osVer returns no other strings besides
            ' those handled above. The margin is offered only while DWM composition is on.
            Case Else '「Vista , 「7」
                If DwmIsCompositionEnabled() = False Then Exit Sub
                ' Aero 有効化状態の針が設定
                Dim DxVresult As DialogResult = MessageBox.Show(
                       "撮影対象ウインドウに応じたサイズ変更が成功しました。" & vbCrLf &
                       vbCrLf &
                       "ただし お使いの Windows " & osVer() & " 系 OS の現在の設定では" & vbCrLf &
                       "ウインドウの周囲に影のグラデーション領域もあります。" & vbCrLf &
                       vbCrLf &
                       "影のグラデーションまで含むように再変更しますか？",
                       "周囲のグラデーション領域への対応",
                       MessageBoxButtons.YesNo,
                       MessageBoxIcon.Information,
                       MessageBoxDefaultButton.Button2)
                If DxVresult <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
                ' The rectangle is read again with GetWindowRectangle and widened by 10 pixels per
                ' side, so 800×600 at (100,100) becomes 820×620 at (90,90).
                rectAdjust = WindowHelper.GetWindowRectangle(targetWindowHandle)
                rectAdjust.Width += 20
                rectAdjust.Height += 20
                rectAdjust.X -= 10
                rectAdjust.Y -= 10
        End Select

        ' Repeats the same hand-off to Form1 as the first pass, including the refusal check, now
        ' with the enlarged rectangle.
        Form1.optNUMszW = rectAdjust.Width
        Form1.optNUMszH = rectAdjust.Height
        Form1.optNUMptX = rectAdjust.X
        Form1.optNUMptY = rectAdjust.Y

        Form1.swResizeAndMove = True
        Form1.Visible = False
        Form1.sizeResize()

        If Form1.swResizeAndMove = False Then
            Form1.Visible = True
            MessageBox.Show(
                errMSG,
                "サイズ変更はキャンセルされました",
                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Form1.move2orderedPoint()
            Form1.Visible = True
            rezult = True
        End If

    End Sub

    Private Function osVer() As String
        ' "XP" is also the fallback for non-NT platforms, unknown major versions, and major 6 with
        ' a minor version above 3. Version 6.1, for example, maps to "7".
        Dim RtnStr As String = "XP"
        Dim Version As OperatingSystem
        Version = System.Environment.OSVersion
        If (Version.Platform = PlatformID.Win32NT) Then
            Select Case Version.Version.Major
                Case 5
                    RtnStr = "XP"
                Case 6
                    Select Case Version.Version.Minor
                        Case 0
                            RtnStr = "Vista"
                        Case 1
                            RtnStr = "7"
                        Case 2
                            RtnStr = "8"
                        Case 3
                            RtnStr = "8.1"
                        Case Else
                    End Select
                Case 10
                    RtnStr = "10"
                Case Else
            End Select
        End If
        Return RtnStr
    End Function


    Private Sub NumericUpDownSizeS_ValueChanged(
                sender As System.Object,
                e As System.EventArgs) Handles NumericUpDownSizeWidth.ValueChanged, NumericUpDownSizeHeight.ValueChanged
        ' Editing a size or position value ticks the matching checkbox so it is applied, but not
        ' while init is False.
        If init Then CheckBoxSIZE.Checked = True
    End Sub

    Private Sub NumericUpDownPointS_ValueChanged(
                sender As System.Object,
                e As System.EventArgs) Handles NumericUpDownPointX.ValueChanged, NumericUpDownPointY.ValueChanged
        If init Then CheckBoxPOINT.Checked = True
    End Sub

    Private Sub RadioButtonCenterS_CheckedChanged(
                sender As System.Object,
                e As System.EventArgs) Handles RadioButtonCenterX.CheckedChanged, RadioButtonCenterD.CheckedChanged, RadioButtonCenterW.CheckedChanged
        ' The labels are refreshed even before init, and only user changes afterwards tick
        ' CheckBoxCENTER.
        rbCentersText()
        If init Then CheckBoxCENTER.Checked = True
    End Sub

    Private Sub rbCentersText()
        Dim DisplayStyle As Boolean = True ' これだけだと説明が難しくて
        ' Comparing True with each Checked picks the first checked radio button in the order D, X,
        ' W. The point text is reformatted, so "{X=10,Y=20}" is shown as "[ X=10, Y=20 ]".
        If DisplayStyle = RadioButtonCenterD.Checked Then
            LabelPT.Text = Form1.DPT.ToString.Replace("{", "[ ").Replace("}", " ]").Replace(",", ", ")
            LabelSZ.Text = "( " & Form1.PMSZ.Width.ToString &
                            "×" & Form1.PMSZ.Height.ToString & " )"
        ElseIf DisplayStyle = RadioButtonCenterX.Checked Then
            LabelPT.Text = Form1.XPT.ToString.Replace("{", "[ ").Replace("}", " ]").Replace(",", ", ")
            LabelSZ.Text = "( " & Form1.MXSZ.Width.ToString &
                            "×" & Form1.MXSZ.Height.ToString & " )"
        ElseIf DisplayStyle = RadioButtonCenterW.Checked Then
            LabelPT.Text = Form1.WPT.ToString.Replace("{", "[ ").Replace("}", " ]").Replace(",", ", ")
            LabelSZ.Text = "( " & Form1.WASZ.Width.ToString &
                            "×" & Form1.WASZ.Height.ToString & " )"
        End If
    End Sub

    Private Sub ButtonResetPic_Click(sender As System.Object, e As System.EventArgs) Handles ButtonResetPic.Click
        GetResourcePic()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonGETpic_Click(
                sender As System.Object,
                e As System.EventArgs) Handles ButtonGETpic.Click
        If Form1.DiagPicIsDisplayed Then  '確認画面が表示されている
            Dim pIMGS24 As Size = Form1.ImgSzTbl(DialogPicture.ITP)
            Dim pIMG As Image = Form1.ImageTbl(DialogPicture.ITP)
            GETpic(pIMGS24, pIMG)
        Else
            ' When Form1.ITL is 0 and Form1.ITsw is False, there is no picture that could be
            ' shown, so the user is offered a file instead and the method ends either way.
            If Form1.ITL = 0 And Form1.ITsw = False Then ' 確認画面になんの画像も表示できない状態
                Dim result As DialogResult =
                    MessageBox.Show("現在、確認画面が保有する画像はありません。" & vbCrLf &
                                    vbCrLf &
                                    "パソコン内に保存されている画像ファイルを利用しますか？" & vbCrLf &
                                    vbCrLf &
                                    "　はい：　　パソコン内の画像ファイルを選択" & vbCrLf &
                                    "　いいえ：　今回は処理しない",
                       "画像の切り替え",
                       MessageBoxButtons.YesNo,
                       MessageBoxIcon.Question,
                       MessageBoxDefaultButton.Button2)
                Select Case result
                    Case Windows.Forms.DialogResult.Yes
                        PicFileRead()
                        ButtonOK.Select()
                        Exit Sub
                    Case Else
                        ButtonOK.Select()
                        Exit Sub
                End Select
            End If
            ' Otherwise the hidden confirmation picture is shown again first, and the image at
            ' DialogPicture.ITP is used.
            Form1.DiagPicDisp()
            Dim pIMGS As Size = Form1.ImgSzTbl(DialogPicture.ITP)
            Dim pIMG As Image = Form1.ImageTbl(DialogPicture.ITP)
            GETpic(pIMGS, pIMG)
            MessageBox.Show(
                   "非表示となっていた確認画面を再表示して" & vbCrLf &
                   "画質調整のための画像を切り替えました。" & vbCrLf &
                   vbCrLf &
                   "もし、意図していた画像と異なる場合がありましたら" & vbCrLf &
                   "確認画面で画像を選び直した上で" & vbCrLf &
                   "もう一度［画像］ボタンで処理してください。",
                   "画像の切り替え",
                   MessageBoxButtons.OK,
                   MessageBoxIcon.Information)
        End If
        ButtonOK.Select()
    End Sub

    Private Sub GETpic(pSIZ As Size, pIMG As Image)
        ' The preview bitmap always has the PictureBox's size, and the image is drawn at its
        ' top-left corner, so any unused area stays transparent.
        Dim pBMP As Bitmap = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim pGrf As Graphics = Graphics.FromImage(pBMP)
        Dim pbSZ As Size = New Size(pSIZ.Width, pSIZ.Height)
        ' An image larger than the box in either direction is always scaled down. A smaller image
        ' is scaled up only when CheckBoxZoomUP is checked; otherwise it is drawn 1:1 with
        ' MyPicHRT set to 1.
        If PictureBox1.Width < pSIZ.Width Or PictureBox1.Height < pSIZ.Height Then
            KakuSyuku(pSIZ, pbSZ)
            pGrf.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        ElseIf CheckBoxZoomUP.Checked = True Then
            KakuSyuku(pSIZ, pbSZ)
            pGrf.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        Else
            pbSZ.Width = pSIZ.Width
            pbSZ.Height = pSIZ.Height
            MyPicHRT = 1
        End If
        pGrf.DrawImage(pIMG, 0, 0, pbSZ.Width, pbSZ.Height)
        pGrf.Dispose()
        PictureBox1.Image = pBMP
        ' The same bitmap is kept in MyPicIMG and MyPicSIZ for Simulation, which runs last so the
        ' adjustment preview uses the new image.
        MyPicIMG = pBMP
        MyPicSIZ = pbSZ

        Simulation()
    End Sub

    Private Sub KakuSyuku(pSIZ As Size, ByRef pbSZ As Size) ' 倍率を算出し、サイズを返す
        ' The smaller of the two box/image ratios is used, so the whole image fits. A 1600×900
        ' image in a 400×300 box gives rW=0.25 and rH≈0.333, so the result is 400×225 and MyPicHRT
        ' is 0.25. Single-to-Integer assignment rounds to the nearest whole number.
        Dim rW As Single = PictureBox1.Width / pSIZ.Width
        Dim rH As Single = PictureBox1.Height / pSIZ.Height
        If rW < rH Then
            pbSZ.Width = pSIZ.Width * rW
            pbSZ.Height = pSIZ.Height * rW
            MyPicHRT = rW
        Else
            pbSZ.Width = pSIZ.Width * rH
            pbSZ.Height = pSIZ.Height * rH
            MyPicHRT = rH
        End If
    End Sub

    Private Sub ButtonGETfile_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGETfile.Click
        PicFileRead()
        ButtonOK.Select()
    End Sub

    Private Sub PicFileRead()
        Dim ofdL As New OpenFileDialog
        ' The dialog reopens with the last file name, folder and filter index saved in Form1, and
        ' these are updated after each successful pick.
        ofdL.FileName = Form1.optReadFileName
        ofdL.InitialDirectory = Form1.optReadFilePath
        ofdL.Filter = "BMP画像|*.bmp" &
                    "|GIF画像|*.gif" &
                    "|JPEG画像|*.jpg;*.jpeg" &
                    "|PNG画像|*.png" &
                    "|TIFF画像|*.tif;*.tiff" &
                    "|すべてのファイル|*.*"
        ofdL.FilterIndex = Form1.optReadFilterIndex
        ofdL.Title = "読み込む画像ファイルを選択してください"
        ofdL.RestoreDirectory = True
        If ofdL.ShowDialog() = DialogResult.OK Then
            Dim pIMG As Image
            ' The extension check is case-insensitive. It is needed because the "all files" filter
            ' lets any file be chosen.
            Select Case Path.GetExtension(ofdL.FileName).ToLower()
                Case ".bmp", ".gif", ".jpg", ".jpeg", ".png", ".tif", ".tiff"
                    '処理しない
                Case Else
                    MessageBox.Show(
                        "BMP, GIF, JPEG, PNG, TIFF のうち" & vbCrLf &
                        "いずれかの形式の画像ファイルを選択してください。",
                         "対象外のファイルが指定されました",
                         MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
            End Select
            pIMG = Form1.CreateImage(ofdL.FileName)
            Form1.optReadFilePath = Path.GetDirectoryName(ofdL.FileName)
            Form1.optReadFileName = Path.GetFileName(ofdL.FileName)
            Form1.optReadFilterIndex = ofdL.FilterIndex
            ' GETpic draws a copy into its own bitmap, so the loaded image can be disposed right
            ' after.
            GETpic(pIMG.Size, pIMG)
            pIMG.Dispose()
        End If
    End Sub

    Private Sub ButtonFileSize_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFileSize.Click
        PicFileSize()
        ButtonOK.Select()
    End Sub

    Private Sub PicFileSize()
        Dim ofdL As New OpenFileDialog
        ofdL.FileName = Form1.optReadFileName
        ofdL.InitialDirectory = Form1.optReadFilePath
        ofdL.Filter = "BMP画像|*.bmp" &
                    "|GIF画像|*.gif" &
                    "|JPEG画像|*.jpg;*.jpeg" &
                    "|PNG画像|*.png" &
                    "|TIFF画像|*.tif;*.tiff" &
                    "|すべてのファイル|*.*"
        ofdL.FilterIndex = Form1.optReadFilterIndex
        ofdL.Title = "読み込む画像ファイルを選択してください"
        ofdL.RestoreDirectory = True
        If ofdL.ShowDialog() = DialogResult.OK Then
            Dim pIMG As Image
            Select Case Path.GetExtension(ofdL.FileName).ToLower()
                Case ".bmp", ".gif", ".jpg", ".jpeg", ".png", ".tif", ".tiff"
                    '処理しない
                Case Else
                    MessageBox.Show(
                        "BMP, GIF, JPEG, PNG, TIFF のうち" & vbCrLf &
                        "いずれかの形式の画像ファイルを選択してください。",
                         "対象外のファイルが指定されました",
                         MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
            End Select
            pIMG = Form1.CreateImage(ofdL.FileName)
            Form1.optReadFilePath = Path.GetDirectoryName(ofdL.FileName)
            Form1.optReadFileName = Path.GetFileName(ofdL.FileName)
            Form1.optReadFilterIndex = ofdL.FilterIndex
            ' Only the image's dimensions are used. Setting them ticks CheckBoxSIZE through the
            ' ValueChanged handler when init is True.
            NumericUpDownSizeWidth.Value = pIMG.Size.Width
            NumericUpDownSizeHeight.Value = pIMG.Size.Height
            pIMG.Dispose()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim strSel As String
        Dim cb As ComboBox = CType(sender, ComboBox)
        ' Index 0 and items starting with "-" are not sizes and are ignored.
        If cb.SelectedIndex = 0 Then Exit Sub
        ' 選ばれたものの中身を ちょっと扱いやすくしておく
        strSel = CStr(cb.SelectedItem)
        If strSel.StartsWith("-") Then Exit Sub
        ' Takes the text between the first character and the character before the first space. For
        ' an item like "(1920×1080) label", the space is at index 11, Substring(1, 9) gives
        ' "1920×1080", and it is then split at "×".
        strSel = strSel.Substring(1, strSel.IndexOf(" ") - 2)
        Dim printableCorners As Integer = strSel.IndexOf("×")
        Dim prtStringW As Integer = strSel.Substring(0, printableCorners)
        Dim prtStringH As Integer = strSel.Substring(printableCorners + 1, strSel.Length - printableCorners - 1)
        NumericUpDownSizeWidth.Value = CType(prtStringW, Integer)
        NumericUpDownSizeHeight.Value = CType(prtStringH, Integer)
    End Sub

    Private Sub ComboBox1_DrawItem(sender As System.Object, e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        Dim cb As ComboBox = CType(sender, ComboBox)
        Dim itemString As String
        Dim colorNo As Integer = 0  'ー：２　-＊：９
        ' Index -1 draws the edit portion using cb.Text. Index 0 and -1 always use the normal
        ' colour and font.
        If e.Index > -1 Then
            itemString = cb.Items(e.Index).ToString()
        Else
            itemString = cb.Text
        End If
        If e.Index > 0 Then
            Dim strSel As String = itemString
            If Not itemString.StartsWith("-") Then
                strSel = strSel.Substring(1, strSel.IndexOf(" ") - 2)
                Dim printableCorners As Integer = strSel.IndexOf("×")
                Dim prtsW As Integer = CType(strSel.Substring(0, printableCorners), Integer)
                Dim prtsH As Integer = CType(strSel.Substring(printableCorners + 1, strSel.Length - printableCorners - 1), Integer)
                ' Each size is compared with Form1.PMSZ. If it fits as-is it keeps the normal
                ' colour. If it fits only when width and height are swapped it is orange (1), and
                ' if it fits neither way it is red (2). With PMSZ 1920×1080, 1080×1920 is orange
                ' and 2560×1440 is red.
                If prtsW > Form1.PMSZ.Width Or prtsH > Form1.PMSZ.Height Then
                    If prtsH > Form1.PMSZ.Width Or prtsW > Form1.PMSZ.Height Then
                        colorNo = 2
                    Else
                        colorNo = 1
                    End If
                Else
                    colorNo = 0
                End If
            Else
                colorNo = 9
            End If
        End If
        Dim fontL As Font = New Font(cb.Font.Name, cb.Font.Size)
        Dim brush As SolidBrush = New SolidBrush(e.ForeColor)
        Select Case colorNo
            Case 1
                brush.Dispose()
                brush = New SolidBrush(Color.Orange)
            Case 2
                brush.Dispose()
                brush = New SolidBrush(Color.Red)
            Case 9
                fontL.Dispose()
                fontL = New Font(cb.Font.Name,
                    cb.Font.Size, FontStyle.Bold Or FontStyle.Underline)
        End Select
        ' The text is centred vertically in the item bounds using its measured height.
        Dim yy As Single = (e.Bounds.Height - e.Graphics.MeasureString(itemString, fontL).Height) / 2
        e.Graphics.DrawString(itemString, fontL, brush, e.Bounds.X, e.Bounds.Y + yy)
        fontL.Dispose()
        brush.Dispose()
        e.DrawFocusRectangle()
    End Sub

    Private Sub CheckBoxZoomUP_CheckedChanged(
                sender As System.Object,
                e As System.EventArgs) Handles CheckBoxZoomUP.CheckedChanged
        ' Only the label changes here, and GETpic reads Checked when it next scales an image.
        If CheckBoxZoomUP.Checked Then
            CheckBoxZoomUP.Text = "拡大可"
        Else
            CheckBoxZoomUP.Text = "等倍迄"
        End If
    End Sub

    Private Sub NumericUpDownBrightness_ValueChanged(
                sender As System.Object,
                e As System.EventArgs) Handles NumericUpDownBrightness.ValueChanged
        ' The trackbar and Form1.optBrightness are updated even before init, so initial values
        ' reach both. Only after init does the matching simulation radio button get selected and
        ' Simulation rerun.
        TrackBarBrightness.Value = Convert.ToInt32(NumericUpDownBrightness.Value)
        Form1.optBrightness = Convert.ToDouble(NumericUpDownBrightness.Value)
        If init = False Then Exit Sub
        RadioButtonSimul01.Checked = True
        Simulation()
    End Sub

    Private Sub NumericUpDownContrast_ValueChanged(
                sender As System.Object,
                e As System.EventArgs) Handles NumericUpDownContrast.ValueChanged
        ' Same pattern as brightness: the trackbar and Form1.optContrast are kept in step, and the
        ' preview is redrawn only once init is True.
        TrackBarContrast.Value = Convert.ToInt32(NumericUpDownContrast.Value)
        Form1.optContrast = Convert.ToDouble(NumericUpDownContrast.Value)
        If init = False Then Exit Sub
        RadioButtonSimul02.Checked = True
        Simulation()
    End Sub

    Private Sub NumericUpDownSATURATION_ValueChanged(
                sender As System.Object,
                e As System.EventArgs) Handles NumericUpDownSATURATION.ValueChanged
        ' Saturation is stored as Single, unlike brightness and contrast, which are stored as
        ' Double. Otherwise this follows the same sync-then-simulate pattern.
        TrackBarSATURATION.Value = Convert.ToInt32(NumericUpDownSATURATION.Value)
        Form1.optSATURATION = Convert.ToSingle(NumericUpDownSATURATION.Value)
        If init = False Then Exit Sub
        RadioButtonSimul03.Checked = True
        Simulation()
    End Sub

End Class
