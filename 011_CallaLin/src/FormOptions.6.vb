' Options-dialog code for four jobs: painting the colour-sync toggle from its Tag, working out
' per-channel 0–255 limits from channel differences, picking a colour and resetting the RGB track
' bars, and sizing the main form or Form2 to another application's window. Window targeting runs
' in a fixed order. TaisyouSentaku records the inner/outer choice, hides the dialog, stores this
' process's ID and starts TimerAttatch. Each tick of attatchment watches the foreground window
' until it can call form_ResizeMove, which stops the timer, applies the rectangle and closes the
' dialog. The remaining handlers copy presets into numeric boxes, swap width and height, select
' text on entry, and move focus back to ButtonOK.
Partial Public Class FormOptions
    Inherits Form

#Region "ツールのリクエストに応える機能"

    ''' <summary>
    ''' Owner-paints the sync button according to its Tag, which is Nothing, "RGB", "RG", "GB" or
    ''' "RB". Every case first fills the client area inset by one pixel, so the button's own border
    ''' stays visible. The two-channel cases then draw a GreenYellow block or a gray band over part
    ''' of that fill to show which pair of channels is linked.
    ''' </summary>
    Private Sub Button_ColorTrackFixing_Paint(sender As Object, e As PaintEventArgs)
        Dim bt As Button = DirectCast(sender, Button)
        Dim str As String = bt.Text
        Dim rect As Rectangle = bt.ClientRectangle
        Dim sf As New StringFormat
        Dim sb As New SolidBrush(bt.BackColor)
        ' This one-pixel black pen is used only to outline the block in the "RG" and "GB" cases.
        Dim lineP As New Pen(Brushes.Black)
        Dim font As Font = bt.Font
        sf.Alignment = StringAlignment.Near   '文字列描画の基点は文字の左上
        sf.LineAlignment = StringAlignment.Center
        Select Case bt.Tag
            Case Nothing
                sb.Dispose() : sb = New SolidBrush(Color.DarkGray)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
                sb.Dispose() : sb = New SolidBrush(bt.ForeColor)
                ' Five one-glyph lines stack vertically to fit a tall, narrow button. They are
                ' drawn left-aligned and vertically centred in a rectangle inset 2 px at the sides
                ' and 1 px at top and bottom.
                str = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                rect = New Rectangle(rect.X + 2, rect.Y + 1, rect.Width - 4, rect.Height - 2)
                e.Graphics.DrawString(str, font, sb, rect, sf)
            Case "RGB"
                sb.Dispose() : sb = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
                sb.Dispose() : sb = New SolidBrush(Color.Red)
                str = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                rect = New Rectangle(rect.X + 2, rect.Y + 1, rect.Width - 4, rect.Height - 2)
                e.Graphics.DrawString(str, font, sb, rect, sf)
            Case "RG"
                sb.Dispose() : sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
                sb.Dispose() : sb = New SolidBrush(Color.GreenYellow)
                ' The top-left block is three quarters of the width and two thirds of the height.
                ' For a 40×90 client area that is 30×60 starting at (1,1), with the outline drawn
                ' from (0,0).
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width \ 4 * 3, rect.Height \ 3 * 2)
                e.Graphics.DrawRectangle(lineP, rect.X, rect.Y, rect.Width \ 4 * 3, rect.Height \ 3 * 2)
                sf.Alignment = StringAlignment.Center
                sb.Dispose() : sb = New SolidBrush(Color.Red)
                str = "連" & vbCrLf & "動"
                ' The text rectangle covers the same block, and Alignment was switched to Center
                ' just above, so the two glyphs are centred inside it. The / divisions give
                ' Doubles that are converted to Integer, for example 40/4*3 = 30.
                rect = New Rectangle(rect.X + 2, rect.Y + 2, rect.Width / 4 * 3, rect.Height / 3 * 2)
                e.Graphics.DrawString(str, font, sb, rect, sf)
            Case "GB"
                sb.Dispose() : sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
                sb.Dispose() : sb = New SolidBrush(Color.GreenYellow)
                ' This block has the same size as in the "RG" case but starts Height\3 lower, so
                ' it sits at the bottom-left. For a height of 90 it starts at y = 30.
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + rect.Height \ 3, rect.Width \ 4 * 3, rect.Height \ 3 * 2)
                e.Graphics.DrawRectangle(lineP, rect.X, rect.Y + rect.Height \ 3, rect.Width \ 4 * 3, rect.Height \ 3 * 2)
                sf.Alignment = StringAlignment.Center
                sb.Dispose() : sb = New SolidBrush(Color.Red)
                str = "連" & vbCrLf & "動"
                rect = New Rectangle(rect.X + 2, rect.Y + rect.Height / 3, rect.Width / 4 * 3, rect.Height / 3 * 2)
                e.Graphics.DrawString(str, font, sb, rect, sf)
            Case "RB"
                sb.Dispose() : sb = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
                sb.Dispose() : sb = New SolidBrush(Color.Gray)
                ' The gray band covers the middle third of the height at two thirds of the width,
                ' separating the two glyphs. For 40×90 it runs from y = 30, is 26 wide and is 30
                ' high.
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + rect.Height \ 3, rect.Width \ 3 * 2, rect.Height \ 3)
                e.Graphics.DrawRectangle(lineP, rect.X, rect.Y + rect.Height \ 3, rect.Width \ 3 * 2, rect.Height \ 3)
                sf.Alignment = StringAlignment.Center
                sb.Dispose() : sb = New SolidBrush(Color.Red)
                str = "連"
                rect = New Rectangle(rect.X + 2, rect.Y + 1, rect.Width - 4, rect.Height / 3)
                e.Graphics.DrawString(str, font, sb, rect, sf)
                str = "動"
                ' rect was replaced by the top-third rectangle two lines up, so it is reset to the
                ' client area before the bottom third is computed. With a height of 90, 動 is drawn
                ' in the band from y = 60.
                rect = bt.ClientRectangle
                rect = New Rectangle(rect.X + 2, rect.Y + rect.Height / 3 * 2, rect.Width - 4, rect.Height / 3)
                e.Graphics.DrawString(str, font, sb, rect, sf)
        End Select

        ' The brush, pen and StringFormat were created here and are disposed here. font is the
        ' button's own Font, so it is left alone.
        sb.Dispose()
        lineP.Dispose()

        sf.Dispose()

    End Sub


    ''' <summary>
    ''' Returns through the ByRef arguments the lowest and highest value each channel may take.
    ''' Keeping every channel inside its limits leaves the linked channels' given differences inside
    ''' 0–255. The Tag of Button_ColorTrackSync chooses which differences count. The signed offsets
    ''' comR, comG and comB are then ordered, and each ordering maps abs differences to raised
    ''' minimums and lowered maximums. Every branch assigns all six outputs.
    ''' </summary>
    Private Sub ColorFixingMinMax(ColorDiff_RG As Integer, ColorDiff_RB As Integer, ColorDiff_GB As Integer, ByRef rMin As Integer, ByRef rMax As Integer, ByRef gMin As Integer, ByRef gMax As Integer, ByRef bMin As Integer, ByRef bMax As Integer)
        Dim absRG As Integer = Math.Abs(ColorDiff_RG)
        Dim absRB As Integer = Math.Abs(ColorDiff_RB)
        Dim absGB As Integer = Math.Abs(ColorDiff_GB)
        Dim comR As Integer = 0
        Dim comG As Integer = 0
        Dim comB As Integer = 0
        ' The Tag is an Object compared with strings. A Tag of Nothing or any other value leaves
        ' all three offsets at zero, and the first branch below then gives the full 0–255 range
        ' for every channel.
        Select Case Button_ColorTrackSync.Tag
            Case "RGB", "RG", "RB"
                comR = 0
                comG = -ColorDiff_RG '緑よりは赤
                comB = -ColorDiff_RB '青よりは赤
            Case "GB"
                comR = 0
                comG = 0
                comB = -ColorDiff_GB '青よりは緑
        End Select

        ' Select Case True runs the first Case whose condition is True. The nested cases cover
        ' every ordering of the three offsets.
        Select Case True
            Case comR = comG '同じ
                Select Case True
                    Case comG = comB '同じ
                        rMin = 0
                        gMin = 0
                        bMin = 0

                        rMax = 255
                        gMax = 255
                        bMax = 255
                    Case comG > comB 'g>b
                        rMin = 0 + absRB
                        gMin = 0 + absGB
                        bMin = 0

                        rMax = 255
                        gMax = 255
                        bMax = 255 - absGB
                    Case comG < comB 'g<b
                        rMin = 0
                        gMin = 0
                        bMin = 0 + absGB

                        rMax = 255 - absRB
                        gMax = 255 - absGB
                        bMax = 255
                End Select
            ' Worked example with Tag "RG" and differences RG=30, RB=50, GB=20. The offsets become
            ' comR=0, comG=-30, comB=-50, which falls in r>g and g>b. The results are rMin=50,
            ' gMin=20, bMin=0, rMax=255, gMax=225 and bMax=205.
            Case comR > comG 'r>g
                Select Case True
                    Case comG = comB '同じ
                        rMin = 0 + absRG
                        gMin = 0
                        bMin = 0

                        rMax = 255
                        gMax = 255 - absRG
                        bMax = 255 - absRB
                    Case comG > comB 'g>b
                        rMin = 0 + absRB
                        gMin = 0 + absGB
                        bMin = 0

                        rMax = 255
                        gMax = 255 - absRG
                        bMax = 255 - absRB
                    Case comG < comB 'g<b
                        ' Inside r>g with g<b, red and blue can still be in either order. The Else
                        ' branch also takes r=b.
                        If comR > comB Then  'r>b
                            rMin = 0 + absRG
                            gMin = 0
                            bMin = 0 + absGB

                            rMax = 255
                            gMax = 255 - absRG
                            bMax = 255 - absRB
                        Else 'r<b
                            rMin = 0 + absRG
                            gMin = 0
                            bMin = 0 + absGB

                            rMax = 255 - absRB
                            gMax = 255 - absGB
                            bMax = 255
                        End If
                End Select
            Case comR < comG 'r<g
                Select Case True
                    Case comG = comB '同じ
                        rMin = 0
                        gMin = 0 + absRG
                        bMin = 0 + absRB

                        rMax = 255 - absRG
                        gMax = 255
                        bMax = 255
                    Case comG > comB 'g>b
                        ' Inside r<g with g>b, the relative order of red and blue picks between
                        ' the two limit sets. The Else branch also takes r=b.
                        If comR > comB Then  'r>b
                            rMin = 0 + absRB
                            gMin = 0 + absGB
                            bMin = 0

                            rMax = 255 - absRG
                            gMax = 255
                            bMax = 255 - absGB
                        Else 'r<b
                            rMin = 0
                            gMin = 0 + absRG
                            bMin = 0 + absRB
                            rMax = 255 - absRG
                            gMax = 255
                            bMax = 255 - absGB
                        End If
                    Case comG < comB 'g<b
                        rMin = 0
                        gMin = 0 + absRG
                        bMin = 0 + absRB

                        rMax = 255 - absRB
                        gMax = 255 - absGB
                        bMax = 255
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Opens the colour dialog on the main picture box's current colour, with that colour preloaded
    ''' as the first custom colour.
    ''' </summary>
    Private Sub ButtonColorDialog_Click(sender As Object, e As EventArgs) Handles ButtonColorDialog.Click
        Dim GOTrgb As Color = Form1.PictureBox1.BackColor
        ' CustomColors takes integers laid out as 0x00BBGGRR, so blue is formatted first. For
        ' R=0x12, G=0x34, B=0x56 the string is "#563412".
        Dim dyRGB As String = String.Format("#{0:X2}{1:X2}{2:X2}", GOTrgb.B, GOTrgb.G, GOTrgb.R)
        ' Swapping "#" for "&H" lets VB's implicit string-to-Integer conversion read the text as
        ' hex, so "&H563412" becomes 5649426.
        Dim intRgb As Integer = dyRGB.Replace("#", "&H")
        ColorDialog1.Color = GOTrgb
        ColorDialog1.CustomColors = {intRgb}
        ColorDialog1.FullOpen = True
        Dim resultCL As DialogResult = ColorDialog1.ShowDialog()
        If resultCL = System.Windows.Forms.DialogResult.OK Then
            Form1.PictureBox1.BackColor = ColorDialog1.Color
            ' After a colour is accepted, the track bars are resynchronised to it through
            ' ColorGimmick_Reset.
            ColorGimmick_Reset(False)
        End If

    End Sub

    ''' <summary>
    ''' Does nothing until init is True. It then turns channel sync off by setting the Tag to
    ''' Nothing, which makes ColorFixingMinMax return the full 0–255 range. Next it loads the
    ''' picture box colour into the three track bars and calls FrameColorChange with that colour.
    ''' RGB_Control is True only while the three Value assignments run. NumericRGB_Operation stays
    ''' False for the whole body and is set back to True at the end.
    ''' </summary>
    Public Sub ColorGimmick_Reset(sw As Boolean)
        If init = False Then Return
        NumericRGB_Operation = False
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()
        Dim myRGB As Color = Form1.PictureBox1.BackColor
        RGB_Control = True
        TrackBar_ColorR.Value = myRGB.R
        TrackBar_ColorG.Value = myRGB.G
        TrackBar_ColorB.Value = myRGB.B
        RGB_Control = False
        FrameColorChange(myRGB)
        NumericRGB_Operation = True
    End Sub

