' Drives the interactive parts of the options dialog. It shows the pixel under the cursor in
' either preview picture box and keeps numeric boxes in step with their track bars. It also limits
' a minute/second time picker to a range and sends the second preview image to Form1 or
' DialogPicture. The preview handlers share MyPicSIZ and MyPicHRT through pbxSizeText, and the
' time handler keeps beforeDT between calls to spot second wrap-around. Many handlers end by
' selecting ButtonOK so focus returns to it after each change.
Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    Private Function pbxSizeText() As String
        ' Joins width, height and MyPicHRT formatted with "P0" as a whole percentage, so a ratio
        ' of 0.5 shows as 50 percent next to the size.
        pbxSizeText = "横" & MyPicSIZ.Width.ToString & "x縦" & MyPicSIZ.Height.ToString & " (" & MyPicHRT.ToString("P0") & ")"
    End Function
    Private Sub PictureBoxS_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove, PictureBox2.MouseMove
        Dim pbox As PictureBox = DirectCast(sender, PictureBox)
        Dim pMap As Bitmap = DirectCast(pbox.Image, Bitmap)
        ' Uses the current screen cursor position instead of the event arguments and converts it
        ' into this box's client coordinates.
        Dim Offset As New Point(System.Windows.Forms.Cursor.Position.X, System.Windows.Forms.Cursor.Position.Y)
        Dim MyPos As Point = pbox.PointToClient(Offset)

        ' When the point falls outside the display rectangle, the label keeps its previous text.
        If MyPos.X < pbox.DisplayRectangle.Left Or MyPos.X >= pbox.DisplayRectangle.Right Then Exit Sub
        If MyPos.Y < pbox.DisplayRectangle.Top Or MyPos.Y >= pbox.DisplayRectangle.Bottom Then Exit Sub

        ' Client coordinates are used directly as bitmap coordinates, and only points inside
        ' MyPicSIZ are sampled; further out, the label shows the size text alone.
        If (MyPos.X < MyPicSIZ.Width) And (MyPos.Y < MyPicSIZ.Height) Then
            Dim MyNow As New Point(MyPos.X, MyPos.Y)
            Dim MyRGB As Color = pMap.GetPixel(MyPos.X, MyPos.Y)
            ' Shows the colour two ways: R=255, G=128, B=0 gives "#FF8000" and "(255, 128, 0)".
            Dim MyHTM As String = String.Format("#{0:X2}{1:X2}{2:X2}", MyRGB.R, MyRGB.G, MyRGB.B)
            Dim MyTXT As String = "(" & MyRGB.R.ToString & ", " & MyRGB.G.ToString & ", " & MyRGB.B.ToString & ")"
            LabelInfo.Text = MyNow.ToString & vbCrLf & MyHTM & vbCrLf & MyTXT & vbCrLf & pbxSizeText()
        Else
            LabelInfo.Text = pbxSizeText()
        End If
    End Sub
    Private Sub PictureBoxS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave, PictureBox2.MouseLeave
        ' Leaving either box drops the pixel lines and keeps only the size line.
        LabelInfo.Text = pbxSizeText()
    End Sub

    Private Sub ButtonDUPpic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDUPpic.Click
        ' If the dialog picture is shown, the resized preview overwrites slot DialogPicture.ITP
        ' and ITP then moves to the next slot; otherwise a new image is made at Form1.ITL and the
        ' dialog picture is displayed.
        If Form1.DiagPicIsDisplayed Then
            '画像上書き
            Form1.DuplexSimul_proc(DialogPicture.ITP, SizedImage(PictureBox2.Image), MyPicSIZ)
            '次の画像紐付け
            DialogPicture.ITP += 1
            ' ITP is incremented before these calls, so the display and checks act on the next
            ' slot, not the one just written.
            DialogPicture.DispITP()
            DialogPicture.BackForeCheck()
            DialogPicture.Refresh()
        Else
            '新しく画像作成する
            Form1.DuplexSimul_proc(Form1.ITL, SizedImage(PictureBox2.Image), MyPicSIZ)
            '画像再表示
            Form1.DiagPicDisp()
        End If
        ButtonOK.Select()
    End Sub

    Private Sub NumericUpDownInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownInterval.ValueChanged
        ' The track bar holds the interval in tenths: 1.5 in the numeric box becomes 15. Scroll is
        ' raised only by user action, so this assignment does not bounce back.
        TrackBarInterval.Value = NumericUpDownInterval.Value * 10
    End Sub

    Private Sub NumericUpDownCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCount.ValueChanged
        TrackBarCount.Value = NumericUpDownCount.Value
    End Sub

    Private Sub TrackBarInterval_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarInterval.Scroll
        ' VB "/" gives a Double, so 15 becomes 1.5 before it is stored as the box's Decimal value.
        NumericUpDownInterval.Value = TrackBarInterval.Value / 10
    End Sub

    Private Sub TrackBarCount_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarCount.Scroll
        NumericUpDownCount.Value = TrackBarCount.Value
    End Sub

    Private Sub CheckBoxOptionHINT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOptionHINT.CheckedChanged
        ' Turns every hint of ToolTip1 on or off together.
        If CheckBoxOptionHINT.Checked Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If
        ButtonOK.Select()
    End Sub

    Private Sub ButtonMyOwnSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMyOwnSize.Click
        ' Each size button sets a fixed window size and then repaints.
        Me.Size = New Size(550, 470)
        Me.Refresh()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonLargeSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLargeSize.Click
        Me.Size = New Size(1310, 520)
        Me.Refresh()
        ButtonOK.Select()
    End Sub

    Private Sub CheckBoxFrameHINT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFrameHINT.CheckedChanged
        ButtonOK.Select()
    End Sub
    Private Sub CheckBoxDiagPicHINT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDiagPicHINT.CheckedChanged
        ButtonOK.Select()
    End Sub

    Private Sub CheckBoxThreeMins_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxThreeMins.CheckedChanged
        ButtonOK.Select()
    End Sub

    '時刻設定拡張
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' The picker is used as an mm:ss duration: today's date with the hour forced to zero and
        ' minute and second taken from the picker.
        Dim MyDT As New DateTime(DateTime.Now.Year, Date.Now.Month, Date.Now.Day, _
                                 0, DateTimePicker1.Value.Minute, DateTimePicker1.Value.Second)
        '秒が変わったら分に反映
        If (beforeDT.Second <> MyDT.Second) Then
            Dim MyTmSpn As New TimeSpan(0, 0, 1, 0)
            If (beforeDT.Second = 59) And (DateTimePicker1.Value.Second = 0) Then
                MyDT += MyTmSpn
            End If
            If (beforeDT.Second = 0) And (DateTimePicker1.Value.Second = 59) Then
                MyDT -= MyTmSpn
            End If
        End If
        '30:00 を超えたら制限
        If (MyDT.Minute > 30) Or (MyDT.Minute = 30 And MyDT.Second > 0) Then
            Dim MyDT3 = New DateTime(DateTime.Now.Year, Date.Now.Month, Date.Now.Day, _
                                     0, 30, 0)
            MyDT = MyDT3
        End If
        '00:10 を下回ったら制限
        If (MyDT.Minute = 0) And (MyDT.Second < 10) Then
            Dim MyDT4 = New DateTime(DateTime.Now.Year, Date.Now.Month, Date.Now.Day, _
                                     0, 0, 10)
            MyDT = MyDT4
        End If

        ' beforeDT is updated before Value is assigned. If the assignment raises ValueChanged
        ' again, the nested call sees the seconds unchanged and adds no second carry.
        beforeDT = MyDT
        DateTimePicker1.Value = MyDT
        DateTimePicker1.Refresh()
    End Sub

    Private Sub CheckBoxColorChange_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxColorChange.CheckStateChanged
        ' A three-state check box; each state has its own frame-colour caption.
        Select Case CheckBoxColorChange.CheckState
            Case CheckState.Checked
                CheckBoxColorChange.Text = "枠色グレー５色"
            Case CheckState.Indeterminate
                CheckBoxColorChange.Text = "枠色カラー７色"
            Case CheckState.Unchecked
                CheckBoxColorChange.Text = "枠色単色"
        End Select
        CheckBoxColorChange.Refresh()
        ButtonOK.Select()
    End Sub

    Private Sub CheckBoxAutoReSize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoReSize.CheckedChanged
        ButtonOK.Select()
    End Sub

    Private Sub NumericUpDown_tgtA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_tgtA.ValueChanged
        TrackBar_tgtA.Value = NumericUpDown_tgtA.Value
    End Sub

    Private Sub TrackBar_tgtA_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_tgtA.Scroll
        NumericUpDown_tgtA.Value = TrackBar_tgtA.Value
    End Sub

    Private Sub ButtonTateYoko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTateYoko.Click
        ' Swaps width and height; reading both into locals first keeps the first assignment from
        ' overwriting the second value.
        Dim wdh As Integer = NumericUpDownSizeWidth.Value
        Dim hgt As Integer = NumericUpDownSizeHeight.Value
        NumericUpDownSizeWidth.Value = hgt
        NumericUpDownSizeHeight.Value = wdh
    End Sub

    Private Sub RadioButtonJoWAYs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonJoWAY3.CheckedChanged, RadioButtonJoWAY2.CheckedChanged, RadioButtonJoWAY1.CheckedChanged

        Dim rb As RadioButton = DirectCast(sender, RadioButton)

        'チェックつけた時だけ処理
        If Not rb.Checked Then Exit Sub

        ' Does nothing until init is true. After that, it stores the chosen option in
        ' Form1.optJoWAY, checks RadioButtonSimul08 and reruns Simulation.
        If Not init Then Exit Sub
        Form1.optJoWAY = JoWAY()
        RadioButtonSimul08.Checked = True

        Call Simulation()

    End Sub
    ''' <summary>
    ''' Returns 1, 2 or 3 for the first checked button in that order, and 0 when none is checked.
    ''' </summary>
    Private Function JoWAY() As Int32

        JoWAY = 0
        Select Case True
            Case RadioButtonJoWAY1.Checked : JoWAY = 1
            Case RadioButtonJoWAY2.Checked : JoWAY = 2
            Case RadioButtonJoWAY3.Checked : JoWAY = 3
        End Select

    End Function

    Private Sub NumericUpDown_tgtA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_tgtA.Enter
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        ' Takes the NumericUpDown's second child control as its edit text box and selects all of
        ' its text, so typing replaces the whole value.
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub
    ''' <summary>
    ''' Selecting again on MouseUp keeps the click from leaving only a caret where the mouse landed.
    ''' </summary>
    Private Sub NumericUpDown_tgtA_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_tgtA.MouseUp
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub

    ''' <summary>
    ''' Same select-all behaviour for the area position and size boxes.
    ''' </summary>
    Private Sub NumericUpDownAreaS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSizeWidth.Enter, NumericUpDownSizeHeight.Enter, NumericUpDownPointY.Enter, NumericUpDownPointX.Enter
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub
    Private Sub NumericUpDownAreaS_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSizeWidth.MouseUp, NumericUpDownSizeHeight.MouseUp, NumericUpDownPointY.MouseUp, NumericUpDownPointX.MouseUp
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub

    ''' <summary>
    ''' Same select-all behaviour for the interval and count boxes.
    ''' </summary>
    Private Sub NumericUpDownRenshaS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownInterval.Enter, NumericUpDownCount.Enter
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub
    Private Sub NumericUpDownRenshaS_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownInterval.MouseUp, NumericUpDownCount.MouseUp
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub

    ''' <summary>
    ''' Same select-all behaviour for the colour and adjustment boxes.
    ''' </summary>
    Private Sub NumericUpDownKakuninS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownJOSUU.Enter, NumericUpDownSIKII.Enter, NumericUpDownXR.Enter, NumericUpDownXG.Enter, NumericUpDownXB.Enter, NumericUpDownGAMMA.Enter, NumericUpDownBrightness.Enter, NumericUpDownContrast.Enter, NumericUpDownRGBr.Enter, NumericUpDownRGBg.Enter, NumericUpDownRGBb.Enter, NumericUpDownSATURATION.Enter, NumericUpDownRGBplusG.Enter, NumericUpDownRGBplusR.Enter, NumericUpDownRGBplusB.Enter
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub
    Private Sub NumericUpDownKakuninS_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownJOSUU.MouseUp, NumericUpDownSIKII.MouseUp, NumericUpDownXR.MouseUp, NumericUpDownXG.MouseUp, NumericUpDownXB.MouseUp, NumericUpDownGAMMA.MouseUp, NumericUpDownBrightness.MouseUp, NumericUpDownContrast.MouseUp, NumericUpDownRGBr.MouseUp, NumericUpDownRGBg.MouseUp, NumericUpDownRGBb.MouseUp, NumericUpDownSATURATION.MouseUp, NumericUpDownRGBplusG.MouseUp, NumericUpDownRGBplusR.MouseUp, NumericUpDownRGBplusB.MouseUp
        Dim NUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim TXB As TextBox = DirectCast(NUD.Controls(1), TextBox)
        TXB.SelectAll()
    End Sub

End Class
