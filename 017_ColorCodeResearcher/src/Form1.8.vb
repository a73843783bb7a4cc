' Resets the application and drives the two colour histories on the form. The reset handler
' deletes the settings file, rebuilds each colour list from its "Init" copy, then restarts. Each
' of the two colour labels (1 for the text colour, 2 for the background) keeps a history array
' (KCt1/KCt2) with a cursor (KCi1/KCi2). Its BackColorChanged handler appends new colours to the
' array. The back/forward labels move the cursor and the history buttons list entries in FormBwFw.
' BwFwOperating1/2 must be set around any colour change made by navigation, so that the change is
' not recorded as a new entry.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonResetter_Click(sender As System.Object, e As System.EventArgs) Handles ButtonResetter.Click

        ' Asks for confirmation first, with "No" as the default button. It warns that the
        ' collected colours and option settings return to their install-time state.
        Dim RES As DialogResult = MessageBox.Show("当アプリを初期化しようとしています。" & vbCrLf & vbCrLf & _
        "コレクションした色や選択肢の状況も含めて" & vbCrLf & _
        "当アプリケーションのインストール時の状況に戻します。" & vbCrLf & vbCrLf & _
        "本当に初期化してよろしいですか？" & vbCrLf & vbCrLf & _
        "（コレクションなどを保護するには一旦「いいえ」でキャンセルして" & vbCrLf & _
        "　事前に別途バックアップしておかれるようお薦めします）", "【初期化】アプリケーションの初期化", MessageBoxButtons.YesNo, MessageBoxIcon.Warning,
        MessageBoxDefaultButton.Button2)
        If RES = DialogResult.No Then
            MessageBox.Show("処理はキャンセルされました。", Application.ProductName,
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            MessageBox.Show("当アプリは初期化され再起動します。", Application.ProductName,
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Set before any file is touched and before the restart.
        Resetter = True

        ' Both the settings file and the colour lists live under the per-user roaming AppData
        ' folder, in CompanyName\ProductName.
        Dim PDir1 As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                                           Application.CompanyName, Application.ProductName)
        ' The three arrays line up by index: the working file, its backup, and the install-time
        ' template for the same list (basic, named, collected).
        Dim FN1() As String = {"BasicColors.txt", "NamedColors.txt", "CollectedColors.txt"}
        Dim FN2() As String = {"BasicColorsBackUp.txt", "NamedColorsBackUp.txt", "CollectedColorsBackUp.txt"}
        Dim FN3() As String = {"BasicColorsInit.txt", "NamedColorsInit.txt", "CollectedColorsInit.txt"}

        Dim Target1 As String = Application.ProductName & ".config"
        Dim Target2 As String = Path.Combine(PDir1, Target1)

        ' File.Delete does nothing when the file is absent, so a reset still works if no settings
        ' were ever saved.
        File.Delete(Target2)

        For i As Integer = 0 To FN3.Length - 1
            Dim FI1 As String = Path.Combine(PDir1, "FILES", FN1(i))
            Dim FI2 As String = Path.Combine(PDir1, "FILES", FN2(i))
            Dim FI3 As String = Path.Combine(PDir1, "FILES", FN3(i))
            ' Both targets are deleted first because File.Copy without overwrite throws if the
            ' destination exists. If an Init template is missing, File.Copy throws and the restart
            ' is not reached.
            File.Delete(FI1)
            File.Delete(FI2)
            File.Copy(FI3, FI1)
            File.Copy(FI3, FI2)
        Next

        ' Restarting makes the form reload everything from the freshly copied files.
        Application.Restart()

    End Sub

    Private Sub NumericUpDownRotate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownRotate.ValueChanged

        ' Ignores value changes fired while the form is still loading.
        If initialized = False Then Exit Sub

        ' Keeps the trackbar in step. Setting TrackBar.Value from code does not raise Scroll, so
        ' the two controls do not loop.
        TrackBarRotate.Value = CInt(NumericUpDownRotate.Value)

        PictureBoxGradiation()

    End Sub

    Private Sub TrackBarRotate_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBarRotate.Scroll
        ' Goes through the NumericUpDown so that its ValueChanged handler does the redraw.
        NumericUpDownRotate.Value = TrackBarRotate.Value
    End Sub

    ''' <summary>
    ''' Records each new text colour in the KCt1 history. Only R, G and B are compared, so a colour
    ''' equal to the current entry is not stored twice.
    ''' </summary>
    Private Sub LabelKIJUNcolor1_BackColorChanged(sender As System.Object, e As System.EventArgs) Handles LabelKIJUNcolor1.BackColorChanged
        LabelKIJUNcolor1.Refresh()
        If KCi1 >= 0 Then
            Dim stc As Color = LabelKIJUNcolor1.BackColor
            Dim KCt As Color = KCt1(KCi1)

            If stc.R = KCt.R And stc.G = KCt.G And stc.B = KCt.B Then Exit Sub

            ' A colour that differs from the current entry means there is now something to go back
            ' to.
            LabelBwdKIJUN1.Enabled = True
            ButtonHistoryKIJUN1.Enabled = True
        End If

        ' When a back/forward move set this colour, the cursor has already moved, so nothing is
        ' appended. The flag is cleared here and again by the navigating handler.
        If BwFwOperating1 = True Then
            BwFwOperating1 = False
            Exit Sub
        End If

        ' Appending after the cursor drops any forward entries. Example: 5 entries (0–4) with KCi1
        ' = 2 after two steps back; a new colour sets KCi1 = 3, ReDim keeps indices 0–3, and the
        ' new colour replaces entry 3, so old entry 4 is gone.
        KCi1 = KCi1 + 1
        ReDim Preserve KCt1(KCi1)
        ' The Win32 round trip keeps only RGB, giving an opaque, unnamed colour. Stored entries
        ' then compare purely by value.
        KCt1(KCi1) = ColorTranslator.FromWin32(ColorTranslator.ToWin32(LabelKIJUNcolor1.BackColor))

        ' A freshly appended colour is always the last entry, so forward navigation is off.
        LabelFwdKIJUN1.Enabled = False
        ButtonFutureKIJUN1.Enabled = False

    End Sub

    ''' <summary>
    ''' Same history logic as LabelKIJUNcolor1_BackColorChanged, applied to the background colour
    ''' with KCt2, KCi2 and BwFwOperating2.
    ''' </summary>
    Private Sub LabelKIJUNcolor2_BackColorChanged(sender As System.Object, e As System.EventArgs) Handles LabelKIJUNcolor2.BackColorChanged
        LabelKIJUNcolor2.Refresh()
        If KCi2 >= 0 Then
            Dim stc As Color = LabelKIJUNcolor2.BackColor
            Dim KCt As Color = KCt2(KCi2)

            If stc.R = KCt.R And stc.G = KCt.G And stc.B = KCt.B Then Exit Sub

            LabelBwdKIJUN2.Enabled = True
            ButtonHistoryKIJUN2.Enabled = True
        End If

        If BwFwOperating2 = True Then
            BwFwOperating2 = False
            Exit Sub
        End If

        KCi2 = KCi2 + 1
        ReDim Preserve KCt2(KCi2)
        KCt2(KCi2) = ColorTranslator.FromWin32(ColorTranslator.ToWin32(LabelKIJUNcolor2.BackColor))

        LabelFwdKIJUN2.Enabled = False
        ButtonFutureKIJUN2.Enabled = False

    End Sub

    ''' <summary>
    ''' The four navigation labels fake button feedback by themselves: a light colour on hover, a
    ''' mid colour while pressed, and the normal control colour on leave or release.
    ''' </summary>
    Private Sub LabelKIJUNs_MouseEnter(sender As System.Object, e As System.EventArgs) Handles _
        LabelBwdKIJUN1.MouseEnter, LabelBwdKIJUN2.MouseEnter, LabelFwdKIJUN2.MouseEnter, LabelFwdKIJUN1.MouseEnter

        Dim lbl As Label = CType(sender, Label)
        lbl.BackColor = Color.FromKnownColor(KnownColor.ControlLightLight)

    End Sub

    Private Sub LabelKIJUNs_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LabelBwdKIJUN1.MouseLeave, LabelBwdKIJUN2.MouseLeave, LabelFwdKIJUN2.MouseLeave, LabelFwdKIJUN1.MouseLeave

        Dim lbl As Label = CType(sender, Label)
        lbl.BackColor = Color.FromKnownColor(KnownColor.Control)

        ' After the mouse leaves, focus goes back to ButtonColorPicker.
        ButtonColorPicker.Select()

    End Sub

    Private Sub LabelKIJUNs_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles _
        LabelBwdKIJUN1.MouseDown, LabelBwdKIJUN2.MouseDown, LabelFwdKIJUN2.MouseDown, LabelFwdKIJUN1.MouseDown

        Dim lbl As Label = CType(sender, Label)
        lbl.BackColor = Color.FromKnownColor(KnownColor.ControlLight)

    End Sub

    ''' <summary>
    ''' Steps the text-colour history back one entry. The cursor is clamped at 0, so at the oldest
    ''' entry this just re-applies it.
    ''' </summary>
    Private Sub LabelBwdKIJUN1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelBwdKIJUN1.MouseUp

        Dim lbl As Label = CType(sender, Label)
        lbl.BackColor = Color.FromKnownColor(KnownColor.Control)

        ' Raised before BackColor changes, so that LabelKIJUNcolor1_BackColorChanged does not
        ' append the recalled colour.
        BwFwOperating1 = True
        KCi1 = KCi1 - 1

        If KCi1 < 0 Then KCi1 = 0

        Dim RC As Color = KCt1(KCi1)

        LabelKIJUNcolor1.BackColor = RC

        ' Label1 is the preview text, so its ForeColor follows history 1.
        Label1.ForeColor = RC

        ' The swatch pictures and RGB spinners only follow this history when the foreground colour
        ' is the one being edited. PictureBox4 is repainted with both colours in any case.
        If RadioButton_ForeColor.Checked = True Then
            PictureBox2_Paint(RC)
            PictureBox3_Paint(RC)
        End If

        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)

        If RadioButton_ForeColor.Checked = True Then
            ' RGB_Control is True only while the three spinners are set from the recalled colour.
            RGB_Control = True
            NumericUpDown_R.Value = CInt(RC.R)
            NumericUpDown_G.Value = CInt(RC.G)
            NumericUpDown_B.Value = CInt(RC.B)
            RGB_Control = False
        End If

        BwFwEnabler1()

        BwFwOperating1 = False

        ButtonColorPicker.Select()

    End Sub

    ''' <summary>
    ''' Opens FormBwFw with the entries from the cursor back to index 0, newest first. The list is
    ''' capped at 5000 colours; the loop still runs to 0 but stops copying.
    ''' </summary>
    Private Sub ButtonHistoryKIJUN1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonHistoryKIJUN1.Click

        ButtonColorPicker.Select()

        Dim KCTtmp() As Color = {}
        Dim CStc As Integer = 0

        For x As Integer = KCi1 To 0 Step -1

            If CStc < 5000 Then
                ReDim Preserve KCTtmp(CStc)
                KCTtmp(CStc) = KCt1(x)
                CStc += 1
            End If

        Next

        ' ClientRectangle.Location is the label's own top-left corner. Converted to screen
        ' coordinates and offset by its height, it places the popup just under the back label.
        Dim pt As Point = LabelBwdKIJUN1.ClientRectangle.Location

        Dim pt_sc As Point = LabelBwdKIJUN1.PointToScreen(pt)

        With FormBwFw
            .Location = New Point(pt_sc.X, pt_sc.Y + LabelBwdKIJUN1.Height)
            ' FormBwFw gets its own copy of the list. The Tag ("1b" = history 1, backward) is set
            ' next.
            FormBwFw.CT = CType(KCTtmp.Clone, System.Drawing.Color())
            FormBwFw.Tag = "1b"

            FormBwFw.Show(Me)

        End With

    End Sub

    ''' <summary>
    ''' Steps the text-colour history forward. Example: 3 entries with KCi1 = 2 gives 3 &lt;= 3, so
    ''' there is no later entry; the controls are disabled and nothing else happens.
    ''' </summary>
    Private Sub LabelFwdKIJUN1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelFwdKIJUN1.MouseUp

        If KCt1.Length <= KCi1 + 1 Then
            LabelFwdKIJUN1.Enabled = False
            ButtonFutureKIJUN1.Enabled = False
            Exit Sub
        End If

        Dim lbl As Label = CType(sender, Label)
        lbl.BackColor = Color.FromKnownColor(KnownColor.Control)

        BwFwOperating1 = True
        KCi1 = KCi1 + 1
        Dim RC As Color = KCt1(KCi1)

        LabelKIJUNcolor1.BackColor = RC

        Label1.ForeColor = RC

        If RadioButton_ForeColor.Checked = True Then
            PictureBox2_Paint(RC)
            PictureBox3_Paint(RC)
        End If

        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)

        If RadioButton_ForeColor.Checked = True Then
            RGB_Control = True
            NumericUpDown_R.Value = CInt(RC.R)
            NumericUpDown_G.Value = CInt(RC.G)
            NumericUpDown_B.Value = CInt(RC.B)
            RGB_Control = False
        End If

        BwFwEnabler1()

        BwFwOperating1 = False

        ButtonColorPicker.Select()

        ' Picking is cleared only by the forward handlers.
        Picking = False

    End Sub

    ''' <summary>
    ''' Lists the current entry and everything after it, oldest first, with no cap. Tagged "1f" and
    ''' placed under the back label like the history list.
    ''' </summary>
    Private Sub ButtonFutureKIJUN1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFutureKIJUN1.Click

        ButtonColorPicker.Select()

        Dim KCTtmp() As Color = {}
        Dim CStc As Integer = 0

        For x As Integer = KCi1 To KCt1.Length - 1

            ReDim Preserve KCTtmp(CStc)
            KCTtmp(CStc) = KCt1(x)
            CStc += 1

        Next

        Dim pt As Point = LabelBwdKIJUN1.ClientRectangle.Location

        Dim pt_sc As Point = LabelBwdKIJUN1.PointToScreen(pt)

        With FormBwFw
            .Location = New Point(pt_sc.X, pt_sc.Y + LabelBwdKIJUN1.Height)
            FormBwFw.CT = CType(KCTtmp.Clone, System.Drawing.Color())
            FormBwFw.Tag = "1f"
            FormBwFw.Show(Me)

        End With

    End Sub

    ''' <summary>
    ''' Background-colour counterpart of the backward handler. The recalled colour goes to
    ''' TableLayoutPanel_Label1.BackColor, behind the preview text. Swatches and spinners follow it
    ''' only when RadioButton_BackColor is checked.
    ''' </summary>
    Private Sub LabelBwdKIJUN2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelBwdKIJUN2.MouseUp

        Dim lbl As Label = CType(sender, Label)
        lbl.BackColor = Color.FromKnownColor(KnownColor.Control)

        BwFwOperating2 = True
        KCi2 = KCi2 - 1

        If KCi2 < 0 Then KCi2 = 0

        Dim RC As Color = KCt2(KCi2)

        LabelKIJUNcolor2.BackColor = RC

        TableLayoutPanel_Label1.BackColor = RC

        If RadioButton_BackColor.Checked = True Then
            PictureBox2_Paint(RC)
            PictureBox3_Paint(RC)
        End If

        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)

        If RadioButton_BackColor.Checked = True Then
            RGB_Control = True
            NumericUpDown_R.Value = CInt(RC.R)
            NumericUpDown_G.Value = CInt(RC.G)
            NumericUpDown_B.Value = CInt(RC.B)
            RGB_Control = False
        End If

        BwFwEnabler2()

        BwFwOperating2 = False

        ButtonColorPicker.Select()

    End Sub

    ''' <summary>
    ''' Background-colour history list, built the same way as for history 1 (newest first, capped at
    ''' 5000) and tagged "2b".
    ''' </summary>
    Private Sub ButtonHistoryKIJUN2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonHistoryKIJUN2.Click

        ButtonColorPicker.Select()

        Dim KCTtmp() As Color = {}
        Dim CStc As Integer = 0

        For x As Integer = KCi2 To 0 Step -1

            If CStc < 5000 Then
                ReDim Preserve KCTtmp(CStc)
                KCTtmp(CStc) = KCt2(x)
                CStc += 1
            End If

        Next

        Dim pt As Point = LabelBwdKIJUN2.ClientRectangle.Location

        Dim pt_sc As Point = LabelBwdKIJUN2.PointToScreen(pt)

        With FormBwFw
            .Location = New Point(pt_sc.X, pt_sc.Y + LabelBwdKIJUN2.Height)
            FormBwFw.CT = CType(KCTtmp.Clone, System.Drawing.Color())
            FormBwFw.Tag = "2b"
            FormBwFw.Show(Me)

        End With

    End Sub

    ''' <summary>
    ''' Background-colour forward step, guarded like history 1 so the cursor never passes the last
    ''' entry.
    ''' </summary>
    Private Sub LabelFwdKIJUN2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelFwdKIJUN2.MouseUp

        If KCt2.Length <= KCi2 + 1 Then
            LabelFwdKIJUN2.Enabled = False
            ButtonFutureKIJUN2.Enabled = False
            Exit Sub
        End If

        Dim lbl As Label = CType(sender, Label)
        lbl.BackColor = Color.FromKnownColor(KnownColor.Control)

        BwFwOperating2 = True
        KCi2 = KCi2 + 1
        Dim RC As Color = KCt2(KCi2)

        LabelKIJUNcolor2.BackColor = RC

        TableLayoutPanel_Label1.BackColor = RC

        If RadioButton_BackColor.Checked = True Then
            PictureBox2_Paint(RC)
            PictureBox3_Paint(RC)
        End If

        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)

        If RadioButton_BackColor.Checked = True Then
            RGB_Control = True
            NumericUpDown_R.Value = CInt(RC.R)
            NumericUpDown_G.Value = CInt(RC.G)
            NumericUpDown_B.Value = CInt(RC.B)
            RGB_Control = False
        End If

        BwFwEnabler2()

        BwFwOperating2 = False

        ButtonColorPicker.Select()

        Picking = False

    End Sub

    ''' <summary>
    ''' Background-colour future list from the cursor to the end, tagged "2f".
    ''' </summary>
    Private Sub ButtonFutureKIJUN2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFutureKIJUN2.Click

        ButtonColorPicker.Select()

        Dim KCTtmp() As Color = {}
        Dim CStc As Integer = 0

        For x As Integer = KCi2 To KCt2.Length - 1

            ReDim Preserve KCTtmp(CStc)
            KCTtmp(CStc) = KCt2(x)
            CStc += 1

        Next

        Dim pt As Point = LabelBwdKIJUN2.ClientRectangle.Location

        Dim pt_sc As Point = LabelBwdKIJUN2.PointToScreen(pt)

        With FormBwFw
            .Location = New Point(pt_sc.X, pt_sc.Y + LabelBwdKIJUN2.Height)
            FormBwFw.CT = CType(KCTtmp.Clone, System.Drawing.Color())
            FormBwFw.Tag = "2f"
            FormBwFw.Show(Me)

        End With

    End Sub

    ''' <summary>
    ''' Recomputes both navigation states of history 1 from the cursor. Forward is off at the last
    ''' index, back is off at index 0, so a single-entry history disables both.
    ''' </summary>
    Public Sub BwFwEnabler1()
        If KCi1 = KCt1.Length - 1 Then
            LabelFwdKIJUN1.Enabled = False
            ButtonFutureKIJUN1.Enabled = False
        Else
            LabelFwdKIJUN1.Enabled = True
            ButtonFutureKIJUN1.Enabled = True
        End If

        If KCi1 = 0 Then
            LabelBwdKIJUN1.Enabled = False
            ButtonHistoryKIJUN1.Enabled = False
        Else
            LabelBwdKIJUN1.Enabled = True
            ButtonHistoryKIJUN1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as BwFwEnabler1, for history 2.
    ''' </summary>
    Public Sub BwFwEnabler2()
        If KCi2 = KCt2.Length - 1 Then
            LabelFwdKIJUN2.Enabled = False
            ButtonFutureKIJUN2.Enabled = False
        Else
            LabelFwdKIJUN2.Enabled = True
            ButtonFutureKIJUN2.Enabled = True
        End If

        If KCi2 = 0 Then
            LabelBwdKIJUN2.Enabled = False
            ButtonHistoryKIJUN2.Enabled = False
        Else
            LabelBwdKIJUN2.Enabled = True
            ButtonHistoryKIJUN2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the checkbox state in settei(15) as the text "True" or "False". It then repaints
    ''' PictureBox2 with whichever colour the radio buttons select for editing.
    ''' </summary>
    Private Sub CheckBoxTriangle_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxTriangle.CheckedChanged
        If initialized = False Then Exit Sub

        settei(15) = CheckBoxTriangle.Checked.ToString
        Dim stc As Color = Color.Black
        If RadioButton_ForeColor.Checked = True Then
            stc = LabelKIJUNcolor1.BackColor
        Else
            stc = LabelKIJUNcolor2.BackColor
        End If
        PictureBox2_Paint(stc)
    End Sub

    ''' <summary>
    ''' The paste item starts disabled. It is enabled only when the clipboard holds text that
    ''' ColorCodeCheckMaker accepts, which it signals by leaving ERR False.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ToolStripMenuItemPaste.Enabled = False
        If Clipboard.ContainsText Then

            Dim TextTC As String = ""
            Dim ERR As Boolean = False
            Dim StcColor As Color = Color.Black

            ' Reading the clipboard can throw, for example while another process holds it; a
            ' failure just leaves paste disabled.
            Try
                TextTC = Clipboard.GetText
            Catch ex As Exception
                ERR = True
            End Try

            If ERR = False Then
                ColorCodeCheckMaker(TextTC, ERR, StcColor)
                If ERR = False Then
                    ToolStripMenuItemPaste.Enabled = True
                End If
            End If

        End If
    End Sub

    Private Sub Label1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label1.MouseEnter

        ' The tooltip is rebuilt on every hover, so it always shows the current colour from
        ' RGB_ToolTipText and the current preview text.
        ToolTip1.SetToolTip(Label1, My.Resources.LabelDefoMESG & vbCrLf & vbCrLf & _
            "■選択中の色■：　" & RGB_ToolTipText() & vbCrLf & vbCrLf & Label1.Text)

    End Sub

    ''' <summary>
    ''' Whenever the pointer leaves any of the three RGB trackbars, focus moves to
    ''' ButtonColorPicker.
    ''' </summary>
    Private Sub TrackBar_ColorS_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        TrackBar_ColorB.MouseLeave, TrackBar_ColorG.MouseLeave, TrackBar_ColorR.MouseLeave
        ButtonColorPicker.Select()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        FormTOOL.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Form6.Show()
    End Sub

End Class
