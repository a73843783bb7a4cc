' Shapes the sample panel and its nine buttons to match the current UFOshape code. The panel gets
' an outer outline, and ExButtonCenter gets the same outline at BTNsize, placed at (BTNmargin,
' BTNmargin). The eight buttons UL, ML, BL, BM, BR, MR, UR and UM each get one piece of the band
' between the two outlines. Each piece is built as a GraphicsPath in the button's own coordinates
' and turned into a Region, and the button is then moved and sized so the piece lands in place.
' Sizes come from shared fields such as UFOsize, BTNsize, BTNmargin, UFOpt3, UFOrt2, BTNpt3,
' BTNrt2, BTNdiffer, BTNdiffRnd and BTNstringH, so these must hold current values when the handler
' runs.
Partial Public Class FormSettings
    Inherits Form

    ''' <summary>
    ''' Does all the layout on each paint of the panel. It never draws with e.Graphics; it only
    ''' reassigns regions, locations and sizes, so the outcome depends only on UFOshape and the size
    ''' fields at that moment. Codes "4", "5", "9", "8" and "0" are handled, and any other value
    ''' leaves every Region, position and size unchanged.
    ''' </summary>
    Private Sub PanelUFOsizeSample_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        ' GraphicsPath takes one type entry per point, so the array lengths follow the polygons:
        ' TB2 serves the eight-point outlines, FB2 the six-point pieces and FB the four-point
        ' pieces. Adding or removing a vertex needs the matching array.
        Dim TB2 As Byte() = New Byte() {1, 1, 1, 1, 1, 1, 1, 1} 'sin esquinas rectas
        Dim FB2 As Byte() = New Byte() {1, 1, 1, 1, 1, 1} 'sin esquinas rectas
        Dim FB As Byte() = New Byte() {1, 1, 1, 1} 'sin esquinas rectas
#Region "Shape132"
        ' Square shape: the panel and center button are plain squares, and the eight pieces sit on
        ' a three-by-three grid whose cells start at 1, UFOpt3 + 1 and 2 * UFOpt3 + 1 on each
        ' axis. Corner pieces are L shapes and side pieces are bars.
        If UFOshape = "4" Then
            ' With UFOsize 90 the outer square runs from (0,0) to (90,90). The inner square uses
            ' BTNsize and is offset only through the button's Location.
            Dim Sh132EXT As Point() = New Point(3) {New Point(0, 0), New Point(0, UFOsize), New Point(UFOsize, UFOsize), New Point(UFOsize, 0)}
            Dim Sh132INT As Point() = New Point(3) {New Point(0, 0), New Point(0, BTNsize), New Point(BTNsize, BTNsize), New Point(BTNsize, 0)}
            Dim Shape132ExtPath As New Drawing2D.GraphicsPath(Sh132EXT, FB)
            Dim Shape132IntPath As New Drawing2D.GraphicsPath(Sh132INT, FB)
            ' The Region keeps the outline after it is built, so the path is disposed straight
            ' after use, here and for every piece below.
            PanelUFOsizeSample.Region = New Region(Shape132ExtPath)
            Shape132ExtPath.Dispose()
            ExButtonCenter.Region = New Region(Shape132IntPath)
            ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
            ExButtonCenter.Height = BTNsize
            ExButtonCenter.Width = BTNsize
            Shape132IntPath.Dispose()

            ' UL is an L with arms BTNmargin thick running BTNpt3 along the top and left, leaving
            ' the notch from (BTNmargin, BTNmargin) to (BTNpt3, BTNpt3) empty. With BTNpt3 30 and
            ' BTNmargin 10 it is a 30 by 30 L with 10-pixel arms.
            Dim Sh132PLUpt As Point() = New Point(5) {New Point(0, 0), New Point(0, BTNpt3), New Point(BTNmargin, BTNpt3), New Point(BTNmargin, BTNmargin), New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)}
            Dim Shape132PlusUL As New Drawing2D.GraphicsPath(Sh132PLUpt, FB2)
            ExButtonUL.Region = New Region(Shape132PlusUL)
            ' The +1 on every Location in this branch shifts all eight pieces one pixel right and
            ' down from the grid lines at multiples of UFOpt3.
            ExButtonUL.Location = New Point(1, 1)
            ExButtonUL.Height = BTNpt3
            ExButtonUL.Width = BTNpt3
            Shape132PlusUL.Dispose()

            ' ML is a plain bar, BTNmargin wide and BTNpt3 tall, at the left of the middle row. MR
            ' further down uses the same four points.
            Dim Sh132PLUmp As Point() = New Point(3) {New Point(0, 0), New Point(0, BTNpt3), New Point(BTNmargin, BTNpt3), New Point(BTNmargin, 0)}
            Dim Shape132PlusUM As New Drawing2D.GraphicsPath(Sh132PLUmp, FB)
            ExButtonML.Region = New Region(Shape132PlusUM)
            ExButtonML.Location = New Point(1, UFOpt3 + 1)
            ExButtonML.Height = BTNpt3
            ExButtonML.Width = BTNmargin
            Shape132PlusUM.Dispose()

            ' BL mirrors UL vertically. The left arm runs the full height, and the bottom arm
            ' fills y from BTNdiffer to BTNpt3, so BTNdiffer decides where that arm begins.
            Dim Sh132PLUcp As Point() = New Point(5) {New Point(0, 0), New Point(0, BTNpt3), New Point(BTNpt3, BTNpt3), New Point(BTNpt3, BTNdiffer), New Point(BTNmargin, BTNdiffer), New Point(BTNmargin, 0)}
            Dim Shape132PlusUC As New Drawing2D.GraphicsPath(Sh132PLUcp, FB2)
            ExButtonBL.Region = New Region(Shape132PlusUC)
            ExButtonBL.Location = New Point(1, UFOpt3 * 2 + 1)
            ExButtonBL.Height = BTNpt3
            ExButtonBL.Width = BTNpt3
            Shape132PlusUC.Dispose()

            Dim Sh132PLUmm As Point() = New Point(3) {New Point(0, 0), New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)}
            Dim Shape132PlusCM As New Drawing2D.GraphicsPath(Sh132PLUmm, FB)
            ExButtonBM.Region = New Region(Shape132PlusCM)
            ' BM is pushed down by BTNdiffer inside the bottom row, so its top edge is at 2 *
            ' UFOpt3 + BTNdiffer + 1, the same y as the top of the bottom arms of BL and BR.
            ExButtonBM.Location = New Point(UFOpt3 + 1, UFOpt3 * 2 + BTNdiffer + 1)
            ExButtonBM.Height = BTNmargin
            ExButtonBM.Width = BTNpt3
            Shape132PlusCM.Dispose()

            ' BR is the L turned to the bottom-right, with its inner corner at (BTNdiffer,
            ' BTNdiffer). Both arms therefore start BTNdiffer into the box, matching BL's bottom
            ' arm and UR's right arm.
            Dim Sh132PLUlc As Point() = New Point(5) {New Point(0, BTNdiffer), New Point(0, BTNpt3), New Point(BTNpt3, BTNpt3), New Point(BTNpt3, 0), New Point(BTNdiffer, 0), New Point(BTNdiffer, BTNdiffer)}
            Dim Shape132PlusLC As New Drawing2D.GraphicsPath(Sh132PLUlc, FB2)
            ExButtonBR.Region = New Region(Shape132PlusLC)
            ExButtonBR.Location = New Point(UFOpt3 * 2 + 1, UFOpt3 * 2 + 1)
            ExButtonBR.Height = BTNpt3
            ExButtonBR.Width = BTNpt3
            Shape132PlusLC.Dispose()

            Dim Sh132PLUml As Point() = New Point(3) {New Point(0, 0), New Point(0, BTNpt3), New Point(BTNmargin, BTNpt3), New Point(BTNmargin, 0)}
            Dim Shape132PlusMR As New Drawing2D.GraphicsPath(Sh132PLUml, FB)
            ExButtonMR.Region = New Region(Shape132PlusMR)
            ' MR starts BTNdiffer into the third column, the same x at which the right arms of UR
            ' and BR begin inside their boxes.
            ExButtonMR.Location = New Point(UFOpt3 * 2 + BTNdiffer + 1, UFOpt3 + 1)
            ExButtonMR.Height = BTNpt3
            ExButtonMR.Width = BTNmargin
            Shape132PlusMR.Dispose()

            ' UR has its top arm BTNmargin thick along y = 0 and its right arm from x = BTNdiffer,
            ' so its inner corner is (BTNdiffer, BTNmargin).
            Dim Sh132PLUcc As Point() = New Point(5) {New Point(0, 0), New Point(0, BTNmargin), New Point(BTNdiffer, BTNmargin), New Point(BTNdiffer, BTNpt3), New Point(BTNpt3, BTNpt3), New Point(BTNpt3, 0)}
            Dim Shape132PlusCC As New Drawing2D.GraphicsPath(Sh132PLUcc, FB2)
            ExButtonUR.Region = New Region(Shape132PlusCC)
            ExButtonUR.Location = New Point(UFOpt3 * 2 + 1, 1)
            ExButtonUR.Height = BTNpt3
            ExButtonUR.Width = BTNpt3
            Shape132PlusCC.Dispose()

            ' UM is a bar BTNpt3 wide and BTNmargin tall in the middle of the top row, at the same
            ' height as UL's top arm.
            Dim Sh132PLUcm As Point() = New Point(3) {New Point(0, 0), New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)}
            Dim Shape132PlusCentral As New Drawing2D.GraphicsPath(Sh132PLUcm, FB)
            ExButtonUM.Region = New Region(Shape132PlusCentral)
            ExButtonUM.Location = New Point(UFOpt3 + 1, 1)
            ExButtonUM.Height = BTNmargin
            ExButtonUM.Width = BTNpt3
            Shape132PlusCentral.Dispose()
