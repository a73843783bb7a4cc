' Paint handlers for labels on this form that clear each label to its back colour and redraw its
' text in its own font and fore colour, placed by the text's measured size. The kanji handler
' first finds the label's index by name, calls TT1Bound with that index plus 5, and stores the two
' results in the label's Tag. It then paints only when those results read True and False.
Imports System.Numerics

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form


    Public Sub Label_KanjiBunkaken_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        'ラベルに漢字名を描く
        Dim l As Label

        Dim LBkn As Integer = -1 '漢字用ラベル番号

        l = CType(sender, Label)
        If LBkn = -1 Then
            ' The match is by Name, and a match in LBk wins. LBF2 is searched only when no LBk
            ' label matched.
            For i = 0 To LBk.Length - 1
                If LBk(i).Name = l.Name Then
                    LBkn = i
                    Exit For
                End If
            Next
        End If
        If LBkn = -1 Then
            For i = 0 To LBF2.Length - 1
                If LBF2(i).Name = l.Name Then
                    LBkn = i
                    Exit For
                End If
            Next
        End If
        ' The Tag is rebuilt on every paint, so the split below always sees three fields, for
        ' example {"KanjiBunkaKen","True","False"}.
        Call TT1Bound(LBkn + 5)
        l.Tag = "KanjiBunkaKen," & TT1BoundL.ToString & "," & TT1BoundR.ToString

        Dim ss As String = ""
        Dim sss() As String = {"", "", ""}
        Dim p As PointF
        ss = CStr(l.Tag)
        If ss <> "" Then
            If ss.Contains(",") Then
                sss = ss.Split(","c)
            Else
                sss(0) = ss
            End If
        End If
        If sss(1) = "True" And sss(2) = "False" Then
            Dim f As Font = New Font(l.Font.Name, l.Font.Size, l.Font.Style)
            Dim sf As StringFormat = New StringFormat()
            sf.Alignment = StringAlignment.Near
            sf.LineAlignment = StringAlignment.Center
            sf.HotkeyPrefix = System.Drawing.Text.HotkeyPrefix.None
            sf.FormatFlags = StringFormatFlags.NoWrap
            Dim bb As Brush = New SolidBrush(l.BackColor)
            e.Graphics.FillRectangle(bb, 0, 0, l.Width, l.Height)

            Dim s As String = l.Text
            Dim siz As SizeF = e.Graphics.MeasureString(s, f, l.Width, sf)
            ' Any other alignment leaves X at 0, so the text starts at the left edge. For example,
            ' a label 100 wide with text 40 wide under MiddleCenter gives X = 30.
            If l.TextAlign = ContentAlignment.MiddleRight Then
                p.X = l.Width - l.Padding.Right - siz.Width
            ElseIf l.TextAlign = ContentAlignment.MiddleCenter Then
                p.X = l.Width / 2 - siz.Width / 2
            End If
            p.Y = l.Height / 2 - siz.Height / 2
            bb.Dispose()
            bb = New SolidBrush(l.ForeColor)
            e.Graphics.DrawString(s, f, bb, p)
            f.Dispose()
            sf.Dispose()
            bb.Dispose()
        End If
    End Sub
    Public Sub Label_SinHou_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        'ラベルに震度を描く
        Dim p As PointF
        Dim l As Label
        Dim ss As String

        l = CType(sender, Label)
        ' An empty label gets nothing drawn by this handler.
        If l.Text.Length > 0 Then
            Dim f As Font = New Font(l.Font.Name, l.Font.Size, l.Font.Style)
            Dim sf As StringFormat = New StringFormat()
            Dim bb As Brush = New SolidBrush(l.BackColor)
            sf.Alignment = StringAlignment.Far
            e.Graphics.FillRectangle(bb, 0, 0, l.Width, l.Height)

            ss = l.Text
            ' The width is 500 more than the label, so long text is measured unwrapped and its
            ' single-line height is what gets centred.
            Dim siz As SizeF = e.Graphics.MeasureString(ss, f, l.Width + 500, sf)
            p.X = l.Padding.Left : p.Y = l.Height / 2 - siz.Height / 2
            bb.Dispose()
            bb = New SolidBrush(l.ForeColor)
            e.Graphics.DrawString(ss, f, bb, p)
            f.Dispose()
            sf.Dispose()
            bb.Dispose()
        End If
    End Sub


End Class
