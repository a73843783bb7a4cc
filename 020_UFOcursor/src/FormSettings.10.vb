' Paints two custom buttons of the settings form, ExButtonUL and ExButtonML, through two Paint
' handlers that do nothing until the form-level Initialized flag is set. Each handler first draws
' an outline chosen by the shared UFOshape string, then works out an offset and a scale from the
' same string, BTNmargin, UFOpt3, Asz and two checkboxes. Finally it fills the shared polygon
' pointA or pointB, transformed into the button, with the button's ForeColor. Both handlers read
' the geometry fields (BTNmargin, BTNpt3, BTNrt2, BTNdiffer, BTNsize, UFOpt3, UFOrt2, UFOsize), so
' these must be set before Initialized is true.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    '三角マスク


    Private Sub ExButtonUL_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
        ' The guard skips all drawing while the shared geometry fields and the cursor polygon may
        ' not be ready yet.
        If Initialized = False Then Exit Sub

        Dim BTN As ExButton = ExButtonUL
        ' The brush is created from the button's current ForeColor on every paint and disposed at
        ' the end of the handler.
        Dim FCbrush As SolidBrush = New SolidBrush(BTN.ForeColor)


        Dim shiftS As Single
        Dim sizeS As Single
        Dim shiftI As Integer = 0

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias


        '方向マーク描画
        'ボタン
        Select Case UFOshape
            ' The outline cases cover only "4", "5", "9", "8" and "0"; any other UFOshape value
            ' draws no outline, but the cursor mark below is still painted.
            Case "4"
                ' An L-shaped band along the top and left edges: BTNpt3 long and BTNmargin thick.
                Dim pointD As Point() = {
                   New Point(0, 0), New Point(0, BTNpt3), New Point(BTNmargin, BTNpt3),
                   New Point(BTNmargin, BTNmargin), New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)}
                Dim penA As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()
            Case "5"
                Dim pointD As Point() = {
                   New Point(UFOrt2, 0), New Point(0, UFOrt2), New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 + UFOrt2 - BTNpt3),
                   New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNmargin + BTNpt3 - UFOpt3)}
                ' The 4-pixel gray stroke is drawn first and the 1-pixel black stroke on top of
                ' it, so the black edge stays visible inside the gray band; swapping the order
                ' would hide it.
                Dim penB As New Pen(Brushes.DarkGray, 4) '背
                e.Graphics.DrawPolygon(penB, pointD)
                penB.Dispose()
                Dim penA As New Pen(Brushes.Black, 1)          '枠
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()

            Case "9"
                ' Points given as Double expressions are converted to Integer when each Point is
                ' built, so halves round to the nearest even value; for example, 2.5 becomes 2.
                Dim pointD As Point() = {
                   New Point(UFOpt3, UFOpt3), New Point(UFOpt3 / 2, UFOpt3 + (UFOpt3 + UFOrt2) / 2), New Point(BTNmargin + BTNpt3 / 2, BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2),
                   New Point(BTNmargin + BTNpt3, BTNmargin + BTNpt3), New Point(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2), New Point(UFOpt3 + (UFOpt3 + UFOrt2) / 2, UFOpt3 / 2)}
                Dim penB As New Pen(Brushes.DarkGray, 4) '背
                e.Graphics.DrawPolygon(penB, pointD)
                penB.Dispose()

                Dim penA As New Pen(Brushes.Black, 1)           '枠
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()

            Case "8"
                Dim pointD As Point() = {
                   New Point(UFOpt3, 0), New Point(0, UFOpt3), New Point(BTNmargin, UFOpt3 + BTNdiffer), New Point(UFOpt3 + BTNdiffer, BTNmargin)}
                Dim penB As New Pen(Brushes.DarkGray, 4) '背
                e.Graphics.DrawPolygon(penB, pointD)
                penB.Dispose()

                Dim penA As New Pen(Brushes.Black, 1)              '枠
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()

            Case "0"
                '移動マーク
                Dim A1 As New Point(UFOpt3, 0), A2 As New Point(0, UFOpt3)
                ' A3 is the centre of the inner button square, and both radial lines meet there.
                Dim A3 As New Point(BTNmargin + BTNsize / 2, BTNmargin + BTNsize / 2)
                Dim A4 As New Rectangle(0, 0, UFOsize, UFOsize), A5 As New Rectangle(BTNmargin, BTNmargin, BTNsize, BTNsize)

                Dim penB As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(penB, A1, A3)
                e.Graphics.DrawLine(penB, A2, A3)
                ' GDI+ measures angles clockwise from the x-axis, so a sweep of -45 from 247.5
                ' covers 202.5 to 247.5 degrees. On the inner square A5, a sweep of +45 from 202.5
                ' covers the same span, and together the two arcs close a 45-degree ring sector
                ' facing the upper left.
                e.Graphics.DrawArc(penB, A4, 247.5F, -45)
                e.Graphics.DrawArc(penB, A5, 202.5F, 45)
                penB.Dispose()

                Dim penA As New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(penA, A1, A3)
                e.Graphics.DrawLine(penA, A2, A3)
                e.Graphics.DrawArc(penA, A4, 247.5F, -45)
                e.Graphics.DrawArc(penA, A5, 202.5F, 45)
                penA.Dispose()

        End Select

        'シフト量とスケール
        Select Case UFOshape
            Case "4"
                ' BTNmargin / 2 is a Double rounded to Integer; for example, a margin of 5 gives
                ' 2, not 3.
                shiftI = BTNmargin / 2
                shiftS = BTNmargin / UFOpt3 * Asz * 10
                If CheckBoxCharXROS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 38
                End If
                sizeS = BTNmargin / UFOpt3 * 0.45!

            Case "5"
                shiftI = UFOrt2 / 2
                shiftS = BTNmargin / UFOpt3 * Asz * 25
                If CheckBoxCharXROS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 39
                End If
                sizeS = BTNmargin / UFOpt3 * 0.32!

            Case "9"
                shiftI = UFOpt3
                shiftS = BTNmargin / UFOpt3 * Asz * 35.5!
                If CheckBoxCharXROS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 62
                End If
                sizeS = BTNmargin / UFOpt3 * 0.38!

            Case Else
                shiftI = UFOpt3 / 2
                shiftS = BTNmargin / UFOpt3 * Asz * 35.5!
                If CheckBoxCharXROS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 58
                End If
                sizeS = BTNmargin / UFOpt3 * 0.4!
        End Select

        ' The enlargement is applied after the per-shape scale, so 0.225 becomes 0.3375.
        If CheckBoxCharXROS_Bigger.Checked Then sizeS *= 1.5!


        'ボタン内文字描画
        If RadioButtonCharXROS_None.Checked = False And BTN.Tag.ToString <> "" Then
            'パス生成
            Dim gpCursor As GraphicsPath = New GraphicsPath()
            ' pointA is shared state; its coordinates are in the cursor's own units before
            ' scaling.
            gpCursor.AddPolygon(pointA)
            '中心移動
            e.Graphics.ResetTransform()
            ' With the default prepend order, each point is scaled by sizeS first and then moved
            ' by the same amount on both axes, which pushes the mark diagonally from the top-left
            ' corner into the button.
            e.Graphics.TranslateTransform(shiftI + shiftS, shiftI + shiftS)
            e.Graphics.ScaleTransform(sizeS, sizeS)
            '描画
            e.Graphics.FillPath(FCbrush, gpCursor)
            'リセット
            e.Graphics.ResetTransform()
            gpCursor.Dispose()
        End If

        '終了
        FCbrush.Dispose()
    End Sub

    Private Sub ExButtonML_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
        ' The guard matches the upper handler, so neither button paints until the form has
        ' finished setting up its geometry.
        If Initialized = False Then Exit Sub

        Dim BTN As ExButton = ExButtonML
        Dim FCbrush As SolidBrush = New SolidBrush(BTN.ForeColor)

        Dim shiftS As Single
        Dim sizeS As Single
        Dim shiftI As Integer = 0

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias


        '方向マーク描画
        'ボタン
        Select Case UFOshape
            Case "4"
                ' A plain rectangle BTNmargin wide and BTNpt3 tall at the left edge.
                Dim pointD As Point() = {
                   New Point(0, 0), New Point(0, BTNpt3), New Point(BTNmargin, BTNpt3),
                   New Point(BTNmargin, 0)}
                Dim penA As New Pen(Brushes.Black, 1) '枠
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()

            Case "5"
                ' A notched hexagon whose outer tip points left at (0, UFOpt3) and whose inner
                ' notch points right at (BTNmargin, UFOpt3).
                Dim pointD As Point() = {
                   New Point(UFOpt3, 0), New Point(0, UFOpt3), New Point(UFOpt3, UFOpt3 * 2),
                   New Point(BTNmargin + BTNpt3, UFOpt3 + BTNpt3), New Point(BTNmargin, UFOpt3), New Point(BTNmargin + BTNpt3, UFOpt3 - BTNpt3)}
                Dim penB As New Pen(Brushes.DarkGray, 4) '背
                e.Graphics.DrawPolygon(penB, pointD)
                penB.Dispose()
                Dim penA As New Pen(Brushes.Black, 1)          '枠
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()

            Case "9"
                Dim pointD As Point() = {
                    New Point(UFOpt3 / 2, 0), New Point(0, (UFOpt3 + UFOrt2) / 2), New Point(UFOpt3 / 2, UFOpt3 + UFOrt2),
                    New Point(BTNmargin + BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2), New Point(BTNmargin, (UFOpt3 + UFOrt2) / 2), New Point(BTNmargin + BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2)}
                Dim penB As New Pen(Brushes.DarkGray, 4) '背
                e.Graphics.DrawPolygon(penB, pointD)
                penB.Dispose()
                Dim penA As New Pen(Brushes.Black, 1)          '枠
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()

            Case "8"
                ' A trapezoid from the full left edge (height UFOrt2) narrowing to height BTNrt2
                ' at x = BTNmargin, starting BTNdiffer from the top.
                Dim pointD As Point() = {
                   New Point(0, 0), New Point(0, UFOrt2), New Point(BTNmargin, BTNdiffer + BTNrt2),
                   New Point(BTNmargin, BTNdiffer)}
                Dim penB As New Pen(Brushes.DarkGray, 4) '背
                e.Graphics.DrawPolygon(penB, pointD)
                penB.Dispose()
                Dim penA As New Pen(Brushes.Black, 1)          '枠
                e.Graphics.DrawPolygon(penA, pointD)
                penA.Dispose()

            Case "0"
                '移動マーク
                Dim A1 As New Point(0, 0), A2 As New Point(0, UFOrt2)
                ' Both rays meet at the middle of the inner square horizontally and at half of
                ' UFOrt2 vertically.
                Dim A3 As New Point(BTNmargin + BTNsize / 2, UFOrt2 / 2)
                ' The rectangles are raised by UFOpt3 so that the ring's centre line sits level
                ' with this button.
                Dim A4 As New Rectangle(0, 0 - UFOpt3, UFOsize, UFOsize), A5 As New Rectangle(BTNmargin, BTNmargin - UFOpt3, BTNsize, BTNsize)
                Dim penB As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(penB, A1, A3)
                e.Graphics.DrawLine(penB, A2, A3)
                ' The arcs span 157.5 to 202.5 degrees, a 45-degree sector facing straight left,
                ' in contrast with the upper handler's diagonal sector.
                e.Graphics.DrawArc(penB, A4, 202.5F, -45)
                e.Graphics.DrawArc(penB, A5, 157.5F, 45)
                penB.Dispose()
                Dim penA As New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(penA, A1, A3)
                e.Graphics.DrawLine(penA, A2, A3)
                e.Graphics.DrawArc(penA, A4, 202.5F, -45)
                e.Graphics.DrawArc(penA, A5, 157.5F, 45)
                penA.Dispose()

        End Select

        'シフト量とスケール
        Select Case UFOshape
            ' Unlike the upper handler, shiftI here is always half of BTNmargin. For shapes other
            ' than "5", the horizontal shift stays zero unless centering is checked.
            Case "4"
                shiftI = BTNmargin / 2
                shiftS = 0
                If CheckBoxCharPLUS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 25
                End If
                sizeS = BTNmargin / UFOpt3 * 0.45!

            Case "5"
                shiftI = BTNmargin / 2
                shiftS = BTNmargin / UFOpt3 * Asz * 18
                If CheckBoxCharPLUS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 38
                End If
                sizeS = BTNmargin / UFOpt3 * 0.32!

            Case "9"
                shiftI = BTNmargin / 2
                shiftS = 0
                If CheckBoxCharPLUS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 38
                End If
                sizeS = BTNmargin / UFOpt3 * 0.38!

            Case Else
                shiftI = BTNmargin / 2
                shiftS = 0
                If CheckBoxCharPLUS_Centering.Checked Then
                    shiftS = BTNmargin / UFOpt3 * Asz * 32
                End If
                sizeS = BTNmargin / UFOpt3 * 0.4!
        End Select

        ' The enlargement is applied after the per-shape scale, as in the upper handler.
        If CheckBoxCharPLUS_Bigger.Checked Then sizeS *= 1.5!


        'ボタン内文字描画
        If RadioButtonCharPLUS_None.Checked = False And BTN.Tag.ToString <> "" Then
            'パス生成
            Dim gpCursor As GraphicsPath = New GraphicsPath()
            ' pointB is a separate shared polygon, so this button's mark can differ from the one
            ' built from pointA.
            gpCursor.AddPolygon(pointB)
            '中心移動
            e.Graphics.ResetTransform()
            ' Only x uses the computed shift; y is fixed at half the button height, so the mark
            ' stays vertically centred whatever shape is chosen.
            e.Graphics.TranslateTransform(shiftI + shiftS, BTN.Height / 2)
            ' With prepend order, each point is scaled, then rotated 45 degrees counterclockwise
            ' on screen (y points down), and then translated. Applying the rotation after the
            ' translation would instead swing the mark around the button's corner.
            e.Graphics.RotateTransform(-45)
            e.Graphics.ScaleTransform(sizeS, sizeS)
            '描画
            e.Graphics.FillPath(FCbrush, gpCursor)
            'リセット
            e.Graphics.ResetTransform()
            gpCursor.Dispose()
        End If

        '終了
        FCbrush.Dispose()
    End Sub

End Class