#End Region
        ElseIf UFOshape = "5" Then
#Region "Shape360"

            ' Diamond shape: the outer outline joins the midpoints of the four sides of the
            ' UFOsize box. With UFOsize 90 the corners are (45,0), (0,45), (45,90) and (90,45).
            Dim Sh360ext(3) As Point
            'START 0,0
            Sh360ext(0) = New Point(UFOsize / 2, 0)
            ' The / operator divides in floating point, and the result is converted to Integer for
            ' Point with halves rounded to the even neighbour. UFOsize 91 gives 45.5, which
            ' becomes 46, while 93 gives 46.5, which also becomes 46.
            Sh360ext(1) = New Point(0, UFOsize / 2)
            Sh360ext(2) = New Point(UFOsize / 2, UFOsize)
            Sh360ext(3) = New Point(UFOsize, UFOsize / 2)
            Dim Event360P1 As New Drawing2D.GraphicsPath(Sh360ext, FB)
            PanelUFOsizeSample.Region = New Region(Event360P1)
            Event360P1.Dispose()

            ' The center diamond repeats the outline at BTNsize. Because the button sits at
            ' (BTNmargin, BTNmargin), its four tips are at panel x or y equal to BTNmargin and
            ' BTNmargin + BTNsize.
            Dim Sh360int(3) As Point
            'START 0,0
            Sh360int(0) = New Point(BTNsize / 2, 0)
            Sh360int(1) = New Point(0, BTNsize / 2)
            Sh360int(2) = New Point(BTNsize / 2, BTNsize)
            Sh360int(3) = New Point(BTNsize, BTNsize / 2)
            Dim Event360P2 As New Drawing2D.GraphicsPath(Sh360int, FB)
            ExButtonCenter.Region = New Region(Event360P2)
            ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
            ExButtonCenter.Height = BTNsize
            ExButtonCenter.Width = BTNsize
            Event360P2.Dispose()

            ' UL, BL, BR and UR are four-point strips along the slanted sides between the outer
            ' and inner diamonds. Each is placed by its own Location rather than on a grid.
            Dim Sh360int2(3) As Point
            'START 0,0
            Sh360int2(0) = New Point(UFOrt2, 0)
            Sh360int2(1) = New Point(0, UFOrt2)
            Sh360int2(2) = New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 + UFOrt2 - BTNpt3)
            Sh360int2(3) = New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNmargin + BTNpt3 - UFOpt3)
            Dim Event360P3r As New Drawing2D.GraphicsPath(Sh360int2, FB)
            ExButtonUL.Region = New Region(Event360P3r)
            ' UL's box is square, UFOpt3 + UFOrt2 - BTNpt3 on each side, starting at (UFOpt3,
            ' UFOpt3). Its inner vertices subtract UFOpt3 because they are measured from that
            ' origin, not from the panel's.
            ExButtonUL.Location = New Point(UFOpt3, UFOpt3)
            ExButtonUL.Height = UFOpt3 + UFOrt2 - BTNpt3
            ExButtonUL.Width = UFOpt3 + UFOrt2 - BTNpt3
            Event360P3r.Dispose()


            ' ML, BM, MR and UM are six-point chevrons wrapped around the diamond's tips. ML's
            ' outer tip is (0, UFOpt3) and its inner notch is (BTNmargin, UFOpt3), so the piece is
            ' BTNmargin thick along its center line.
            Dim Sh360int3(5) As Point
            'START 0,0
            Sh360int3(0) = New Point(UFOpt3, 0)
            Sh360int3(1) = New Point(0, UFOpt3)
            Sh360int3(2) = New Point(UFOpt3, UFOpt3 * 2)
            Sh360int3(3) = New Point(BTNmargin + BTNpt3, UFOpt3 + BTNpt3)
            Sh360int3(4) = New Point(BTNmargin, UFOpt3)
            Sh360int3(5) = New Point(BTNmargin + BTNpt3, UFOpt3 - BTNpt3)
            Dim Event360P3r1 As New Drawing2D.GraphicsPath(Sh360int3, FB2)
            ExButtonML.Region = New Region(Event360P3r1)
            ' ML starts UFOpt3 + UFOrt2 down, so its notch lands at panel x = BTNmargin, the left
            ' tip of the center diamond, at y = 2 * UFOpt3 + UFOrt2.
            ExButtonML.Location = New Point(0, UFOpt3 + UFOrt2)
            ExButtonML.Height = UFOpt3 * 2
            ExButtonML.Width = BTNmargin + UFOpt3
            Event360P3r1.Dispose()

            Dim Sh360int4(3) As Point
            'START 0,0
            Sh360int4(0) = New Point(UFOrt2, UFOpt3 + UFOrt2)
            Sh360int4(1) = New Point(0, UFOpt3)
            Sh360int4(2) = New Point(BTNmargin + BTNpt3 - UFOpt3, BTNpt3)
            Sh360int4(3) = New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNpt3 + BTNrt2)
            Dim Event360P3r2 As New Drawing2D.GraphicsPath(Sh360int4, FB)
            ExButtonBL.Region = New Region(Event360P3r2)
            ' BL is anchored at UFOsize / 2, so the same rounding as the outer outline applies to
            ' its top edge.
            ExButtonBL.Location = New Point(UFOpt3, UFOsize / 2)
            ExButtonBL.Height = UFOpt3 + UFOrt2
            ExButtonBL.Width = UFOpt3 + UFOrt2 - BTNpt3
            Event360P3r2.Dispose()

            Dim Sh360int5(5) As Point
            'START 0,0
            Sh360int5(0) = New Point(UFOpt3 - BTNpt3, 0)
            Sh360int5(1) = New Point(0, BTNmargin + BTNpt3 - UFOpt3)
            Sh360int5(2) = New Point(UFOpt3, BTNmargin + BTNpt3)
            Sh360int5(3) = New Point(UFOpt3 * 2, BTNmargin + BTNpt3 - UFOpt3)
            Sh360int5(4) = New Point(UFOpt3 * 2 - (UFOpt3 - BTNpt3), 0)
            Sh360int5(5) = New Point(UFOpt3, BTNpt3)
            Dim Event360P3r3 As New Drawing2D.GraphicsPath(Sh360int5, FB2)
            ExButtonBM.Region = New Region(Event360P3r3)
            ' Raising BM by BTNpt3 from BTNmargin + BTNsize puts its notch, at local y BTNpt3,
            ' exactly on panel y = BTNmargin + BTNsize, the bottom tip of the center diamond.
            ExButtonBM.Location = New Point(UFOpt3 + UFOrt2, BTNmargin + BTNsize - BTNpt3)
            ExButtonBM.Height = BTNmargin + UFOpt3
            ExButtonBM.Width = UFOpt3 * 2
            Event360P3r3.Dispose()

            Dim Sh360int6(3) As Point
            'START 0,0
            Sh360int6(0) = New Point(0, BTNrt2)
            Sh360int6(1) = New Point(UFOpt3 - BTNpt3, UFOpt3 + UFOrt2 - BTNpt3)
            Sh360int6(2) = New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOpt3 - BTNpt3)
            Sh360int6(3) = New Point(BTNrt2, 0)
            Dim Event360P3r4 As New Drawing2D.GraphicsPath(Sh360int6, FB)
            ExButtonBR.Region = New Region(Event360P3r4)
            ' BR starts at UFOsize / 2 + BTNpt3 on both axes, so its strip lies in the lower-right
            ' quarter just past the middle.
            ExButtonBR.Location = New Point(UFOsize / 2 + BTNpt3, UFOsize / 2 + BTNpt3)
            ExButtonBR.Height = UFOpt3 + UFOrt2 - BTNpt3
            ExButtonBR.Width = UFOpt3 + UFOrt2 - BTNpt3
            Event360P3r4.Dispose()

            Dim Sh360int7(5) As Point
            'START 0,0
            Sh360int7(0) = New Point(0, UFOpt3 - BTNpt3)
            Sh360int7(1) = New Point(BTNpt3, UFOpt3)
            Sh360int7(2) = New Point(0, UFOpt3 + BTNpt3)
            Sh360int7(3) = New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 * 2)
            Sh360int7(4) = New Point(BTNmargin + BTNpt3, UFOpt3)
            Sh360int7(5) = New Point(BTNmargin + BTNpt3 - UFOpt3, 0)
            Dim Event360P3r5 As New Drawing2D.GraphicsPath(Sh360int7, FB2)
            ExButtonMR.Region = New Region(Event360P3r5)
            ' MR is placed so its right tip reaches the panel width UFOsize. Its notch then falls
            ' at panel x = UFOsize - BTNmargin.
            ExButtonMR.Location = New Point(UFOsize - (BTNmargin + BTNpt3), UFOpt3 + UFOrt2)
            ExButtonMR.Height = UFOpt3 * 2
            ExButtonMR.Width = BTNmargin + UFOpt3
            Event360P3r5.Dispose()

            Dim Sh360int8(3) As Point
            'START 0,0
            Sh360int8(0) = New Point(UFOpt3 - BTNpt3, 0)
            Sh360int8(1) = New Point(0, BTNmargin + BTNpt3 - UFOpt3)
            Sh360int8(2) = New Point(BTNrt2, UFOpt3 + UFOrt2 - BTNpt3)
            Sh360int8(3) = New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOrt2)
            Dim Event360P3r6 As New Drawing2D.GraphicsPath(Sh360int8, FB)
            ExButtonUR.Region = New Region(Event360P3r6)
            ' UR shares BR's x offset, UFOsize / 2 + BTNpt3, but starts at y = UFOpt3 like UL.
            ExButtonUR.Location = New Point(UFOsize / 2 + BTNpt3, UFOpt3)
            ExButtonUR.Height = UFOpt3 + UFOrt2 - BTNpt3
            ExButtonUR.Width = UFOpt3 + UFOrt2 - BTNpt3
            Event360P3r6.Dispose()

            Dim Sh360int9(5) As Point
            'START 0,0
            Sh360int9(0) = New Point(UFOpt3, 0)
            Sh360int9(1) = New Point(0, UFOpt3)
            Sh360int9(2) = New Point(UFOpt3 - BTNpt3, BTNmargin + BTNpt3)
            Sh360int9(3) = New Point(UFOpt3, BTNmargin)
            Sh360int9(4) = New Point(UFOpt3 + BTNpt3, BTNmargin + BTNpt3)
            Sh360int9(5) = New Point(UFOpt3 * 2, UFOpt3)
            Dim Event360P3r7 As New Drawing2D.GraphicsPath(Sh360int9, FB2)
            ExButtonUM.Region = New Region(Event360P3r7)
            ExButtonUM.Location = New Point(UFOpt3 + UFOrt2, 0)
            ExButtonUM.Height = BTNmargin + UFOpt3
            ExButtonUM.Width = UFOpt3 * 2
            Event360P3r7.Dispose()
