''' <summary>
''' Pops up a list of the colors in CT as "#RRGGBB" entries. Each entry is drawn with a swatch, its
''' hex code and any color name. The two-character Tag, read at load, controls what a choice does.
''' The first character chooses which of Form1's two pickers to update (1 or the other one), and the
''' second character chooses whether to step backward ("b") or forward. Choosing an entry with a
''' click or Return moves that picker's counter by the entry's index, passes the color to Form1 and
''' closes the popup. Losing focus also closes it. The window size is kept in Form1 settings 9 and
''' 10 and restored from them at load.
''' </summary>
Public Class FormBwFw
    Public CT() As Color
    Dim initialized As Boolean = False
    Dim fcbc As String = ""
    Dim bwfw As String = ""

    Private Sub FormBwFw_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fcbc = Me.Tag.ToString.Substring(0, 1)
        bwfw = Me.Tag.ToString.Substring(1, 1)

        ListBox1.Items.Clear()
        Dim Str1() As String = New String() {}
        For i As Integer = 0 To CT.Length - 1
            ReDim Preserve Str1(i)
            Str1(i) = String.Format("#{0:X2}{1:X2}{2:X2}", CT(i).R, CT(i).G, CT(i).B)
        Next

        For i As Integer = 0 To Str1.Length - 1
            ListBox1.Items.Add(Str1(i))
        Next
        ' The window size is restored here while initialized is still False, so the Resize handler
        ' does not write these values straight back.
        Dim SZ As Size = New Size(CInt(Form1.settei(9)), CInt(Form1.settei(10)))
        Me.Size = SZ
        ' The first entry is preselected, so Return works at once.
        ListBox1.SelectedIndex = 0
        initialized = True
    End Sub

    Private Sub ListBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox1.DrawItem
        If e.Index = -1 Then Exit Sub
        Dim lb As ListBox = CType(sender, ListBox)
        Dim brushText As Brush = New SolidBrush(Color.FromKnownColor(KnownColor.ControlText))
        Dim strTemp As String = lb.Items(e.Index).ToString()
        Dim FrameRect As New Rectangle()
        FrameRect.X = e.Bounds.X + 1
        FrameRect.Y = e.Bounds.Y + 1
        ' Each row has a 30-pixel swatch at the left, the hex text starting at 40 pixels and the
        ' color name starting at 115 pixels.
        FrameRect.Width = 30
        FrameRect.Height = e.Bounds.Height - 2

        Dim d5 As New RectangleF
        d5.X = CSng(e.Bounds.X + 40)
        d5.Y = CSng(e.Bounds.Y)
        d5.Width = 70
        d5.Height = CSng(e.Bounds.Height)

        Dim d6 As New RectangleF
        d6.X = CSng(e.Bounds.X + 115)
        d6.Y = CSng(e.Bounds.Y)
        d6.Width = 150
        d6.Height = CSng(e.Bounds.Height)

        e.DrawBackground()

        ' Parses the two-digit hex pairs after the "#" into red, green and blue for the swatch.
        Dim l() As String = New String() {strTemp.Substring(1, 2), strTemp.Substring(3, 2), strTemp.Substring(5, 2)}
        Dim iColor(2) As Integer
        For i As Integer = 0 To 2
            iColor(i) = Convert.ToInt32(l(i), 16)
        Next i

        Dim clL As Color = Color.FromArgb(255, iColor(0), iColor(1), iColor(2))
        Dim cl = ColorTranslator.FromHtml(strTemp.Replace("#", "0x"))

        Dim st2 As String = ""
        If cl.IsNamedColor Then st2 = cl.Name
        ' A system color shows an asterisk instead of a name. This check comes after the
        ' named-color check, so it wins.
        If cl.IsSystemColor Then st2 = "*"

        Using brushFill As New SolidBrush(clL)
            e.Graphics.FillRectangle(brushFill, FrameRect)
        End Using
        e.Graphics.DrawRectangle(Pens.Black, FrameRect)

        e.Graphics.DrawString(strTemp, e.Font, brushText, d5)
        e.Graphics.DrawString(st2, e.Font, brushText, d6)
        brushText.Dispose()

        e.DrawFocusRectangle()
    End Sub

    Private Sub ListBox1_MeasureItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs) Handles ListBox1.MeasureItem
        Dim lb As ListBox = CType(sender, ListBox)
        Dim strTemp As String = lb.Items(e.Index).ToString()
        Dim sizeF As SizeF = e.Graphics.MeasureString(strTemp, lb.Font)
        ' Each row height is the measured height of its hex text.
        e.ItemHeight = CInt(sizeF.Height)
    End Sub

    Private Sub ListBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseUp
        ColorSelectProc()
    End Sub

    Private Sub ListBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyDown
        If e.KeyCode = Keys.Return Then
            ColorSelectProc()
        End If
    End Sub

    Private Sub ColorSelectProc()
        If Not initialized Then Exit Sub
        Dim iR, iG, iB As Integer
        Dim cl As Color
        With ListBox1
            With CStr(.SelectedItem)
                ' Turns the selected "#RRGGBB" entry back into a color using VB "&H" hex literals.
                iR = CInt("&H" & .Substring(1, 2))
                iG = CInt("&H" & .Substring(3, 2))
                iB = CInt("&H" & .Substring(5, 2))
                cl = System.Drawing.Color.FromArgb(iR, iG, iB)
            End With
        End With

        If fcbc = "1" Then
            Form1.BwFwOperating1 = True
            If bwfw = "b" Then
                ' Shifts Form1's counter by the selected index. With KCi1 = 10, a "b" Tag and
                ' index 3, the counter becomes 7. Index 0 leaves it unchanged.
                Form1.KCi1 -= ListBox1.SelectedIndex
            Else
                Form1.KCi1 += ListBox1.SelectedIndex
            End If
            Form1.BwFwEnabler1()
        Else
            Form1.BwFwOperating2 = True
            If bwfw = "b" Then
                Form1.KCi2 -= ListBox1.SelectedIndex
            Else
                Form1.KCi2 += ListBox1.SelectedIndex
            End If
            Form1.BwFwEnabler2()
        End If
        Form1.PickingColorChange(cl)
        Form1.PickingColorFixing(cl)
        Form1.Picking = False
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FormBwFw_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FormBwFw_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Not initialized Then Exit Sub
        ' Stores the new size so the next popup opens at the same size.
        Form1.settei(9) = CStr(Me.Size.Width)
        Form1.settei(10) = CStr(Me.Size.Height)
    End Sub
End Class
