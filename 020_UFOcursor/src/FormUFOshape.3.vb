' Cuts the form and its nine buttons to one of five outlines chosen by the UFOshape string: a
' square ("4"), a diamond ("5"), a four-pointed star drawn with eight vertices ("9"), an octagon
' ("8") or a circle split into ring wedges ("0"). For each shape it sets the form's own Region
' first, then the center button's, then the eight surrounding buttons', and gives every button a
' Location, Height and Width. Polygon outlines are built as GraphicsPath objects from point lists
' with matching type bytes, and the circle from ellipses and arcs. Each path becomes a Region and
' is disposed at once. All coordinates come from the class's size fields, and nothing happens
' until Initialized is true.
Imports System.Drawing.Drawing2D

Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every call with a known shape sets all ten regions (form, center and eight ring buttons) and
    ''' the nine button bounds, so it can be called again after the sizes or UFOshape change. A
    ''' UFOshape other than "4", "5", "9", "8" or "0" leaves every region and bound as it was.
    ''' </summary>
    Private Sub UFOshapeMake()
        ' Until Initialized is true nothing is cut, so the form and buttons keep whatever regions
        ' and bounds they already had.
        If Not Initialized Then Return
        ' Reused for every outline. Each assignment below replaces the whole array, so its length
        ' always matches the type-byte array passed with it.
        Dim Pt As Point() 
        ' Each point-type array must have exactly as many entries as the outline it is used with,
        ' or the GraphicsPath constructor throws. bOne is for eight-point outlines, bCntrArc for
        ' six and bCntrLine for four. Each 1 marks a line point; the last, &H81, also closes the
        ' polygon (libgdiplus makes an empty region of an open one), so it need not repeat the first.
        Dim bOne() As Byte = {1, 1, 1, 1, 1, 1, 1, &H81}
        Dim bCntrArc() As Byte = {1, 1, 1, 1, 1, &H81}
        Dim bCntrLine() As Byte = {1, 1, 1, &H81}
        ' One path variable per outline. Each is disposed right after its Region is built, so no
        ' path is held past its own step.
        Dim Path As GraphicsPath
        Dim PathCntr As GraphicsPath
        Dim Path_ExUL As GraphicsPath
        Dim Path_ExML As GraphicsPath
        Dim Path_ExBL As GraphicsPath
        Dim Path_ExBM As GraphicsPath
        Dim Path_ExBR As GraphicsPath
        Dim Path_ExMR As GraphicsPath
        Dim Path_ExUR As GraphicsPath
        Dim Path_ExUM As GraphicsPath

        ' Matches the exact string. With no Case Else, an unrecognised value skips every step
        ' below.
        Select Case UFOshape
            Case "4"
#Region "ОбластьКлаксона"
                ' Plain square over the whole UFOsize by UFOsize area. The form only shows, and
                ' only takes mouse input, inside its Region.
                Pt = {
            New Point(0, 0), New Point(0, UFOsize), New Point(UFOsize, UFOsize), _
            New Point(UFOsize, 0)
                }
                Path = New GraphicsPath(Pt, bCntrLine)
                Me.Region = New Region(Path)
                Path.Dispose()
#End Region
#Region "Кнопка_ЦентрБыстрогоРежима"
                ' Region points are in the button's own coordinates, so they start at (0, 0) and
                ' Location places the shape on the form. The region is not rescaled when Height
                ' and Width change afterwards, so setting it before the bounds is fine.
                Pt = {
            New Point(0, 0), New Point(0, BTNsize), New Point(BTNsize, BTNsize), _
            New Point(BTNsize, 0)
                }
                PathCntr = New GraphicsPath(Pt, bCntrLine)
                ExButtonCenter.Region = New Region(PathCntr)
                ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
                ExButtonCenter.Height = BTNsize
                ExButtonCenter.Width = BTNsize
                PathCntr.Dispose()
#End Region
#Region "Кнопка_ВерхнийЛевыйУгол"
                ' The upper-left button is an L: a BTNmargin-thick band along the top and left
                ' with arms BTNpt3 long. With BTNpt3 = 30 and BTNmargin = 10, the points go from
                ' (0,0) down to (0,30), in to (10,30), up to (10,10), across to (30,10) and up to
                ' (30,0). Six points, hence bCntrArc.
                Pt = {
            New Point(0, 0), New Point(0, BTNpt3), _
            New Point(BTNmargin, BTNpt3), New Point(BTNmargin, BTNmargin), _
            New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)
                }
                Path_ExUL = New GraphicsPath(Pt, bCntrArc)
                ExButtonUL.Region = New Region(Path_ExUL)
                ' In this shape, buttons sit one pixel in from the form edge. Their columns and
                ' rows step by UFOpt3: 1, UFOpt3 + 1 and UFOpt3 * 2 + 1.
                ExButtonUL.Location = New Point(1, 1)
                ExButtonUL.Height = BTNpt3
                ExButtonUL.Width = BTNpt3
                Path_ExUL.Dispose()
#End Region
#Region "Кнопка_СреднийЛевыйУгол"
                ' Middle-left is a plain strip BTNmargin wide and BTNpt3 tall in the middle row.
                Pt = {
            New Point(0, 0), New Point(0, BTNpt3), _
            New Point(BTNmargin, BTNpt3), New Point(BTNmargin, 0)
                }
                Path_ExML = New GraphicsPath(Pt, bCntrLine)
                ExButtonML.Region = New Region(Path_ExML)
                ExButtonML.Location = New Point(1, UFOpt3 + 1)
                ExButtonML.Height = BTNpt3
                ExButtonML.Width = BTNmargin
                Path_ExML.Dispose()
#End Region
#Region "Кнопка_НижнийЛевыйУгол"
                ' The lower-left L has its vertical arm BTNmargin wide. Its bottom arm runs from y
                ' = BTNdiffer down to BTNpt3.
                Pt = {
            New Point(0, 0), New Point(0, BTNpt3), _
            New Point(BTNpt3, BTNpt3), New Point(BTNpt3, BTNdiffer), _
            New Point(BTNmargin, BTNdiffer), New Point(BTNmargin, 0)
                }
                Path_ExBL = New GraphicsPath(Pt, bCntrArc)
                ExButtonBL.Region = New Region(Path_ExBL)
                ExButtonBL.Location = New Point(1, UFOpt3 * 2 + 1)
                ExButtonBL.Height = BTNpt3
                ExButtonBL.Width = BTNpt3
                Path_ExBL.Dispose()
#End Region
#Region "Кнопка_НижняяСредняя"
                Pt = {
            New Point(0, 0), New Point(0, BTNmargin), _
            New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)
                }
                Path_ExBM = New GraphicsPath(Pt, bCntrLine)
                ExButtonBM.Region = New Region(Path_ExBM)
                ' The top of this strip, UFOpt3 * 2 + BTNdiffer + 1, is the same form y where the
                ' lower-left button's bottom arm begins, so the bottom band lines up across both
                ' buttons.
                ExButtonBM.Location = New Point(UFOpt3 + 1, UFOpt3 * 2 + BTNdiffer + 1)
                ExButtonBM.Height = BTNmargin
                ExButtonBM.Width = BTNpt3
                Path_ExBM.Dispose()
#End Region
#Region "Кнопка_НижнийПравыйУгол"
                ' The lower-right L is the upper-left one mirrored on both axes, with its inner
                ' corner at (BTNdiffer, BTNdiffer) and its arms reaching out to BTNpt3.
                Pt = {
            New Point(0, BTNdiffer), New Point(0, BTNpt3), _
            New Point(BTNpt3, BTNpt3), New Point(BTNpt3, 0), _
            New Point(BTNdiffer, 0), New Point(BTNdiffer, BTNdiffer)
                }
                Path_ExBR = New GraphicsPath(Pt, bCntrArc)
                ExButtonBR.Region = New Region(Path_ExBR)
                ExButtonBR.Location = New Point(UFOpt3 * 2 + 1, UFOpt3 * 2 + 1)
                ExButtonBR.Height = BTNpt3
                ExButtonBR.Width = BTNpt3
                Path_ExBR.Dispose()
#End Region
#Region "Кнопка_СреднийПравыйУгол"
                Pt = {
            New Point(0, 0), New Point(0, BTNpt3), _
            New Point(BTNmargin, BTNpt3), New Point(BTNmargin, 0)
                }
                Path_ExMR = New GraphicsPath(Pt, bCntrLine)
                ExButtonMR.Region = New Region(Path_ExMR)
                ' The left side of this strip, UFOpt3 * 2 + BTNdiffer + 1, matches the form x
                ' where the lower-right button's vertical arm starts.
                ExButtonMR.Location = New Point(UFOpt3 * 2 + BTNdiffer + 1, UFOpt3 + 1)
                ExButtonMR.Height = BTNpt3
                ExButtonMR.Width = BTNmargin
                Path_ExMR.Dispose()
#End Region
#Region "Кнопка_ВерхнийПравыйУгол"
                ' The upper-right L has its top arm BTNmargin tall and its right arm running from
                ' x = BTNdiffer to BTNpt3.
                Pt = {
            New Point(0, 0), New Point(0, BTNmargin), _
            New Point(BTNdiffer, BTNmargin), New Point(BTNdiffer, BTNpt3), _
            New Point(BTNpt3, BTNpt3), New Point(BTNpt3, 0)
                }
                Path_ExUR = New GraphicsPath(Pt, bCntrArc)
                ExButtonUR.Region = New Region(Path_ExUR)
                ExButtonUR.Location = New Point(UFOpt3 * 2 + 1, 1)
                ExButtonUR.Height = BTNpt3
                ExButtonUR.Width = BTNpt3
                Path_ExUR.Dispose()
#End Region
#Region "Кнопка_ВерхняяСредняя"
                ' Upper-middle strip, BTNpt3 wide and BTNmargin tall, in the middle column along
                ' the top edge.
                Pt = {
            New Point(0, 0), New Point(0, BTNmargin), _
            New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)
                }
                Path_ExUM = New GraphicsPath(Pt, bCntrLine)
                ExButtonUM.Region = New Region(Path_ExUM)
                ExButtonUM.Location = New Point(UFOpt3 + 1, 1)
                ExButtonUM.Height = BTNmargin
                ExButtonUM.Width = BTNpt3
                Path_ExUM.Dispose()
#End Region
            Case "5" 'Вид на UFO в форме Ромба
#Region "ОбластьРомба"
                ' A diamond with corners at the middles of the four edges. The / operator divides
                ' as Double and CInt rounds halves to even, so UFOsize = 101 puts the tips at 50
                ' (50.5 rounds down) and UFOsize = 103 puts them at 52.
                Pt = {
            New Point(CInt(UFOsize / 2), 0), New Point(0, CInt(UFOsize / 2)), _
            New Point(CInt(UFOsize / 2), UFOsize), New Point(UFOsize, CInt(UFOsize / 2))
                }
                Path = New GraphicsPath(Pt, bCntrLine)
                Me.Region = New Region(Path)
                Path.Dispose()
#End Region
#Region "Кнопка_ЦентрБыстрогоРежима"
                ' The same diamond at BTNsize. With Location (BTNmargin, BTNmargin), its tips lie
                ' BTNmargin in from the form's top and left.
                Pt = {
            New Point(CInt(BTNsize / 2), 0), New Point(0, CInt(BTNsize / 2)), _
            New Point(CInt(BTNsize / 2), BTNsize), New Point(BTNsize, CInt(BTNsize / 2))
                }
                PathCntr = New GraphicsPath(Pt, bCntrLine)
                ExButtonCenter.Region = New Region(PathCntr)
                ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
                ExButtonCenter.Height = BTNsize
                ExButtonCenter.Width = BTNsize
                PathCntr.Dispose()
#End Region
#Region "Кнопка_ВерхнийЛевыйУгол"
                ' The corner buttons of the diamond are four-point strips along its sloping edges.
                ' This one's outer edge runs from (UFOrt2, 0) to (0, UFOrt2) in button
                ' coordinates, and the other two points are set by the button-side sizes.
                Pt = {
            New Point(UFOrt2, 0), New Point(0, UFOrt2), _
            New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 + UFOrt2 - BTNpt3), _
            New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNmargin + BTNpt3 - UFOpt3)
                }
                Path_ExUL = New GraphicsPath(Pt, bCntrLine)
                ExButtonUL.Region = New Region(Path_ExUL)
                ExButtonUL.Location = New Point(UFOpt3, UFOpt3)
                ExButtonUL.Height = UFOpt3 + UFOrt2 - BTNpt3
                ExButtonUL.Width = UFOpt3 + UFOrt2 - BTNpt3
                Path_ExUL.Dispose()
#End Region
#Region "Кнопка_СреднийЛевыйУгол"
                ' Middle-left is a chevron pointing left: its outer apex is at (0, UFOpt3) and its
                ' inner apex at (BTNmargin, UFOpt3), so the band is BTNmargin wide at the point.
                ' The outer arms reach UFOpt3 up and down and the inner arms BTNpt3.
                Pt = {
            New Point(UFOpt3, 0), New Point(0, UFOpt3), _
            New Point(UFOpt3, UFOpt3 * 2), New Point(BTNmargin + BTNpt3, UFOpt3 + BTNpt3), _
            New Point(BTNmargin, UFOpt3), New Point(BTNmargin + BTNpt3, UFOpt3 - BTNpt3)
                }
                Path_ExML = New GraphicsPath(Pt, bCntrArc)
                ExButtonML.Region = New Region(Path_ExML)
                ExButtonML.Location = New Point(0, UFOpt3 + UFOrt2)
                ' Height UFOpt3 * 2 is exactly the span between the outer arm ends at y = 0 and y
                ' = UFOpt3 * 2.
                ExButtonML.Height = UFOpt3 * 2
                ExButtonML.Width = BTNmargin + UFOpt3
                Path_ExML.Dispose()
#End Region
#Region "Кнопка_НижнийЛевыйУгол"
                Pt = {
            New Point(UFOrt2, UFOpt3 + UFOrt2), New Point(0, UFOpt3), _
            New Point(BTNmargin + BTNpt3 - UFOpt3, BTNpt3), _
            New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNpt3 + BTNrt2)
                }
                Path_ExBL = New GraphicsPath(Pt, bCntrLine)
                ExButtonBL.Region = New Region(Path_ExBL)
                ExButtonBL.Location = New Point(UFOpt3, CInt(UFOsize / 2))
                ExButtonBL.Height = UFOpt3 + UFOrt2
                ExButtonBL.Width = UFOpt3 + UFOrt2 - BTNpt3
                Path_ExBL.Dispose()
#End Region
#Region "Кнопка_НижняяСредняя"
                ' A chevron pointing down. Its outer apex is (UFOpt3, BTNmargin + BTNpt3) and its
                ' inner apex (UFOpt3, BTNpt3), again BTNmargin apart. The fifth x, UFOpt3 * 2 -
                ' (UFOpt3 - BTNpt3), equals UFOpt3 + BTNpt3, which mirrors the first point about x
                ' = UFOpt3.
                Pt = {
            New Point(UFOpt3 - BTNpt3, 0), New Point(0, BTNmargin + BTNpt3 - UFOpt3), _
            New Point(UFOpt3, BTNmargin + BTNpt3), New Point(UFOpt3 * 2, BTNmargin + BTNpt3 - UFOpt3), _
            New Point(UFOpt3 * 2 - (UFOpt3 - BTNpt3), 0), New Point(UFOpt3, BTNpt3)
                }
                Path_ExBM = New GraphicsPath(Pt, bCntrArc)
                ExButtonBM.Region = New Region(Path_ExBM)
                ExButtonBM.Location = New Point(UFOpt3 + UFOrt2, BTNmargin + BTNsize - BTNpt3)
                ExButtonBM.Height = BTNmargin + UFOpt3
                ExButtonBM.Width = UFOpt3 * 2
                Path_ExBM.Dispose()
#End Region
#Region "Кнопка_НижнийПравыйУгол"
                ' A strip along the diamond's lower-right edge. The CInt in its Location rounds
                ' after BTNpt3 is added, so UFOsize = 101 with BTNpt3 = 10 gives 60.5, which
                ' becomes 60.
                Pt = {
            New Point(0, BTNrt2), New Point(UFOpt3 - BTNpt3, UFOpt3 + UFOrt2 - BTNpt3), _
            New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOpt3 - BTNpt3), New Point(BTNrt2, 0)
                }
                Path_ExBR = New GraphicsPath(Pt, bCntrLine)
                ExButtonBR.Region = New Region(Path_ExBR)
                ExButtonBR.Location = New Point(CInt(UFOsize / 2 + BTNpt3), CInt(UFOsize / 2 + BTNpt3))
                ExButtonBR.Height = UFOpt3 + UFOrt2 - BTNpt3
                ExButtonBR.Width = UFOpt3 + UFOrt2 - BTNpt3
                Path_ExBR.Dispose()
#End Region
#Region "Кнопка_СреднийПравыйУгол"
                ' A chevron pointing right, the mirror of the middle-left one. Its inner apex is
                ' (BTNpt3, UFOpt3) and its outer apex (BTNmargin + BTNpt3, UFOpt3).
                Pt = {
            New Point(0, UFOpt3 - BTNpt3), New Point(BTNpt3, UFOpt3), _
            New Point(0, UFOpt3 + BTNpt3), New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 * 2), _
            New Point(BTNmargin + BTNpt3, UFOpt3), New Point(BTNmargin + BTNpt3 - UFOpt3, 0)
                }
                Path_ExMR = New GraphicsPath(Pt, bCntrArc)
                ExButtonMR.Region = New Region(Path_ExMR)
                ' The x of UFOsize - (BTNmargin + BTNpt3) puts the outer apex, at local x =
                ' BTNmargin + BTNpt3, exactly on form x = UFOsize, the diamond's right tip.
                ExButtonMR.Location = New Point(UFOsize - (BTNmargin + BTNpt3), UFOpt3 + UFOrt2)
                ExButtonMR.Height = UFOpt3 * 2
                ExButtonMR.Width = BTNmargin + UFOpt3
                Path_ExMR.Dispose()
#End Region
#Region "Кнопка_ВерхнийПравыйУгол"
                ' A strip along the diamond's upper-right edge, placed at the same CInt(UFOsize /
                ' 2 + BTNpt3) x as the lower-right strip.
                Pt = {
            New Point(UFOpt3 - BTNpt3, 0), New Point(0, BTNmargin + BTNpt3 - UFOpt3), _
            New Point(BTNrt2, UFOpt3 + UFOrt2 - BTNpt3), New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOrt2)
                }
                Path_ExUR = New GraphicsPath(Pt, bCntrLine)
                ExButtonUR.Region = New Region(Path_ExUR)
                ExButtonUR.Location = New Point(CInt(UFOsize / 2 + BTNpt3), UFOpt3)
                ExButtonUR.Height = UFOpt3 + UFOrt2 - BTNpt3
                ExButtonUR.Width = UFOpt3 + UFOrt2 - BTNpt3
                Path_ExUR.Dispose()
#End Region
#Region "Кнопка_ВерхняяСредняя"
                ' A chevron pointing up. Its outer apex (UFOpt3, 0) touches the form's top because
                ' Location y is 0, and its inner apex (UFOpt3, BTNmargin) sits BTNmargin below it.
                Pt = {
            New Point(UFOpt3, 0), New Point(0, UFOpt3), _
            New Point(UFOpt3 - BTNpt3, BTNmargin + BTNpt3), New Point(UFOpt3, BTNmargin), _
            New Point(UFOpt3 + BTNpt3, BTNmargin + BTNpt3), New Point(UFOpt3 * 2, UFOpt3)
                }
                Path_ExUM = New GraphicsPath(Pt, bCntrArc)
                ExButtonUM.Region = New Region(Path_ExUM)
                ExButtonUM.Location = New Point(UFOpt3 + UFOrt2, 0)
                ExButtonUM.Height = BTNmargin + UFOpt3
                ExButtonUM.Width = UFOpt3 * 2
                Path_ExUM.Dispose()
#End Region
            Case "9"
#Region "ОбластьЗвезды"
                ' Four tips at the edge midpoints alternate with four inner vertices. The
                ' upper-left inner vertex is (UFOpt3, UFOpt3), and the others sit at UFOsize / 2 +
                ' UFOpt3 + UFOrt2 on their far axes. Eight points, hence bOne. CInt rounds each
                ' whole sum, not the half alone.
                Pt = {
            New Point(CInt(UFOsize / 2), 0), New Point(UFOpt3, UFOpt3), _
            New Point(0, CInt(UFOsize / 2)), New Point(UFOpt3, CInt(UFOsize / 2 + UFOpt3 + UFOrt2)), _
            New Point(CInt(UFOsize / 2), UFOsize), New Point(CInt(UFOsize / 2 + UFOpt3 + UFOrt2), CInt(UFOsize / 2 + UFOpt3 + UFOrt2)), _
            New Point(UFOsize, CInt(UFOsize / 2)), New Point(CInt(UFOsize / 2 + UFOpt3 + UFOrt2), UFOpt3)
                }
                Path = New GraphicsPath(Pt, bOne)
                Me.Region = New Region(Path)
                Path.Dispose()
#End Region
#Region "Кнопка_ЦентрБыстрогоРежима"
                ' The same star built from the BTN sizes, so its upper-left inner vertex lies at
                ' (BTNpt3, BTNpt3) inside the center button.
                Pt = {
            New Point(CInt(BTNsize / 2), 0), New Point(BTNpt3, BTNpt3), _
            New Point(0, CInt(BTNsize / 2)), New Point(BTNpt3, CInt(BTNsize / 2 + BTNpt3 + BTNrt2)), _
            New Point(CInt(BTNsize / 2), BTNsize), New Point(CInt(BTNsize / 2 + BTNpt3 + BTNrt2), CInt(BTNsize / 2 + BTNpt3 + BTNrt2)), _
            New Point(BTNsize, CInt(BTNsize / 2)), New Point(CInt(BTNsize / 2 + BTNpt3 + BTNrt2), BTNpt3)
                }
                PathCntr = New GraphicsPath(Pt, bOne)
                ExButtonCenter.Region = New Region(PathCntr)
                ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
                ExButtonCenter.Height = BTNsize
                ExButtonCenter.Width = BTNsize
                PathCntr.Dispose()
#End Region
#Region "Кнопка_ВерхнийЛевыйУгол"
                ' A six-point band between the two stars. Its first point is the form star's
                ' upper-left inner vertex (UFOpt3, UFOpt3). Its fourth is the center star's inner
                ' vertex, BTNpt3 past the center button's Location (BTNmargin, BTNmargin).
                ' Location (0, 0) keeps both in form coordinates.
                Pt = {
            New Point(UFOpt3, UFOpt3), New Point(CInt(UFOpt3 / 2), CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2)), _
            New Point(CInt(BTNmargin + BTNpt3 / 2), CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)), New Point(BTNmargin + BTNpt3, BTNmargin + BTNpt3), _
            New Point(CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2), CInt(BTNmargin + BTNpt3 / 2)), New Point(CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2), CInt(UFOpt3 / 2))
                }
                Path_ExUL = New GraphicsPath(Pt, bCntrArc)
                ExButtonUL.Region = New Region(Path_ExUL)
                ExButtonUL.Location = New Point(0, 0)
                ' Height and width are equal, giving a square box for the upper-left band. The
                ' same expression sizes the upper-right button.
                ExButtonUL.Height = CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
                ExButtonUL.Width = CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
                Path_ExUL.Dispose()
#End Region
#Region "Кнопка_СреднийЛевыйУгол"
                Pt = {
            New Point(CInt(UFOpt3 / 2), 0), New Point(0, CInt((UFOpt3 + UFOrt2) / 2)), _
            New Point(CInt(UFOpt3 / 2), UFOpt3 + UFOrt2), New Point(CInt(BTNmargin + BTNpt3 / 2), CInt((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2)), _
            New Point(BTNmargin, CInt((UFOpt3 + UFOrt2) / 2)), New Point(CInt(BTNmargin + BTNpt3 / 2), CInt((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2))
                }
                Path_ExML = New GraphicsPath(Pt, bCntrArc)
                ExButtonML.Region = New Region(Path_ExML)
                ' CInt rounds the whole sum: with UFOpt3 = 30 and UFOrt2 = 45, 30 + 75 / 2 = 67.5
                ' becomes 68. The middle-top button uses the same value as its x.
                ExButtonML.Location = New Point(0, CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2))
                ExButtonML.Height = UFOpt3 + UFOrt2
                ExButtonML.Width = CInt(BTNmargin + BTNpt3 / 2)
                Path_ExML.Dispose()
#End Region
#Region "Кнопка_НижнийЛевыйУгол"
                ' The lower-left band reaches from the center star's edge out to the form star's
                ' lower-left inner vertex at (UFOpt3, UFOpt3 + UFOrt2) in button coordinates.
                Pt = {
            New Point(CInt(BTNmargin + BTNpt3 / 2), CInt((BTNpt3 + BTNrt2) / 2)), New Point(CInt(UFOpt3 / 2), CInt((UFOpt3 + UFOrt2) / 2)), _
            New Point(UFOpt3, UFOpt3 + UFOrt2), New Point(CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2), CInt(UFOpt3 + UFOrt2 + UFOpt3 / 2)), _
            New Point(CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2), CInt(BTNsize / 2 - BTNpt3 / 2)), New Point(BTNmargin + BTNpt3, CInt(BTNsize / 2 - BTNpt3))
                }
                Path_ExBL = New GraphicsPath(Pt, bCntrArc)
                ExButtonBL.Region = New Region(Path_ExBL)
                ExButtonBL.Location = New Point(0, CInt(UFOsize / 2))
                ExButtonBL.Height = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2)
                ExButtonBL.Width = CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
                Path_ExBL.Dispose()
#End Region
#Region "Кнопка_НижняяСредняя"
                Pt = {
            New Point(CInt((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2), 0), New Point(0, CInt(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2)), _
            New Point(CInt((UFOpt3 + UFOrt2) / 2), CInt(BTNmargin + BTNpt3 / 2)), New Point(UFOpt3 + UFOrt2, CInt(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2)), _
            New Point(CInt((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2), 0), New Point(CInt((UFOpt3 + UFOrt2) / 2), CInt(BTNpt3 / 2))
                }
                Path_ExBM = New GraphicsPath(Pt, bCntrArc)
                ExButtonBM.Region = New Region(Path_ExBM)
                ' The y here, UFOsize / 2 + BTNsize / 2 - BTNpt3 / 2, is the same expression the
                ' middle-right button uses for its x, and this button's x matches the middle-right
                ' button's y. The two mirror each other across the diagonal.
                ExButtonBM.Location = New Point(CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2), CInt(UFOsize / 2 + BTNsize / 2 - BTNpt3 / 2))
                ExButtonBM.Height = CInt(BTNmargin + BTNpt3 / 2)
                ExButtonBM.Width = UFOpt3 + UFOrt2
                Path_ExBM.Dispose()
#End Region
#Region "Кнопка_НижнийПравыйУгол"
                Pt = {
            New Point(0, CInt(BTNsize / 2 - BTNpt3 / 2)), New Point(CInt((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2), CInt(UFOpt3 + UFOrt2 + UFOpt3 / 2)), _
            New Point(CInt(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3), UFOpt3 + UFOrt2), New Point(CInt(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2), CInt((UFOpt3 + UFOrt2) / 2)), _
            New Point(CInt((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2), CInt((BTNpt3 + BTNrt2) / 2)), New Point(CInt((BTNpt3 + BTNrt2) / 2), CInt(BTNsize / 2 - BTNpt3))
                }
                Path_ExBR = New GraphicsPath(Pt, bCntrArc)
                ExButtonBR.Region = New Region(Path_ExBR)
                ' Shares its x with the upper-right button, and its y, CInt(UFOsize / 2), with the
                ' lower-left button, so the right-hand buttons mirror the left-hand ones.
                ExButtonBR.Location = New Point(CInt(UFOsize / 2 + (BTNpt3 + BTNrt2) / 2), CInt(UFOsize / 2))
                ExButtonBR.Height = BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2)
                ExButtonBR.Width = CInt(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2)
                Path_ExBR.Dispose()
#End Region
#Region "Кнопка_СреднийПравыйУгол"
                ' A six-point band pointing right. Its inner tip is at x = BTNpt3 / 2 and its
                ' outer tip at x = BTNpt3 / 2 + BTNmargin, both at half of UFOpt3 + UFOrt2 in
                ' height.
                Pt = {
            New Point(0, CInt((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2)), New Point(CInt(BTNpt3 / 2), CInt((UFOpt3 + UFOrt2) / 2)), _
            New Point(0, CInt((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2)), New Point(CInt(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2), UFOpt3 + UFOrt2), _
            New Point(CInt(BTNpt3 / 2 + BTNmargin), CInt((UFOpt3 + UFOrt2) / 2)), New Point(CInt(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2), 0)
                }
                Path_ExMR = New GraphicsPath(Pt, bCntrArc)
                ExButtonMR.Region = New Region(Path_ExMR)
                ExButtonMR.Location = New Point(CInt(UFOsize / 2 + BTNsize / 2 - BTNpt3 / 2), CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2))
                ExButtonMR.Height = UFOpt3 + UFOrt2
                ExButtonMR.Width = CInt(BTNmargin + BTNpt3 / 2)
                Path_ExMR.Dispose()
#End Region
#Region "Кнопка_ВерхнийПравыйУгол"
                ' The upper-right band mirrors the lower-right one top to bottom, using the same x
                ' values with the y values taken from the top.
                Pt = {
                    New Point(CInt((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2), CInt(UFOpt3 / 2)), New Point(0, CInt(BTNmargin + BTNpt3 / 2)), _
                    New Point(CInt((BTNpt3 + BTNrt2) / 2), BTNmargin + BTNpt3), New Point(CInt((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2), CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)), _
                    New Point(CInt(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2), CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2)), New Point(CInt(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3), UFOpt3)
                }
                Path_ExUR = New GraphicsPath(Pt, bCntrArc)
                ExButtonUR.Region = New Region(Path_ExUR)
                ExButtonUR.Location = New Point(CInt(UFOsize / 2 + (BTNpt3 + BTNrt2) / 2), 0)
                ExButtonUR.Height = CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
                ExButtonUR.Width = CInt(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
                Path_ExUR.Dispose()
#End Region
#Region "Кнопка_ВерхняяСредняя"
                ' A six-point band pointing up. Its outer tip is at the top of the button and its
                ' inner tip BTNmargin lower, both centred at half of UFOpt3 + UFOrt2.
                Pt = {
            New Point(CInt((UFOpt3 + UFOrt2) / 2), 0), New Point(0, CInt(UFOpt3 / 2)), _
            New Point(CInt((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2), CInt(BTNmargin + BTNpt3 / 2)), New Point(CInt((UFOpt3 + UFOrt2) / 2), BTNmargin), _
            New Point(CInt((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2), CInt(BTNmargin + BTNpt3 / 2)), New Point(UFOpt3 + UFOrt2, CInt(UFOpt3 / 2))
                }
                Path_ExUM = New GraphicsPath(Pt, bCntrArc)
                ExButtonUM.Region = New Region(Path_ExUM)
                ExButtonUM.Location = New Point(CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2), 0)
                ExButtonUM.Height = CInt(BTNmargin + BTNpt3 / 2)
                ExButtonUM.Width = UFOpt3 + UFOrt2
                Path_ExUM.Dispose()
#End Region
            Case "8"
#Region "ОбластьСимметричногоКлаксона"
                ' An octagon with corner cuts UFOpt3 long on each axis and flat sides UFOrt2 long.
                ' Its extent is UFOpt3 * 2 + UFOrt2, and UFOsize is not used here. With UFOpt3 =
                ' 30 and UFOrt2 = 40, the points run from (30, 0) round to (70, 0) inside a 100 by
                ' 100 box.
                Pt = {
            New Point(UFOpt3 * 1, 0), New Point(0, UFOpt3 * 1), New Point(0, UFOpt3 * 1 + UFOrt2), New Point(UFOpt3 * 1, UFOpt3 * 2 + UFOrt2), _
            New Point(UFOpt3 * 1 + UFOrt2, UFOpt3 * 2 + UFOrt2), New Point(UFOpt3 * 2 + UFOrt2, UFOpt3 * 1 + UFOrt2), _
            New Point(UFOpt3 * 2 + UFOrt2, UFOpt3 * 1), New Point(UFOpt3 * 1 + UFOrt2, 0)
                }
                Path = New GraphicsPath(Pt, bOne)
                Me.Region = New Region(Path)
                Path.Dispose()
#End Region
#Region "Кнопка_ЦентрБыстрогоРежима"
                ' The same octagon from the BTN sizes, spanning BTNpt3 * 2 + BTNrt2 inside the
                ' BTNsize box set below.
                Pt = {
                    New Point(BTNpt3 * 1, 0), New Point(0, BTNpt3 * 1), New Point(0, BTNpt3 * 1 + BTNrt2), New Point(BTNpt3 * 1, BTNpt3 * 2 + BTNrt2), _
                    New Point(BTNpt3 * 1 + BTNrt2, BTNpt3 * 2 + BTNrt2), New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1 + BTNrt2), _
                    New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1), New Point(BTNpt3 * 1 + BTNrt2, 0)
                }
                PathCntr = New GraphicsPath(Pt, bOne)
                ExButtonCenter.Region = New Region(PathCntr)
                ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
                ExButtonCenter.Height = BTNsize
                ExButtonCenter.Width = BTNsize
                PathCntr.Dispose()
#End Region
#Region "Кнопка_ВерхнийЛевыйУгол"
                ' The outer edge, from (UFOpt3, 0) to (0, UFOpt3), lies on the octagon's
                ' upper-left cut because Location is (0, 0). The inner edge sits BTNmargin further
                ' in, shifted by BTNdiffer.
                Pt = {
                    New Point(UFOpt3, 0), New Point(0, UFOpt3), New Point(BTNmargin, UFOpt3 + BTNdiffer), _
                    New Point(UFOpt3 + BTNdiffer, BTNmargin)
                }
                Path_ExUL = New GraphicsPath(Pt, bCntrLine)
                ExButtonUL.Region = New Region(Path_ExUL)
                ExButtonUL.Location = New Point(0, 0)
                ExButtonUL.Height = BTNmargin + BTNpt3
                ExButtonUL.Width = BTNmargin + BTNpt3
                Path_ExUL.Dispose()
#End Region
#Region "Кнопка_СреднийЛевыйУгол"
                ' A trapezoid. Its outer edge at x = 0 is UFOrt2 long and, with Location y =
                ' UFOpt3, covers form y UFOpt3 to UFOpt3 + UFOrt2, the octagon's left side. The
                ' inner edge at x = BTNmargin runs from BTNdiffer to BTNdiffer + BTNrt2.
                Pt = {
                    New Point(0, 0), New Point(0, UFOrt2), New Point(BTNmargin, BTNdiffer + BTNrt2), New Point(BTNmargin, BTNdiffer)
                }
                Path_ExML = New GraphicsPath(Pt, bCntrLine)
                ExButtonML.Region = New Region(Path_ExML)
                ExButtonML.Location = New Point(0, UFOpt3)
                ExButtonML.Height = UFOrt2
                ExButtonML.Width = BTNmargin
                Path_ExML.Dispose()
#End Region
#Region "Кнопка_НижнийЛевыйУгол"
                Pt = {
                    New Point(0, BTNdiffer), New Point(UFOpt3, BTNdiffer + UFOpt3), New Point(UFOpt3 + BTNdiffer, BTNpt3), _
                    New Point(BTNmargin, 0)
                }
                Path_ExBL = New GraphicsPath(Pt, bCntrLine)
                ExButtonBL.Region = New Region(Path_ExBL)
                ExButtonBL.Location = New Point(0, UFOpt3 + UFOrt2 - BTNdiffer)
                ExButtonBL.Height = BTNmargin + BTNpt3
                ExButtonBL.Width = BTNmargin + BTNpt3
                Path_ExBL.Dispose()
#End Region
#Region "Кнопка_НижняяСредняя"
                ' The bottom trapezoid has its outer edge at y = BTNmargin, UFOrt2 long, and its
                ' shorter inner edge at y = 0 from BTNdiffer to BTNdiffer + BTNrt2.
                Pt = {
                New Point(BTNdiffer, 0), New Point(0, BTNmargin), New Point(UFOrt2, BTNmargin), New Point(BTNdiffer + BTNrt2, 0)
                }
                Path_ExBM = New GraphicsPath(Pt, bCntrLine)
                ExButtonBM.Region = New Region(Path_ExBM)
                ExButtonBM.Location = New Point(UFOpt3, BTNmargin + BTNsize)
                ExButtonBM.Height = BTNmargin
                ExButtonBM.Width = UFOrt2
                Path_ExBM.Dispose()
#End Region
#Region "Кнопка_НижнийПравыйУгол"
                Pt = {
                    New Point(0, BTNpt3), New Point(BTNdiffer, BTNpt3 + BTNmargin), New Point(BTNdiffer + UFOpt3, BTNdiffer), _
                    New Point(BTNpt3, 0)
                }
                Path_ExBR = New GraphicsPath(Pt, bCntrLine)
                ExButtonBR.Region = New Region(Path_ExBR)
                ' Both axes use UFOpt3 + UFOrt2 - BTNdiffer, so with UFOpt3 = 30, UFOrt2 = 40 and
                ' BTNdiffer = 5 the button starts at (65, 65).
                ExButtonBR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer, UFOpt3 + UFOrt2 - BTNdiffer)
                ExButtonBR.Height = BTNmargin + BTNpt3
                ExButtonBR.Width = BTNmargin + BTNpt3
                Path_ExBR.Dispose()
#End Region
#Region "Кнопка_СреднийПравыйУгол"
                ' The mirror of the middle-left trapezoid. Its inner edge is at x = 0 and its
                ' outer edge, UFOrt2 long, is at x = BTNmargin.
                Pt = {
                    New Point(0, BTNdiffer), New Point(0, BTNdiffer + BTNrt2), New Point(BTNmargin, UFOrt2), New Point(BTNmargin, 0)
                }
                Path_ExMR = New GraphicsPath(Pt, bCntrLine)
                ExButtonMR.Region = New Region(Path_ExMR)
                ExButtonMR.Location = New Point(BTNmargin + BTNsize, UFOpt3)
                ExButtonMR.Height = UFOrt2
                ExButtonMR.Width = BTNmargin
                Path_ExMR.Dispose()
#End Region
#Region "Кнопка_ВерхнийПравыйУгол"
                Pt = {
                    New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin + BTNpt3), New Point(BTNpt3 + BTNmargin, UFOpt3), _
                    New Point(BTNdiffer, 0)
                }
                Path_ExUR = New GraphicsPath(Pt, bCntrLine)
                ExButtonUR.Region = New Region(Path_ExUR)
                ExButtonUR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer, 0)
                ExButtonUR.Height = BTNmargin + BTNpt3
                ExButtonUR.Width = BTNmargin + BTNpt3
                Path_ExUR.Dispose()
#End Region
#Region "Кнопка_ВерхняяСредняя"
                ' The outer edge along y = 0 is UFOrt2 long. With Location x = UFOpt3, it covers
                ' form x UFOpt3 to UFOpt3 + UFOrt2, the octagon's top side.
                Pt = {
                New Point(0, 0), New Point(BTNdiffer, BTNmargin), New Point(BTNdiffer + BTNrt2, BTNmargin), New Point(UFOrt2, 0)
                }
                Path_ExUM = New GraphicsPath(Pt, bCntrLine)
                ExButtonUM.Region = New Region(Path_ExUM)
                ExButtonUM.Location = New Point(UFOpt3, 0)
                ExButtonUM.Height = BTNmargin
                ExButtonUM.Width = UFOrt2
                Path_ExUM.Dispose()
#End Region
            Case "0" 'Стандартный круглый вид UFO и кнопок с дуговыми переходами
                ' A circle filling the UFOsize square. AddEllipse adds a closed figure, so no type
                ' bytes are needed.
                Path = New GraphicsPath
                Path.AddEllipse(New Rectangle(0, 0, UFOsize, UFOsize))
                Me.Region = New Region(Path)
                Path.Dispose()

                ' Declared inside this Case, so it is scoped to this branch alone. The center disc
                ' fills the BTNsize box placed BTNmargin in.
                Dim TMPcntr As New GraphicsPath
                TMPcntr.AddEllipse(New Rectangle(0, 0, BTNsize, BTNsize))
                ExButtonCenter.Region = New Region(TMPcntr)
                ExButtonCenter.Location = New Point(BTNmargin, BTNmargin)
                ExButtonCenter.Height = BTNsize
                ExButtonCenter.Width = BTNsize
                TMPcntr.Dispose()

                ' Each ring button is a 45-degree wedge between the form circle and the center
                ' circle. The outer arc sweeps back 45 degrees and the inner arc forward over the
                ' same angles, and GraphicsPath joins one arc's end to the next arc's start with a
                ' straight line. Angles run clockwise from the positive x axis because y points
                ' down, so 202.5 to 247.5 is centred on 225, the upper-left.
                Dim PathUL As New GraphicsPath
                PathUL.AddArc(0, 0, UFOsize, UFOsize, 247.5, -45)
                PathUL.AddArc(BTNmargin, BTNmargin, BTNsize, BTNsize, 202.5, 45)
                ExButtonUL.Region = New Region(PathUL)
                ExButtonUL.Location = New Point(0, 0)
                ' Corner wedges get a square box of BTNmargin + BTNstringH. The side wedges keep
                ' that depth but use UFOrt2 along the edge instead.
                ExButtonUL.Height = BTNmargin + BTNstringH
                ExButtonUL.Width = BTNmargin + BTNstringH
                PathUL.Dispose()

                Dim PathML As New GraphicsPath
                ' Arc rectangles are shifted by minus the button's Location so both circles stay
                ' put on the form. This button sits at y = UFOpt3 and its outer ellipse at y =
                ' -UFOpt3; with UFOpt3 = 30, the ellipse lands at form y 0. The wedge is centred
                ' on 180 degrees.
                PathML.AddArc(0, -UFOpt3, UFOsize, UFOsize, 202.5, -45)
                PathML.AddArc(BTNmargin, BTNmargin - UFOpt3, BTNsize, BTNsize, 157.5, 45)
                ExButtonML.Region = New Region(PathML)
                ExButtonML.Location = New Point(0, UFOpt3)
                ExButtonML.Height = UFOrt2
                ExButtonML.Width = BTNmargin + BTNstringH
                PathML.Dispose()

                Dim PathBL As New GraphicsPath
                ' Centred on 135 degrees. The y shift, UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd,
                ' is the same amount used for Location y below, with the opposite sign.
                PathBL.AddArc(0, -(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), UFOsize, UFOsize, 157.5, -45)
                PathBL.AddArc(BTNmargin, BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNsize, BTNsize, 112.5, 45)
                ExButtonBL.Region = New Region(PathBL)
                ExButtonBL.Location = New Point(0, UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd)
                ExButtonBL.Height = BTNmargin + BTNstringH
                ExButtonBL.Width = BTNmargin + BTNstringH
                PathBL.Dispose()

                Dim PathBM As New GraphicsPath
                ' Centred on 90 degrees, which is straight down on screen. Both arcs are shifted
                ' left by UFOpt3 and up by this button's Location y.
                PathBM.AddArc(-UFOpt3, -(BTNmargin + BTNsize - BTNdiffRnd), UFOsize, UFOsize, 112.5, -45)
                PathBM.AddArc(BTNmargin - UFOpt3, BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNsize, BTNsize, 67.5, 45)
                ExButtonBM.Region = New Region(PathBM)
                ExButtonBM.Location = New Point(UFOpt3, BTNmargin + BTNsize - BTNdiffRnd)
                ExButtonBM.Height = BTNmargin + BTNstringH
                ExButtonBM.Width = UFOrt2
                PathBM.Dispose()

                Dim PathBR As New GraphicsPath
                ' Centred on 45 degrees. It is shifted on both axes by the same amount as the
                ' lower-left wedge's y shift.
                PathBR.AddArc(-(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), -(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), UFOsize, UFOsize, 67.5, -45)
                PathBR.AddArc(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNsize, BTNsize, 22.5, 45)
                ExButtonBR.Region = New Region(PathBR)
                ExButtonBR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd, UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd)
                ExButtonBR.Height = BTNmargin + BTNstringH
                ExButtonBR.Width = BTNmargin + BTNstringH
                PathBR.Dispose()

                Dim PathMR As New GraphicsPath
                ' Centred on 0 degrees. The outer arc runs from 22.5 back to -22.5, and the inner
                ' arc starts at the equal angle 337.5.
                PathMR.AddArc(-(BTNmargin + BTNsize - BTNdiffRnd), -UFOpt3, UFOsize, UFOsize, 22.5, -45)
                PathMR.AddArc(BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNmargin - UFOpt3, BTNsize, BTNsize, 337.5, 45)
                ExButtonMR.Region = New Region(PathMR)
                ExButtonMR.Location = New Point(BTNmargin + BTNsize - BTNdiffRnd, UFOpt3)
                ExButtonMR.Height = UFOrt2
                ExButtonMR.Width = BTNmargin + BTNstringH
                PathMR.Dispose()

                Dim PathUR As New GraphicsPath
                ' Centred on 315 degrees. It is shifted only on x, by the same amount as the
                ' lower-right wedge.
                PathUR.AddArc(0 - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), 0, UFOsize, UFOsize, 337.5, -45)
                PathUR.AddArc(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin, BTNsize, BTNsize, 292.5, 45)
                ExButtonUR.Region = New Region(PathUR)
                ExButtonUR.Location = New Point(UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd, 0)
                ExButtonUR.Height = BTNmargin + BTNstringH
                ExButtonUR.Width = BTNmargin + BTNstringH
                PathUR.Dispose()

                Dim PathUM As New GraphicsPath
                ' Centred on 270 degrees, straight up. Its 247.5 end meets the upper-left wedge's
                ' range, so the eight wedges together cover the full 360 degrees of the ring.
                PathUM.AddArc(0 - UFOpt3, 0, UFOsize, UFOsize, 292.5, -45)
                PathUM.AddArc(BTNmargin - UFOpt3, BTNmargin, BTNsize, BTNsize, 247.5, 45)
                ExButtonUM.Region = New Region(PathUM)
                ExButtonUM.Location = New Point(UFOpt3, 0)
                ExButtonUM.Height = BTNmargin + BTNstringH
                ExButtonUM.Width = UFOrt2
                PathUM.Dispose()
        End Select
    End Sub

End Class