#End Region
        ElseIf UFOshape = "9" Then

#Region "Shape1800"
            ' Eight-vertex outline that alternates between the midpoints of the box's sides and
            ' four inner points. With UFOsize 136, UFOpt3 20 and UFOrt2 28, the points are (68,0),
            ' (20,20), (0,68), (20,116), (68,136), (116,116), (136,68) and (116,20).
            Dim Sh1800EXT As Point() = New Point(7) {New Point(UFOsize / 2, 0), New Point(UFOpt3, UFOpt3), New Point(0, UFOsize / 2), New Point(UFOpt3, UFOsize / 2 + UFOpt3 + UFOrt2), New Point(UFOsize / 2, UFOsize), New Point(UFOsize / 2 + UFOpt3 + UFOrt2, UFOsize / 2 + UFOpt3 + UFOrt2), New Point(UFOsize, UFOsize / 2), New Point(UFOsize / 2 + UFOpt3 + UFOrt2, UFOpt3)}
            ' The inner outline is built the same way from BTNsize, BTNpt3 and BTNrt2, so changing
            ' the vertex order in one list without the other makes the two shapes differ.
            Dim Sh1800INT As Point() = New Point(7) {New Point(BTNsize / 2, 0), New Point(BTNpt3, BTNpt3), New Point(0, BTNsize / 2), New Point(BTNpt3, BTNsize / 2 + BTNpt3 + BTNrt2), New Point(BTNsize / 2, BTNsize), New Point(BTNsize / 2 + BTNpt3 + BTNrt2, BTNsize / 2 + BTNpt3 + BTNrt2), New Point(BTNsize, BTNsize / 2), New Point(BTNsize / 2 + BTNpt3 + BTNrt2, BTNpt3)}
            Dim Shape1800ExtPath As New Drawing2D.GraphicsPath(Sh1800EXT, TB2)
            Dim Shape1800IntPath As New Drawing2D.GraphicsPath(Sh1800INT, TB2)

            PanelUFOsizeSample.Region = New Region(Shape1800ExtPath)
            Shape1800ExtPath.Dispose()

            ExButtonCenter.Region = New Region(Shape1800IntPath)
            ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
            ExButtonCenter.Height = BTNsize
            ExButtonCenter.Width = BTNsize
            Shape1800IntPath.Dispose()

            ''''''UL 
            Dim Sh1800PLUcm(5) As Point
            ' Every piece here is a six-point shape built from half spans. (UFOpt3 + UFOrt2) / 2
            ' and (BTNpt3 + BTNrt2) / 2 recur as half the outer and inner widths, and each
            ' fractional half is rounded to Integer when its Point is made.
            Sh1800PLUcm(0) = New Point(UFOpt3, UFOpt3)
            Sh1800PLUcm(1) = New Point(UFOpt3 / 2, UFOpt3 + (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcm(2) = New Point(BTNmargin + BTNpt3 / 2, BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
            Sh1800PLUcm(3) = New Point(BTNmargin + BTNpt3, BTNmargin + BTNpt3)
            Sh1800PLUcm(4) = New Point(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2)
            Sh1800PLUcm(5) = New Point(UFOpt3 + (UFOpt3 + UFOrt2) / 2, UFOpt3 / 2)
            Dim Shape1800PlusUL As New Drawing2D.GraphicsPath(Sh1800PLUcm, FB2)
            ExButtonUL.Region = New Region(Shape1800PlusUL)
            ' UL is anchored at the panel origin and sized to reach its farthest vertex, BTNmargin
            ' + BTNpt3 + (BTNpt3 + BTNrt2) / 2, on both axes.
            ExButtonUL.Location = New Point(0, 0)
            ExButtonUL.Height = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2
            ExButtonUL.Width = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2
            Shape1800PlusUL.Dispose()

            ''''''ML
            Dim Sh1800PLUcl(5) As Point
            ' ML is a left-pointing chevron: the outer tip is at (0, (UFOpt3 + UFOrt2) / 2) and
            ' the inner notch at x = BTNmargin on the same row.
            Sh1800PLUcl(0) = New Point(UFOpt3 / 2, 0)
            Sh1800PLUcl(1) = New Point(0, (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcl(2) = New Point(UFOpt3 / 2, UFOpt3 + UFOrt2)
            Sh1800PLUcl(3) = New Point(BTNmargin + BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2)
            Sh1800PLUcl(4) = New Point(BTNmargin, (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcl(5) = New Point(BTNmargin + BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2)
            Dim Shape1800PlusML As New Drawing2D.GraphicsPath(Sh1800PLUcl, FB2)
            ExButtonML.Region = New Region(Shape1800PlusML)
            ' ML starts half a span below UFOpt3, so its tip row falls at panel y = UFOpt3 +
            ' (UFOpt3 + UFOrt2), measured from the top of its box.
            ExButtonML.Location = New Point(0, UFOpt3 + (UFOpt3 + UFOrt2) / 2)
            ExButtonML.Height = UFOpt3 + UFOrt2
            ExButtonML.Width = BTNmargin + BTNpt3 / 2
            Shape1800PlusML.Dispose()

            ''''''BL
            Dim Sh1800PLUcBL(5) As Point
            Sh1800PLUcBL(0) = New Point(BTNmargin + BTNpt3 / 2, (BTNpt3 + BTNrt2) / 2)
            Sh1800PLUcBL(1) = New Point(UFOpt3 / 2, (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcBL(2) = New Point(UFOpt3, UFOpt3 + UFOrt2)
            Sh1800PLUcBL(3) = New Point(UFOpt3 + (UFOpt3 + UFOrt2) / 2, UFOpt3 + UFOrt2 + UFOpt3 / 2)
            Sh1800PLUcBL(4) = New Point(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2, BTNsize / 2 - BTNpt3 / 2)
            Sh1800PLUcBL(5) = New Point(BTNmargin + BTNpt3, BTNsize / 2 - BTNpt3)
            Dim Shape1800PlusBL As New Drawing2D.GraphicsPath(Sh1800PLUcBL, FB2)
            ExButtonBL.Region = New Region(Shape1800PlusBL)
            ' BL starts at the vertical middle of the panel. Its height adds the whole inner span
            ' BTNpt3 + BTNrt2, while its width adds only half of it.
            ExButtonBL.Location = New Point(0, UFOsize / 2)
            ExButtonBL.Height = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2)
            ExButtonBL.Width = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2
            Shape1800PlusBL.Dispose()

            ''''''BM
            Dim Sh1800PLUcBM(5) As Point
            ' BM is a downward chevron: the outer tip is at ((UFOpt3 + UFOrt2) / 2, BTNmargin +
            ' BTNpt3 / 2), and the inner notch is at the same x with y = BTNpt3 / 2.
            Sh1800PLUcBM(0) = New Point((UFOpt3 + UFOrt2) / 2 - ((BTNpt3 + BTNrt2) / 2), 0)
            Sh1800PLUcBM(1) = New Point(0, BTNmargin + BTNpt3 / 2 - UFOpt3 / 2)
            Sh1800PLUcBM(2) = New Point((UFOpt3 + UFOrt2) / 2, BTNmargin + BTNpt3 / 2)
            Sh1800PLUcBM(3) = New Point(UFOpt3 + UFOrt2, BTNmargin + BTNpt3 / 2 - UFOpt3 / 2)
            Sh1800PLUcBM(4) = New Point((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2, 0)
            Sh1800PLUcBM(5) = New Point((UFOpt3 + UFOrt2) / 2, BTNpt3 / 2)
            Dim Shape1800PlusBM As New Drawing2D.GraphicsPath(Sh1800PLUcBM, FB2)
            ExButtonBM.Region = New Region(Shape1800PlusBM)
            ' BM's y adds half of BTNsize and subtracts half of BTNpt3, so its notch at local y
            ' BTNpt3 / 2 lands at panel y = UFOsize / 2 + BTNsize / 2.
            ExButtonBM.Location = New Point(UFOpt3 + (UFOpt3 + UFOrt2) / 2, UFOsize / 2 + BTNsize / 2 - BTNpt3 / 2)
            ExButtonBM.Height = BTNmargin + BTNpt3 / 2
            ExButtonBM.Width = UFOpt3 + UFOrt2
            Shape1800PlusBM.Dispose()

            ''''''BR
            Dim Sh1800PLUcBR(5) As Point
            Sh1800PLUcBR(0) = New Point(0, BTNsize / 2 - BTNpt3 / 2)
            Sh1800PLUcBR(1) = New Point((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2, UFOpt3 + UFOrt2 + UFOpt3 / 2)
            Sh1800PLUcBR(2) = New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3, UFOpt3 + UFOrt2)
            Sh1800PLUcBR(3) = New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2, (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcBR(4) = New Point((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2, (BTNpt3 + BTNrt2) / 2)
            Sh1800PLUcBR(5) = New Point((BTNpt3 + BTNrt2) / 2, BTNsize / 2 - BTNpt3)
            Dim Shape1800PlusBR As New Drawing2D.GraphicsPath(Sh1800PLUcBR, FB2)
            ExButtonBR.Region = New Region(Shape1800PlusBR)
            ' BR sits at the vertical middle and half an inner span, (BTNpt3 + BTNrt2) / 2, to the
            ' right of the horizontal middle. Its width is whatever remains up to UFOpt3 / 2 short
            ' of the right half.
            ExButtonBR.Location = New Point(UFOsize / 2 + (BTNpt3 + BTNrt2) / 2, UFOsize / 2)
            ExButtonBR.Height = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2)
            ExButtonBR.Width = UFOsize / 2 - ((BTNpt3 + BTNrt2) / 2) - UFOpt3 / 2
            Shape1800PlusBR.Dispose()

            ''''''MR
            Dim Sh1800PLUcMR(5) As Point
            ' MR is a right-pointing chevron: the notch is at (BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2)
            ' and the outer tip BTNmargin further right on the same row.
            Sh1800PLUcMR(0) = New Point(0, (UFOpt3 + UFOrt2) / 2 - ((BTNpt3 + BTNrt2) / 2))
            Sh1800PLUcMR(1) = New Point(BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcMR(2) = New Point(0, (UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2)
            Sh1800PLUcMR(3) = New Point(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2, UFOpt3 + UFOrt2)
            Sh1800PLUcMR(4) = New Point(BTNpt3 / 2 + BTNmargin, (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcMR(5) = New Point(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2, 0)
            Dim Shape1800PlusMR As New Drawing2D.GraphicsPath(Sh1800PLUcMR, FB2)
            ExButtonMR.Region = New Region(Shape1800PlusMR)
            ' MR uses the same y as ML and an x mirrored from BM's y, so the left and right pieces
            ' sit on the same row.
            ExButtonMR.Location = New Point(UFOsize / 2 + BTNsize / 2 - BTNpt3 / 2, UFOpt3 + (UFOpt3 + UFOrt2) / 2)
            ExButtonMR.Height = UFOpt3 + UFOrt2
            ExButtonMR.Width = BTNmargin + BTNpt3 / 2
            Shape1800PlusMR.Dispose()

            ''''''UR
            Dim Sh1800PLUcUR(5) As Point
            ' UR mirrors UL across the vertical middle. Its two far vertices are measured back
            ' from the panel's half width, UFOsize / 2, minus half the inner span.
            Sh1800PLUcUR(0) = New Point((UFOpt3 + UFOrt2) / 2 - ((BTNpt3 + BTNrt2) / 2), UFOpt3 / 2)
            Sh1800PLUcUR(1) = New Point(0, BTNmargin + BTNpt3 / 2)
            Sh1800PLUcUR(2) = New Point((BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3)
            Sh1800PLUcUR(3) = New Point((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2, BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
            Sh1800PLUcUR(4) = New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2, UFOpt3 + (UFOpt3 + UFOrt2) / 2)
            Sh1800PLUcUR(5) = New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3, UFOpt3)
            Dim Shape1800PlusUR As New Drawing2D.GraphicsPath(Sh1800PLUcUR, FB2)
            ExButtonUR.Region = New Region(Shape1800PlusUR)
            ExButtonUR.Location = New Point(UFOsize / 2 + (BTNpt3 + BTNrt2) / 2, 0)
            ExButtonUR.Height = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2
            ExButtonUR.Width = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2
            Shape1800PlusUR.Dispose()

            ''''''UM
            Dim Sh1800PLUcUM(5) As Point
            ' UM is an upward chevron: the outer tip is at ((UFOpt3 + UFOrt2) / 2, 0) and the
            ' notch BTNmargin below it.
            Sh1800PLUcUM(0) = New Point((UFOpt3 + UFOrt2) / 2, 0)
            Sh1800PLUcUM(1) = New Point(0, UFOpt3 / 2)
            Sh1800PLUcUM(2) = New Point((UFOpt3 + UFOrt2) / 2 - ((BTNpt3 + BTNrt2) / 2), BTNmargin + BTNpt3 / 2)
            Sh1800PLUcUM(3) = New Point((UFOpt3 + UFOrt2) / 2, BTNmargin)
            Sh1800PLUcUM(4) = New Point((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2)
            Sh1800PLUcUM(5) = New Point(UFOpt3 + UFOrt2, UFOpt3 / 2)
            Dim Shape1800PlusUM As New Drawing2D.GraphicsPath(Sh1800PLUcUM, FB2)
            ExButtonUM.Region = New Region(Shape1800PlusUM)
            ' UM shares BM's x and sits on the top edge, so the top and bottom chevrons line up in
            ' one column.
            ExButtonUM.Location = New Point(UFOpt3 + (UFOpt3 + UFOrt2) / 2, 0)
            ExButtonUM.Height = BTNmargin + BTNpt3 / 2
            ExButtonUM.Width = UFOpt3 + UFOrt2
            Shape1800PlusUM.Dispose()
#End Region

        ElseIf UFOshape = "8" Then


#Region "Shape180"
            ' Octagon shape: corners are cut by UFOpt3 and the straight sides are UFOrt2 long, so
            ' the outline spans 2 * UFOpt3 + UFOrt2 and does not use UFOsize. With UFOpt3 20 and
            ' UFOrt2 28 the vertices are (20,0), (0,20), (0,48), (20,68), (48,68), (68,48),
            ' (68,20) and (48,0).
            Dim Sh180EXT As Point() = New Point(7) {New Point(UFOpt3 * 1, 0), New Point(0, UFOpt3 * 1), New Point(0, UFOpt3 * 1 + UFOrt2), New Point(UFOpt3 * 1, UFOpt3 * 2 + UFOrt2), New Point(UFOpt3 * 1 + UFOrt2, UFOpt3 * 2 + UFOrt2), New Point(UFOpt3 * 2 + UFOrt2, UFOpt3 * 1 + UFOrt2), New Point(UFOpt3 * 2 + UFOrt2, UFOpt3), New Point(UFOpt3 * 1 + UFOrt2, 0)}
            ' The inner octagon uses BTNpt3 and BTNrt2 in the same vertex order, giving a box of 2
            ' * BTNpt3 + BTNrt2.
            Dim Sh180INT As Point() = New Point(7) {New Point(BTNpt3 * 1, 0), New Point(0, BTNpt3 * 1), New Point(0, BTNpt3 * 1 + BTNrt2), New Point(BTNpt3 * 1, BTNpt3 * 2 + BTNrt2), New Point(BTNpt3 * 1 + BTNrt2, BTNpt3 * 2 + BTNrt2), New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1 + BTNrt2), New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1), New Point(BTNpt3 * 1 + BTNrt2, 0)}
            Dim Shape180ExtPath As New Drawing2D.GraphicsPath(Sh180EXT, TB2)
            Dim Shape180IntPath As New Drawing2D.GraphicsPath(Sh180INT, TB2)

            PanelUFOsizeSample.Region = New Region(Shape180ExtPath)
            Shape180ExtPath.Dispose()

            ExButtonCenter.Region = New Region(Shape180IntPath)
            ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
            ExButtonCenter.Height = BTNsize
            ExButtonCenter.Width = BTNsize
            Shape180IntPath.Dispose()

            ' UL spans the cut corner. Its outer edge runs from (UFOpt3, 0) to (0, UFOpt3), and
            ' its inner edge lies BTNmargin in from the panel edges, with BTNdiffer sliding the
            ' inner ends along the diagonal.
            Dim Sh180UL As Point() = New Point(3) {New Point(UFOpt3, 0), New Point(0, UFOpt3), New Point(BTNmargin, UFOpt3 + BTNdiffer), New Point(UFOpt3 + BTNdiffer, BTNmargin)}
            Dim Shape180PlusUL As New Drawing2D.GraphicsPath(Sh180UL, FB)
            ExButtonUL.Region = New Region(Shape180PlusUL)
            ExButtonUL.Location = New Point(0, 0)
            ExButtonUL.Height = BTNmargin + BTNpt3
            ExButtonUL.Width = BTNmargin + BTNpt3
            Shape180PlusUL.Dispose()

            ' ML is a trapezoid, UFOrt2 tall on its outer edge at x = 0 and BTNrt2 tall on its
            ' inner edge at x = BTNmargin, starting BTNdiffer down. With UFOrt2 28, BTNrt2 20 and
            ' BTNdiffer 4, the inner edge runs from y 4 to 24.
            Dim Sh180ML As Point() = New Point(3) {New Point(0, 0), New Point(0, UFOrt2), New Point(BTNmargin, BTNdiffer + BTNrt2), New Point(BTNmargin, BTNdiffer)}
            Dim Shape180PlusML As New Drawing2D.GraphicsPath(Sh180ML, FB)
            ExButtonML.Region = New Region(Shape180PlusML)
            ExButtonML.Location = New Point(0, UFOpt3)
            ExButtonML.Height = UFOrt2
            ExButtonML.Width = BTNmargin
            Shape180PlusML.Dispose()

            Dim Sh180BL As Point() = New Point(3) {New Point(0, BTNdiffer), New Point(UFOpt3, BTNdiffer + UFOpt3), New Point(UFOpt3 + BTNdiffer, BTNpt3), New Point(BTNmargin, 0)}
            Dim Shape180PlusBL As New Drawing2D.GraphicsPath(Sh180BL, FB)
            ExButtonBL.Region = New Region(Shape180PlusBL)
            ' BL is raised by BTNdiffer from UFOpt3 + UFOrt2, so its vertex at (0, BTNdiffer)
            ' lands exactly at the lower end of ML's outer edge.
            ExButtonBL.Location = New Point(0, UFOpt3 + UFOrt2 - BTNdiffer)
            ExButtonBL.Height = BTNmargin + BTNpt3
            ExButtonBL.Width = BTNmargin + BTNpt3
            Shape180PlusBL.Dispose()

            ' BM is the same trapezoid turned on its side: the inner edge is BTNrt2 wide at y = 0
            ' starting at x = BTNdiffer, and the outer edge is UFOrt2 wide at y = BTNmargin.
            Dim Sh180BM As Point() = New Point(3) {New Point(BTNdiffer, 0), New Point(0, BTNmargin), New Point(UFOrt2, BTNmargin), New Point(BTNdiffer + BTNrt2, 0)}
            Dim Shape180PlusBM As New Drawing2D.GraphicsPath(Sh180BM, FB)
            ExButtonBM.Region = New Region(Shape180PlusBM)
            ' BM starts at BTNmargin + BTNsize, the bottom edge of the center button's box, so its
            ' narrow inner edge touches that box.
            ExButtonBM.Location = New Point(UFOpt3, BTNmargin + BTNsize)
            ExButtonBM.Height = BTNmargin
            ExButtonBM.Width = UFOrt2
            Shape180PlusBM.Dispose()

            Dim Sh180BR As Point() = New Point(3) {New Point(0, BTNpt3), New Point(BTNdiffer, BTNpt3 + BTNmargin), New Point(BTNdiffer + UFOpt3, BTNdiffer), New Point(BTNpt3, 0)}
            Dim Shape180PlusBR As New Drawing2D.GraphicsPath(Sh180BR, FB)
            ExButtonBR.Region = New Region(Shape180PlusBR)
            ' BR uses the same BTNdiffer lift as BL on both axes, so its corners meet the right
            ' end of BM and the lower end of MR.
            ExButtonBR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer, UFOpt3 + UFOrt2 - BTNdiffer)
            ExButtonBR.Height = BTNmargin + BTNpt3
            ExButtonBR.Width = BTNmargin + BTNpt3
            Shape180PlusBR.Dispose()

            Dim Sh180MR As Point() = New Point(3) {New Point(0, BTNdiffer), New Point(0, BTNdiffer + BTNrt2), New Point(BTNmargin, UFOrt2), New Point(BTNmargin, 0)}
            Dim Shape180PlusMR As New Drawing2D.GraphicsPath(Sh180MR, FB)
            ExButtonMR.Region = New Region(Shape180PlusMR)
            ' MR starts at BTNmargin + BTNsize, the right edge of the center button's box, and its
            ' narrow side faces that box.
            ExButtonMR.Location = New Point(BTNmargin + BTNsize, UFOpt3)
            ExButtonMR.Height = UFOrt2
            ExButtonMR.Width = BTNmargin
            Shape180PlusMR.Dispose()

            Dim Sh180UR As Point() = New Point(3) {New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin + BTNpt3), New Point(BTNpt3 + BTNmargin, UFOpt3), New Point(BTNdiffer, 0)}
            Dim Shape180PlusUR As New Drawing2D.GraphicsPath(Sh180UR, FB)
            ExButtonUR.Region = New Region(Shape180PlusUR)
            ' UR shares BR's x and UL's y, so the four corner pieces sit at the corners of the
            ' outline.
            ExButtonUR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer, 0)
            ExButtonUR.Height = BTNmargin + BTNpt3
            ExButtonUR.Width = BTNmargin + BTNpt3
            Shape180PlusUR.Dispose()

            ' UM narrows from UFOrt2 on its outer edge at y = 0 to BTNrt2 on its inner edge at y =
            ' BTNmargin, starting BTNdiffer in.
            Dim Sh180UM As Point() = New Point(3) {New Point(0, 0), New Point(BTNdiffer, BTNmargin), New Point(BTNdiffer + BTNrt2, BTNmargin), New Point(UFOrt2, 0)}
            Dim Shape180PlusUM As New Drawing2D.GraphicsPath(Sh180UM, FB)
            ExButtonUM.Region = New Region(Shape180PlusUM)
            ExButtonUM.Location = New Point(UFOpt3, 0)
            ExButtonUM.Height = BTNmargin
            ExButtonUM.Width = UFOrt2
            Shape180PlusUM.Dispose()
#End Region

        ElseIf UFOshape = "0" Then

            ' Circle shape: the panel and center button are clipped to circles in squares of
            ' UFOsize and BTNsize, the center again placed at (BTNmargin, BTNmargin).
            Dim ShC_EXT As New Drawing2D.GraphicsPath
            ShC_EXT.AddEllipse(New Rectangle(0, 0, UFOsize, UFOsize))
            PanelUFOsizeSample.Region = New Region(ShC_EXT)
            ShC_EXT.Dispose()

            Dim ShC_INT As New Drawing2D.GraphicsPath
            ShC_INT.AddEllipse(New Rectangle(0, 0, BTNsize, BTNsize))
            ExButtonCenter.Region = New Region(ShC_INT)
            ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
            ExButtonCenter.Height = BTNsize
            ExButtonCenter.Width = BTNsize
            ShC_INT.Dispose()

            Dim ShC_UL As New Drawing2D.GraphicsPath
            ' Each piece is a 45-degree slice of the ring between the two circles. The outer arc
            ' sweeps backwards and the inner one forwards, so the line GraphicsPath adds between
            ' them joins neighbouring ends and the outline does not cross itself. UL covers 202.5
            ' to 247.5 degrees, centred on 225, which with y pointing down is up and to the left.
            ShC_UL.AddArc(0, 0, UFOsize, UFOsize, 247.5, -45) '247.5
            ShC_UL.AddArc(BTNmargin, BTNmargin, BTNsize, BTNsize, 202.5, 45) '202.5
            ExButtonUL.Region = New Region(ShC_UL)
            ' The eight slices start every 45 degrees from 22.5 and together cover the whole ring.
            ' UL's box is BTNmargin + BTNstringH square from the origin.
            ExButtonUL.Location = New Point(0, 0)
            ExButtonUL.Height = BTNmargin + BTNstringH
            ExButtonUL.Width = BTNmargin + BTNstringH
            ShC_UL.Dispose()

            Dim ShC_ML As New Drawing2D.GraphicsPath
            ' From here on, each arc rectangle is shifted by minus the button's Location, so both
            ' circles stay where they are on the panel while being drawn in the button's
            ' coordinates. ML sits at (0, UFOpt3), so its outer circle starts at (0, -UFOpt3).
            ShC_ML.AddArc(0, -UFOpt3, UFOsize, UFOsize, 202.5, -45)
            ShC_ML.AddArc(BTNmargin, BTNmargin - UFOpt3, BTNsize, BTNsize, 157.5, 45)
            ExButtonML.Region = New Region(ShC_ML)
            ExButtonML.Location = New Point(0, UFOpt3)
            ExButtonML.Height = UFOrt2
            ExButtonML.Width = BTNmargin + BTNstringH
            ShC_ML.Dispose()

            Dim ShC_BL As New Drawing2D.GraphicsPath
            ' The corner pieces use the offset UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd for
            ' Location and, negated, for both arcs. Changing one without the others moves the
            ' slice off the circles.
            ShC_BL.AddArc(0, -(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), UFOsize, UFOsize, 157.5, -45)
            ShC_BL.AddArc(BTNmargin, BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNsize, BTNsize, 112.5, 45)
            ExButtonBL.Region = New Region(ShC_BL)
            ExButtonBL.Location = New Point(0, UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd)
            ExButtonBL.Height = BTNmargin + BTNstringH
            ExButtonBL.Width = BTNmargin + BTNstringH
            ShC_BL.Dispose()

            Dim ShC_BM As New Drawing2D.GraphicsPath
            ' BM is shifted left by UFOpt3 and up by BTNmargin + BTNsize - BTNdiffRnd, the same
            ' values its Location uses below.
            ShC_BM.AddArc(-UFOpt3, -(BTNmargin + BTNsize - BTNdiffRnd), UFOsize, UFOsize, 112.5, -45)
            ShC_BM.AddArc(BTNmargin - UFOpt3, BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNsize, BTNsize, 67.5, 45)
            ExButtonBM.Region = New Region(ShC_BM)
            ExButtonBM.Location = New Point(UFOpt3, BTNmargin + BTNsize - BTNdiffRnd)
            ExButtonBM.Height = BTNmargin + BTNstringH
            ExButtonBM.Width = UFOrt2
            ShC_BM.Dispose()

            Dim ShC_BR As New Drawing2D.GraphicsPath
            ' BR applies the corner offset on both axes, mirroring UL, which needs no offset at
            ' all.
            ShC_BR.AddArc(-(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), -(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), UFOsize, UFOsize, 67.5, -45)
            ShC_BR.AddArc(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNsize, BTNsize, 22.5, 45)
            ExButtonBR.Region = New Region(ShC_BR)
            ExButtonBR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd, UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd)
            ExButtonBR.Height = BTNmargin + BTNstringH
            ExButtonBR.Width = BTNmargin + BTNstringH
            ShC_BR.Dispose()

            Dim ShC_MR As New Drawing2D.GraphicsPath
            ' MR is shifted left by BTNmargin + BTNsize - BTNdiffRnd, mirroring BM's vertical
            ' offset.
            ShC_MR.AddArc(-(BTNmargin + BTNsize - BTNdiffRnd), -UFOpt3, UFOsize, UFOsize, 22.5, -45)
            ' The inner sweep from 337.5 by 45 wraps past 0 and ends at 22.5, where the outer arc
            ' began. The outer arc ends at 337.5, so the ring slice closes cleanly.
            ShC_MR.AddArc(BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNmargin - UFOpt3, BTNsize, BTNsize, 337.5, 45)
            ExButtonMR.Region = New Region(ShC_MR)
            ExButtonMR.Location = New Point(BTNmargin + BTNsize - BTNdiffRnd, UFOpt3)
            ExButtonMR.Height = UFOrt2
            ExButtonMR.Width = BTNmargin + BTNstringH
            ShC_MR.Dispose()

            Dim ShC_UR As New Drawing2D.GraphicsPath
            ' UR applies the corner offset only horizontally, since it sits on the top edge like
            ' UL.
            ShC_UR.AddArc(-(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), 0, UFOsize, UFOsize, 337.5, -45)
            ShC_UR.AddArc(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin, BTNsize, BTNsize, 292.5, 45)
            ExButtonUR.Region = New Region(ShC_UR)
            ExButtonUR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd, 0)
            ExButtonUR.Height = BTNmargin + BTNstringH
            ExButtonUR.Width = BTNmargin + BTNstringH
            ShC_UR.Dispose()
            Dim ShC_UM As New Drawing2D.GraphicsPath
            ' UM is shifted left by UFOpt3 only, and covers 247.5 to 292.5 degrees, centred
            ' straight up at 270.
            ShC_UM.AddArc(-UFOpt3, 0, UFOsize, UFOsize, 292.5, -45)
            ShC_UM.AddArc(BTNmargin - UFOpt3, BTNmargin, BTNsize, BTNsize, 247.5, 45)
            ExButtonUM.Region = New Region(ShC_UM)
            ExButtonUM.Location = New Point(UFOpt3, 0)
            ExButtonUM.Height = BTNmargin + BTNstringH
            ExButtonUM.Width = UFOrt2
            ShC_UM.Dispose()
        End If
    End Sub


End Class