#End Region

#Region "タイトルバー・全体最小化ボタン以外の窓の対象を選択する"

    ''' <summary>
    ''' Refused while Form1.F2Avail is set. Otherwise it chooses the main form (FormSW = 0) as the
    ''' thing to resize and starts the selection flow.
    ''' </summary>
    Private Sub ButtonWindow_Click(sender As Object, e As EventArgs) Handles ButtonWindow.Click
        If Form1.F2Avail Then
            MessageBox.Show("簡易パネルの利用中には" & vbCrLf & "本機能は利用できません。",
                              "対象選択・条件エラー", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return
        End If
        Form1.FormSW = 0
        TaisyouSentaku()
    End Sub

    ''' <summary>
    ''' The Yes/No/Cancel prompt sets INNoutSIDE. Yes means form_ResizeMove will use the window's
    ''' inner rectangle, and No means the outer frame is included. Cancel, including closing the
    ''' box, returns before anything is hidden or started.
    ''' </summary>
    Sub TaisyouSentaku()
        Dim mainSub As String = ""
        ' myHandle is assigned here only when FormSW is 0. Otherwise it keeps whatever value it
        ' already had.
        If Form1.FormSW = 0 Then mainSub = "メイン画面" : myHandle = Form1.Handle Else mainSub = "窓枠部分"
        Select Case MessageBox.Show("当アプリの" & mainSub & "の大きさを" & vbCrLf &
                                    "次にクリックするウインドウの位置と大きさに合わせます。" & vbCrLf &
                                    "（当機能利用時は他のオプション項目の指定は無視されます。）" & vbCrLf & vbCrLf &
                                    "下の[はい]または[いいえ]で、このメッセージが消えたあとに" & vbCrLf &
                                    "対象にしたいアプリ等のウインドウをクリックすると" & vbCrLf &
                                    "そのウインドウを対象にできます。" & vbCrLf &
                                    "（当アプリ自体や特定のダイアログなど対象外のものがあります）" & vbCrLf & vbCrLf &
                                    "以下では 対象にするウインドウの 外枠の扱いを選べます。" & vbCrLf &
                        "ウインドウ枠の 内側部分を対象にしますか？" & vbCrLf & vbCrLf &
                        "　はい：　　　　ウインドウ枠の 内側部分を対象にする" & vbCrLf &
                        "　いいえ：　　　ウインドウの 外枠までを対象に含める" & vbCrLf &
                        "　キャンセル：　今回は処理しない",
                                 "対象選択：対象ウインドウの選択",
                                   MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Case System.Windows.Forms.DialogResult.Yes
                INNoutSIDE = True
            Case System.Windows.Forms.DialogResult.No
                INNoutSIDE = False
            Case System.Windows.Forms.DialogResult.Cancel
                MessageBox.Show("処理はキャンセルされました。",
                                "対象選択のキャンセル",
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
        End Select
        ' With Opacity at 0 the dialog stays open but cannot be seen, so the user's next click
        ' lands on the target window. An Integer FormSW is used as a Boolean, so any non-zero
        ' value also hides Form1.
        Opacity = 0
        If Form1.FormSW Then Form1.Visible = False
        getMyProcess()
        attatchsw = True
        ' attatchsw must be True before the timer starts, or the first tick takes the stop branch.
        TimerAttatch.Start()
    End Sub

    Private Sub TimerAttatch_Tick(sender As Object, e As EventArgs) Handles TimerAttatch.Tick
        attatchment()
    End Sub


    ''' <summary>
    ''' Thread ID whose input queue is currently attached to ours, or 0 when none is attached. It is
    ''' used to detach before attaching to another thread and when selection ends.
    ''' </summary>
    Private attachedThreadId As Integer = 0

    ''' <summary>
    ''' Runs on every timer tick while selecting. When our own window is in front, foreground is
    ''' pushed back to the last other window. When a new window comes in front, input is detached
    ''' from the previous thread and attached to the new window's thread. Once a window that is not
    ''' ours is in front, it is matched to a process by MainWindowHandle and the resize is
    ''' triggered.
    ''' </summary>
    Private Sub attatchment()
        ' The Win32 GetWindowThreadProcessId returns the thread ID. Passing 0 as the second
        ' argument skips retrieving the process ID.
        myThreadProcessId = GetWindowThreadProcessId(myHandle, 0)
        If attatchsw Then
            targetWindowHandle = GetForegroundWindow()
            If (targetWindowHandle = myHandle) Then
                SetForegroundWindow(OldWindowHandle)
            Else
                If (targetWindowHandle <> OldWindowHandle) Then
                    Dim targetThreadId As Integer = GetWindowThreadProcessId(targetWindowHandle, 0)
                    If attachedThreadId <> 0 Then AttachThreadInput(myThreadProcessId, attachedThreadId, False)
                    AttachThreadInput(myThreadProcessId, targetThreadId, True)
                    attachedThreadId = targetThreadId
                    OldWindowHandle = targetWindowHandle
                End If
            End If
            ' A zero handle or our own window means nothing has been picked yet, so the tick ends
            ' and polling continues.
            If targetWindowHandle = IntPtr.Zero Or targetWindowHandle = myHandle Then Return
            Dim ps As Process() = Process.GetProcesses()
            Dim p As New Process()
            Dim pf As Boolean = False
            ' p doubles as the loop variable. After an Exit For it holds the matched process, and
            ' the process ID and name are copied out because later code uses only those.
            For Each p In ps
                If p.MainWindowHandle = targetWindowHandle Then
                    targetProcess = p
                    targetProcessID = p.Id
                    targetProcessName = p.ProcessName
                    pf = True
                    Exit For
                End If
            Next p
            ' All process objects from the snapshot except p are disposed here, and p is closed
            ' and disposed just after.
            For Each q As Process In ps
                If q IsNot p Then q.Dispose()
            Next q
            p.Close()
            p.Dispose()
            ' A match owned by our own process keeps polling. A foreground window that is no
            ' process's main window, such as a secondary window, is still used for the resize,
            ' with a beep.
            If pf Then
                If targetProcessID <> myProcessID Then
                    form_ResizeMove()
                End If
            Else
                form_ResizeMove()
                Beep()
            End If

        Else
            ' When attatchsw has been cleared, polling stops, focus returns to our window and any
            ' attached input is released.
            TimerAttatch.Stop()
            SetForegroundWindow(myHandle)
            If attachedThreadId <> 0 Then AttachThreadInput(myThreadProcessId, attachedThreadId, False) : attachedThreadId = 0 : OldWindowHandle = IntPtr.Zero
        End If
    End Sub

    Private Sub getMyProcess()
        myProcess = Process.GetCurrentProcess()
        myProcessID = myProcess.Id
    End Sub

    ''' <summary>
    ''' The timer is stopped first so no further tick can start a second resize. Input detachment
    ''' mirrors the stop branch of attatchment. The chosen rectangle is then applied either to the
    ''' main form through its opt* fields or to Form2 through siz and loc. Each form is hidden while
    ''' it is resized and moved. The options dialog closes at the end.
    ''' </summary>
    Private Sub form_ResizeMove()
        TimerAttatch.Stop()
        SetForegroundWindow(myHandle)
        If attachedThreadId <> 0 Then AttachThreadInput(myThreadProcessId, attachedThreadId, False) : attachedThreadId = 0 : OldWindowHandle = IntPtr.Zero
        Dim tgwnd As New WindowController.Window(targetProcessName)
        ' Every branch below replaces this starting value.
        Dim rec As Rectangle = New Rectangle(Form1.Location, Form1.Size)
        If INNoutSIDE Then
            rec = tgwnd.targetRectINN(targetWindowHandle)
        ElseIf Form1.OSverSW = "10" And Form1.Win10sw Then
            rec = WindowHelper.GetWindowRectangle(targetWindowHandle)
            ' For Form2 on this path the rectangle grows by ww on the left, right and bottom. For
            ' example, with ww=8, X drops by 8, Width grows by 16 and Height by 8.
            If Form1.FormSW Then
                rec.Width += ww * 2
                rec.Height += ww
                rec.X -= ww
            End If
        Else
            rec = tgwnd.targetRectOUT(targetWindowHandle)
        End If
        If Form1.FormSW = 0 Then
            Form1.optNUMszW = rec.Width
            Form1.optNUMszH = rec.Height
            Form1.optNUMptX = rec.X
            Form1.optNUMptY = rec.Y

            Form1.Visible = False
            Form1.F1sizeResize()

            Form1.F1move2orderedPoint()
            Form1.Visible = True
            Form1.Frame()
        Else
            ' Form1 was hidden in TaisyouSentaku when FormSW was non-zero, so it is shown again
            ' before Form2 is moved.
            Form1.Visible = True
            Form2.siz = rec.Size
            Form2.loc = rec.Location

            Form2.Visible = False
            Form2.F2sizeResize()

            Form2.F2move2orderedPoint()
            Form2.Visible = True
            Form2.Form1_refresher()
        End If
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Editing the size ticks its option check box, but only once init is True. Changes made while
    ''' init is False leave the box alone.
    ''' </summary>
    Private Sub NumericUpDownSizeS_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownSizeWidth.ValueChanged, NumericUpDownSizeHeight.ValueChanged
        If init Then CheckBoxSIZE.Checked = True
    End Sub

    Private Sub NumericUpDownPointS_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownPointX.ValueChanged, NumericUpDownPointY.ValueChanged
        If init Then CheckBoxPOINT.Checked = True
    End Sub

    ''' <summary>
    ''' Refreshes the reference labels for the newly chosen centre mode, then ticks the centre
    ''' option once init is True.
    ''' </summary>
    Private Sub RadioButtonCenterS_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCenterD.CheckedChanged, RadioButtonCenterX.CheckedChanged, RadioButtonCenterW.CheckedChanged
        rbCentersText()
        If init Then CheckBoxCENTER.Checked = True
    End Sub

    ''' <summary>
    ''' Rewrites the ToString text of the chosen point, so a value printed as {X=0,Y=0} shows as [
    ''' X=0, Y=0 ], next to the matching size.
    ''' </summary>
    Private Sub rbCentersText()
        Select Case True
            Case RadioButtonCenterD.Checked
                LabelPT.Text = Form1.DPT.ToString.Replace("{", "[ ").Replace("}", " ]").Replace(",", ", ")
                LabelSZ.Text = "( " & Form1.PMSZ.Width.ToString & "×" & Form1.PMSZ.Height.ToString & " )"
            Case RadioButtonCenterX.Checked
                LabelPT.Text = Form1.XPT.ToString.Replace("{", "[ ").Replace("}", " ]").Replace(",", ", ")
                LabelSZ.Text = "( " & Form1.MXSZ.Width.ToString & "×" & Form1.MXSZ.Height.ToString & " )"
            Case RadioButtonCenterW.Checked
                LabelPT.Text = Form1.WPT.ToString.Replace("{", "[ ").Replace("}", " ]").Replace(",", ", ")
                LabelSZ.Text = "( " & Form1.WASZ.Width.ToString & "×" & Form1.WASZ.Height.ToString & " )"
        End Select
    End Sub

    ''' <summary>
    ''' Item 0 and items starting with "-" carry no size. For an item such as "[1280×720] HD" the
    ''' first space is at index 10, so Substring(1, 8) gives "1280×720". It then splits at × into
    ''' 1280 and 720, converting implicitly to Integer.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim cb As ComboBox = DirectCast(sender, ComboBox)
        If cb.SelectedIndex = 0 Then Return
        Dim str As String = cb.SelectedItem
        If str.StartsWith("-") Then Return
        Dim xWi As Integer
        str = str.Substring(1, str.IndexOf(" ") - 2)
        xWi = str.IndexOf("×")
        Dim wi As Integer = str.Substring(0, xWi)
        Dim hei As Integer = str.Substring(xWi + 1, str.Length - xWi - 1)
        NumericUpDownSizeWidth.Value = wi
        NumericUpDownSizeHeight.Value = hei
    End Sub

    ''' <summary>
    ''' Owner-draws each list entry, colouring size items by how they fit Form1.PMSZ. Sizes that fit
    ''' keep the default colour. Sizes that fit only when rotated are orange, sizes that fit neither
    ''' way are red, and "-" items are bold and underlined. Item 0 and the edit area (index -1) are
    ''' drawn plainly.
    ''' </summary>
    Private Sub ComboBox1_DrawItem(sender As Object, e As DrawItemEventArgs)
        e.DrawBackground()
        Dim cb As ComboBox = DirectCast(sender, ComboBox)
        Dim str As String
        Dim fcolor As Integer = 0
        If e.Index > -1 Then
            'コントロールによって e.Index にプロパティが変わる場合がある。
            '今回はComboBox にする。
            str = cb.Items(e.Index).ToString()
        Else
            'False になった時は入力欄
            str = cb.Text
        End If
        If e.Index > 0 Then
            Dim strB As String = str
            If str.StartsWith("-") = False Then
                strB = strB.Substring(1, strB.IndexOf(" ") - 2)
                Dim xWi As Integer = strB.IndexOf("×")
                Dim wi As Integer = strB.Substring(0, xWi)
                Dim hei As Integer = strB.Substring(xWi + 1, strB.Length - xWi - 1)
                If wi > Form1.PMSZ.Width Or hei > Form1.PMSZ.Height Then
                    ' Rotation test worked for PMSZ 1920×1080. 1080×1920 fails the upright check
                    ' but fits rotated, so it is orange. 2560×1440 fails both checks, so it is
                    ' red.
                    If hei > Form1.PMSZ.Width Or wi > Form1.PMSZ.Height Then
                        fcolor = 2
                    Else
                        fcolor = 1
                    End If
                Else
                    fcolor = 0
                End If
            Else
                fcolor = 9
            End If
        End If
        'Fontの指定.
        Dim ff As New Font(cb.Font.Name, cb.Font.Size)
        'foreColorを指定.
        'カラー設定
        Dim br As New SolidBrush(e.ForeColor)

        Select Case fcolor
            Case 1
                br.Dispose() : br = New SolidBrush(Color.Orange)
            Case 2
                br.Dispose() : br = New SolidBrush(Color.Red)
            Case 9
                ff.Dispose() : ff = New Font(cb.Font.Name, cb.Font.Size, FontStyle.Bold Or FontStyle.Underline)
        End Select

        ' Centres the text vertically in the item bounds. For example, a 20-pixel row with
        ' 14-pixel text is offset by 3.
        Dim posY As Single = (e.Bounds.Height - e.Graphics.MeasureString(str, ff).Height) / 2
        e.Graphics.DrawString(str, ff, br, e.Bounds.X, e.Bounds.Y + posY)
        ff.Dispose()
        br.Dispose()
        e.DrawFocusRectangle()
    End Sub

    ''' <summary>
    ''' Tooltips follow the check box. Like many handlers here, focus is then moved back to
    ''' ButtonOK.
    ''' </summary>
    Private Sub CheckBoxOptionHINT_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxOptionHINT.CheckedChanged
        If CheckBoxOptionHINT.Checked Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If
        ButtonOK.Select()
    End Sub

    Private Sub CheckBoxFrameHINT_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFrameHINT.CheckedChanged
        ButtonOK.Select()
    End Sub

    Private Sub ButtonTateYoko_Click(sender As Object, e As EventArgs) Handles ButtonTateYoko.Click
        Dim width As Integer = Convert.ToInt32(NumericUpDownSizeWidth.Value)
        Dim height As Integer = Convert.ToInt32(NumericUpDownSizeHeight.Value)
        NumericUpDownSizeWidth.Value = height
        NumericUpDownSizeHeight.Value = width
    End Sub

    Private Sub NumericUpDownAreaS_Enter(sender As Object, e As EventArgs) Handles NumericUpDownSizeWidth.Enter, NumericUpDownSizeHeight.Enter, NumericUpDownPointX.Enter, NumericUpDownPointY.Enter
        Dim nud As NumericUpDown = DirectCast(sender, NumericUpDown)
        ' In WinForms the edit box is the second child of a NumericUpDown, so selecting its text
        ' lets typing replace the whole value.
        Dim txt As TextBox = nud.Controls(1)
        txt.SelectAll()
    End Sub

    Private Sub NumericUpDownAreaS_MouseUp(sender As Object, e As EventArgs) Handles NumericUpDownSizeWidth.MouseUp, NumericUpDownSizeHeight.MouseUp, NumericUpDownPointX.MouseUp, NumericUpDownPointY.MouseUp
        Dim nud As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim txt As TextBox = nud.Controls(1)
        txt.SelectAll()
    End Sub

    ''' <summary>
    ''' Esc closes and disposes the dialog. End marks Form1 as cancelled, closes the dialog and
    ''' calls Form1.END_PROC.
    ''' </summary>
    Private Sub ButtonS_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles ButtonOK.PreviewKeyDown, ButtonCancel.PreviewKeyDown
        Select Case (e.KeyCode)
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
            Case Keys.End
                Form1.Cancelled = True
                Me.Close()
                Form1.END_PROC()
        End Select
    End Sub

    ''' <summary>
    ''' Any shape choice redraws the radio-button images through draw_RadioButtons before focus
    ''' returns to OK.
    ''' </summary>
    Private Sub RadioButtonShapeS_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged,
                                                                                         RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged,
                                                                                         RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged,
                                                                                         RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged,
                                                                                         RadioButton13.CheckedChanged, RadioButton14.CheckedChanged
        draw_RadioButtons()
        ButtonOK.Select()
    End Sub

    ''' <summary>
    ''' Swaps the two window-size values through temporaries, since each assignment would otherwise
    ''' overwrite the other's source.
    ''' </summary>
    Private Sub Button_SWAP_Click(sender As Object, e As EventArgs) Handles Button_SWAP.Click
        Dim width As Integer = Convert.ToInt32(NumericUpDown_WW.Value)
        Dim height As Integer = Convert.ToInt32(NumericUpDown_WH.Value)
        NumericUpDown_WW.Value = height
        NumericUpDown_WH.Value = width
        ButtonOK.Select()
    End Sub

    Private Sub Button_Minimum_Click(sender As Object, e As EventArgs) Handles Button_Minimum.Click
        NumericUpDown_WW.Value = Form1.WdMinSz.Width
        NumericUpDown_WH.Value = Form1.WdMinSz.Height
        ButtonOK.Select()
    End Sub

    Private Sub Button_Init_Click(sender As Object, e As EventArgs) Handles Button_Init.Click
        NumericUpDown_WW.Value = Form1.WdIniSz.Width
        NumericUpDown_WH.Value = Form1.WdIniSz.Height
        ButtonOK.Select()
    End Sub

    ''' <summary>
    ''' Loads Form1.chou and Form1.tann into the width and height boxes.
    ''' </summary>
    Private Sub Button_Current_Click(sender As Object, e As EventArgs) Handles Button_Current.Click
        NumericUpDown_WW.Value = Form1.chou
        NumericUpDown_WH.Value = Form1.tann
        ButtonOK.Select()
    End Sub

    Private Sub NumericUpDown_WS_Enter(sender As Object, e As EventArgs) Handles NumericUpDown_WW.Enter, NumericUpDown_WH.Enter
        Dim nud As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim txt As TextBox = nud.Controls(1)
        txt.SelectAll()
    End Sub

    Private Sub NumericUpDown_WS_MouseUp(sender As Object, e As EventArgs) Handles NumericUpDown_WW.MouseUp, NumericUpDown_WH.MouseUp
        Dim nud As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim txt As TextBox = nud.Controls(1)
        txt.SelectAll()
    End Sub

    ''' <summary>
    ''' Repaints PictureBox1 so it reflects the follow/fixed choice.
    ''' </summary>
    Private Sub RadioButton_FS_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_Follow.CheckedChanged, RadioButton_Fixing.CheckedChanged
        PictureBox1.Refresh()
        ButtonOK.Select()
    End Sub

    Private Sub CheckBoxS_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_mgsw.CheckedChanged
        ButtonOK.Select()
    End Sub

    Private Sub RadioButtonS_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_otswT.CheckedChanged, RadioButton_otswF.CheckedChanged, RadioButton_tskbF.CheckedChanged, RadioButton_tskbT.CheckedChanged, RadioButton_titbY.CheckedChanged, RadioButton_titbN.CheckedChanged, RadioButton_titbD.CheckedChanged
        ButtonOK.Select()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ButtonOK.Select()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The first link's LinkData is passed to brabetroNet.webAccess after the label is marked
    ''' visited.
    ''' </summary>
    Private Sub LinkLabelS_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked

        Dim ttl As LinkLabel = DirectCast(sender, LinkLabel)
        ttl.LinkVisited = True
        Dim str As String = ttl.Links(0).LinkData.ToString()
        brabetroNet.webAccess(str)
    End Sub

    ''' <summary>
    ''' Focus moves to Panel3 while the pointer is over TableLayoutPanel15 and returns to ButtonOK
    ''' when it leaves.
    ''' </summary>
    Private Sub TableLayoutPanel15_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel15.MouseEnter
        Panel3.Select()
    End Sub

    Private Sub TableLayoutPanel15_MouseLeave(sender As Object, e As EventArgs) Handles TableLayoutPanel15.MouseLeave
        ButtonOK.Select()
    End Sub


End Class
