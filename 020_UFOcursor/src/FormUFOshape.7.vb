' Paints two extra buttons on the form, ExButtonBR and ExButtonMR, in a style picked by the
' UFOshape code. Each handler first strokes an outline whose geometry comes from the shared sizing
' fields (the BTN and UFO values). It then works out an anchor offset and a scale for that shape
' and fills a glyph polygon, pointA or pointB, with the button's ForeColor under a temporary
' transform. Options come from the Text of several Form1 labels. Neither handler draws anything
' until Initialized is True, and each creates and disposes its own pens, brush and path.
Imports System.Drawing.Drawing2D

Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints ExButtonBR in two passes: a shape outline from the first Select Case, then, when
    ''' enabled, the pointA glyph rotated 180 degrees and placed by the offsets from the second
    ''' Select Case. Both Select Case blocks list the same codes; for any other code no outline is
    ''' drawn and the glyph offsets and scale keep their zero defaults.
    ''' </summary>
    Private Sub ExButtonBR_Paint(sender As Object, e As PaintEventArgs) Handles ExButtonBR.Paint
        ' Until Initialized is True nothing extra is drawn over the button.
        If Not Initialized Then Exit Sub
        With ExButtonBR
            ' The brush takes the button's ForeColor, so the glyph follows the button's text
            ' colour; it is disposed once at the end of the With block.
            Dim SolidBrush As New SolidBrush(.ForeColor)

            Dim sdw As Integer    'Delens Mtri scs 
            Dim rtatF As Single 'Dldhu lossF 
            Dim rltveP3 As Single

            ' Integer, so a quotient such as BTNmargin / 2 is rounded half to even when assigned:
            ' 7 / 2 = 3.5 gives 4, and 5 / 2 = 2.5 gives 2.
            Dim typsizBTN As Integer = 0
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias   'Delens multiple kdclzdu computgsvd movuns 

            'Delens BDF butsns - ght dhudconrs bsdd the coordints 
            Dim pendhu As Integer = 0
            ' Outline pass, drawn with the identity transform. Every shape except "4" strokes the
            ' same geometry twice: a 4-pixel DarkGray band first, then a 1-pixel Black line down
            ' its middle, giving a dark edge on a grey rim. Swapping the order would hide the
            ' black line.
            Select Case UFOshape
                Case "4"
                    ' Six points from (0, BTNdiffer) round to (BTNdiffer, BTNdiffer) trace a
                    ' stepped outline whose outer corner is (BTNpt3, BTNpt3). Shape "4" uses only
                    ' the thin black pen.
                    Dim gePs(5) As Point
                    gePs(0) = New Point(0, BTNdiffer)
                    gePs(1) = New Point(0, BTNpt3)
                    gePs(2) = New Point(BTNpt3, BTNpt3)
                    gePs(3) = New Point(BTNpt3, 0)
                    gePs(4) = New Point(BTNdiffer, 0)
                    gePs(5) = New Point(BTNdiffer, BTNdiffer)        'litrl
                    Dim pn As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - dkst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                Case "5"
                    Dim gePs(3) As Point
                    ' Points 0 and 3 are mirror images across the diagonal x = y, and so are
                    ' points 1 and 2, so the outline is symmetric about the button's top-left to
                    ' bottom-right diagonal.
                    gePs(0) = New Point(0, BTNrt2)
                    gePs(1) = New Point(UFOpt3 - BTNpt3, UFOpt3 + UFOrt2 - BTNpt3)
                    gePs(2) = New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOpt3 - BTNpt3)
                    gePs(3) = New Point(BTNrt2, 0)        'litrl
                    Dim pn As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                    Dim pnB As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawPolygon(pnB, gePs)
                    pnB.Dispose()
                Case "9"
                    Dim gePs(5) As Point
                    ' Each fractional result of / is rounded to a whole pixel when it becomes a
                    ' Point coordinate, so odd sizes can move a vertex by up to half a pixel.
                    gePs(0) = New Point(0, BTNsize / 2 - BTNpt3 / 2)
                    gePs(1) = New Point((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2, UFOpt3 + UFOrt2 + UFOpt3 / 2)
                    gePs(2) = New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3, UFOpt3 + UFOrt2)
                    gePs(3) = New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2, (UFOpt3 + UFOrt2) / 2)
                    gePs(4) = New Point((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2, (BTNpt3 + BTNrt2) / 2)
                    gePs(5) = New Point((BTNpt3 + BTNrt2) / 2, BTNsize / 2 - BTNpt3)        'litrl
                    Dim pn As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                    Dim pnB As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawPolygon(pnB, gePs)
                    pnB.Dispose()
                Case "8"
                    Dim gePs(3) As Point
                    ' Four-point outline from the left edge at BTNpt3 to the top edge at BTNpt3,
                    ' reaching out to (BTNdiffer + UFOpt3, BTNdiffer).
                    gePs(0) = New Point(0, BTNpt3)
                    gePs(1) = New Point(BTNdiffer, BTNpt3 + BTNmargin)
                    gePs(2) = New Point(BTNdiffer + UFOpt3, BTNdiffer)
                    gePs(3) = New Point(BTNpt3, 0)        'litrl
                    Dim pn As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                    Dim pnB As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawPolygon(pnB, gePs)
                    pnB.Dispose()
                Case "0"
                    ' Shape "0" builds a wedge: lines from slt1S and slt1E, which mirror each
                    ' other across the diagonal, meet at slt2S, and two arcs close it off.
                    Dim slt1S As New Point(BTNdiffer + BTNdiffRnd + UFOpt3, BTNdiffer + BTNdiffRnd)
                    Dim slt1E As New Point(BTNdiffer + BTNdiffRnd, BTNdiffer + BTNdiffRnd + UFOpt3)
                    Dim slt2S As New Point((BTNdiffer + BTNdiffRnd - UFOrt2 / 2), (BTNdiffer + BTNdiffRnd - UFOrt2 / 2))
                    ' slt2EB is a UFOsize square shifted up and left by UFOpt3 + UFOrt2 -
                    ' BTNdiffer - BTNdiffRnd. rec uses the same shift plus BTNmargin and is
                    ' BTNsize wide, so both arcs are cut from squares anchored beyond the button's
                    ' top-left corner.
                    Dim slt2EB As New Rectangle(0 - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), 0 - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), UFOsize, UFOsize)  'xsz hmt dimtr mistk dmens (- bsdd the coordints 
                    Dim rec As New Rectangle(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNsize, BTNsize)
                    'INsd litrl dhudconr 

                    Dim pnB As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst
                    e.Graphics.DrawLine(pnB, slt1S, slt2S)
                    e.Graphics.DrawLine(pnB, slt1E, slt2S)

                    ' GDI+ measures angles clockwise from the positive x axis. A start of 67.5
                    ' with a sweep of -45 covers 67.5 down to 22.5 degrees, and the next arc
                    ' (start 22.5, sweep 45) covers the same span on the smaller square, so both
                    ' face the lower-right diagonal.
                    e.Graphics.DrawArc(pnB, slt2EB, 45 * 3 / 2, -45)
                    e.Graphics.DrawArc(pnB, rec, 45 / 2, 45)     'litrl
                    pnB.Dispose()
                    ' The same four strokes again with the thin black pen, keeping the
                    ' band-then-line order of the polygon shapes.
                    Dim pn As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawLine(pn, slt1S, slt2S)
                    e.Graphics.DrawLine(pn, slt1E, slt2S)

                    e.Graphics.DrawArc(pn, slt2EB, 45 * 3 / 2, -45)
                    e.Graphics.DrawArc(pn, rec, 45 / 2, 45)     'litrl
                    pn.Dispose()
            End Select

            ' Placement pass: per shape, sdw and pendhu give the glyph anchor's extra y and x,
            ' typsizBTN a common inset on both axes, rtatF a pull back toward the top-left, and
            ' rltveP3 the glyph scale.
            Select Case UFOshape
                Case "4"
                    sdw = BTNdiffer
                    pendhu = BTNdiffer
                    typsizBTN = BTNmargin / 2
                    ' rtatF grows with BTNmargin / UFOpt3. For example, BTNmargin 6, UFOpt3 12 and
                    ' Asz 1 give 6 / 12 * 1 * 10 = 5, or 19 with the multiplier 38 used when
                    ' centering is on.
                    rtatF = BTNmargin / UFOpt3 * Asz * 10
                    ' The label text is converted to Boolean implicitly, so it has to hold text VB
                    ' can convert, such as "True" or "False". True swaps in a larger multiplier
                    ' and pulls the glyph further up and left.
                    If Form1.LabelUFOxrosCentering.Text Then
                        rtatF = BTNmargin / UFOpt3 * Asz * 38
                    End If
                    ' With BTNmargin / UFOpt3 = 0.5 this gives 0.5 * 0.45 = 0.225.
                    rltveP3 = BTNmargin / UFOpt3 * CSng(1.35 / 3)
                Case "5"
                    sdw = UFOpt3 - BTNpt3
                    pendhu = UFOpt3 - BTNpt3
                    typsizBTN = UFOrt2 / 2
                    rtatF = BTNmargin / UFOpt3 * Asz * 25
                    If Form1.LabelUFOxrosCentering.Text Then
                        rtatF = BTNmargin / UFOpt3 * Asz * 39
                    End If
                    rltveP3 = BTNmargin / UFOpt3 * CSng(0.96 / 3)
                Case "9"
                    sdw = UFOrt2
                    ' Shape "9" is the only case where the x and y offsets differ: x sits half of
                    ' BTNpt3 + BTNrt2 to the left of y.
                    pendhu = (UFOrt2 - (BTNpt3 + BTNrt2) / 2)      'litrl 
                    typsizBTN = UFOpt3
                    rtatF = BTNmargin / UFOpt3 * Asz * 35.5
                    If Form1.LabelUFOxrosCentering.Text Then
                        rtatF = BTNmargin / UFOpt3 * Asz * 62
                    End If
                    rltveP3 = BTNmargin / UFOpt3 * CSng(1.14 / 3)
                Case "8"
                    sdw = BTNdiffer
                    pendhu = BTNdiffer
                    typsizBTN = UFOpt3 / 2
                    rtatF = BTNmargin / UFOpt3 * Asz * 35.5
                    If Form1.LabelUFOxrosCentering.Text Then
                        rtatF = BTNmargin / UFOpt3 * Asz * 58
                    End If
                    rltveP3 = BTNmargin / UFOpt3 * CSng(1.2 / 3)
                Case "0"
                    sdw = BTNdiffer + BTNdiffRnd
                    pendhu = BTNdiffer + BTNdiffRnd
                    typsizBTN = UFOpt3 / 2
                    rtatF = BTNmargin / UFOpt3 * Asz * 35.5
                    If Form1.LabelUFOxrosCentering.Text Then
                        rtatF = BTNmargin / UFOpt3 * Asz * 58
                    End If
                    rltveP3 = BTNmargin / UFOpt3 * CSng(1.2 / 3)
            End Select
            ' Enlargement runs after the shape table, so it multiplies whichever scale was chosen
            ' by 1.5; for example 0.225 becomes 0.3375.
            If Form1.LabelUFOxrosBigger.Text Then
                rltveP3 = rltveP3 * 1.5
            End If

            ' The glyph is drawn only when the character label is not "N" and the button's Tag
            ' text is non-empty.
            If Not Form1.LabelUFOxrosChar.Text = "N" And Not ExButtonBR.Tag.ToString = "" Then
                Dim graphPath As New GraphicsPath  'crts secort path tht cn hld (Us grphTrgt defns 
                graphPath.AddPolygon(pointA)
                ' Resetting before and after keeps any earlier transform out of the placement and
                ' leaves the Graphics at identity afterwards.
                e.Graphics.ResetTransform()
                ' With the default prepend order the last call acts first on the path: each point
                ' is scaled by rltveP3, rotated 180 degrees so it lands up and left of the anchor,
                ' then moved to the anchor. With the numbers above, shape "4" and BTNdiffer 10,
                ' the anchor x is 3 + 10 - 5 = 8.
                e.Graphics.TranslateTransform(typsizBTN + pendhu - rtatF, typsizBTN + sdw - rtatF)
                e.Graphics.RotateTransform(180)
                e.Graphics.ScaleTransform(rltveP3, rltveP3)
                e.Graphics.FillPath(SolidBrush, graphPath)
                e.Graphics.ResetTransform()
                graphPath.Dispose()    'sos memry sd to deplt index 
            End If
            SolidBrush.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Paints ExButtonMR the same way as ExButtonBR: outline first, then the pointB glyph, here
    ''' rotated 135 degrees and centred vertically on the button. The glyph's x offset is built from
    ''' typsizBTN, chptons and Tene.
    ''' </summary>
    Private Sub ExButtonMR_Paint(sender As Object, e As PaintEventArgs) Handles ExButtonMR.Paint
        If Not Initialized Then Exit Sub
        With ExButtonMR
            Dim SolidBrush As New SolidBrush(.ForeColor)

            ' Tene is subtracted from the anchor x. It stays 0 for shapes "4", "9", "8" and "0"
            ' unless centering is on, while "5" always has a base value.
            Dim Tene As Single  'Dldhu lossF 
            Dim bsbtBTN As Single
            Dim typsizBTN As Integer = 0
            ' A per-shape rightward shift of the anchor: BTNpt3 for "5", half of that for "9",
            ' BTNdiffRnd for "0", and 0 otherwise.
            Dim chptons As Integer
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias   'Delens multiple kdclzdu computgsvd movuns 

            'Delens BDF butsns - ght dhudconrs bsdd the coordints 
            Select Case UFOshape
                Case "4"
                    Dim gePs(3) As Point
                    ' Shape "4" is a plain BTNmargin by BTNpt3 rectangle drawn with the thin pen
                    ' only.
                    gePs(0) = New Point(0, 0)
                    gePs(1) = New Point(0, BTNpt3)
                    gePs(2) = New Point(BTNmargin, BTNpt3)
                    gePs(3) = New Point(BTNmargin, 0)     'litrl
                    Dim pn As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                Case "5"
                    Dim gePs(5) As Point
                    ' The three left points form a notch pointing in to (BTNpt3, UFOpt3), and the
                    ' three right points end in a tip at (BTNmargin + BTNpt3, UFOpt3). The hexagon
                    ' is therefore symmetric about the line y = UFOpt3.
                    gePs(0) = New Point(0, UFOpt3 - BTNpt3)
                    gePs(1) = New Point(BTNpt3, UFOpt3)
                    gePs(2) = New Point(0, UFOpt3 + BTNpt3)
                    gePs(3) = New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 * 2)       'litrl
                    gePs(4) = New Point(BTNmargin + BTNpt3, UFOpt3)
                    gePs(5) = New Point(BTNmargin + BTNpt3 - UFOpt3, 0)
                    Dim pn As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                    Dim pnB As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawPolygon(pnB, gePs)
                    pnB.Dispose()
                Case "9"
                    Dim gePs(5) As Point
                    ' The same notch-and-tip hexagon as shape "5", centred on y = (UFOpt3 +
                    ' UFOrt2) / 2 and with a notch half as deep.
                    gePs(0) = New Point(0, (UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2)
                    gePs(1) = New Point(BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2)
                    gePs(2) = New Point(0, (UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2)
                    gePs(3) = New Point(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2, UFOpt3 + UFOrt2)
                    gePs(4) = New Point(BTNpt3 / 2 + BTNmargin, (UFOpt3 + UFOrt2) / 2)
                    gePs(5) = New Point(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2, 0)     'litrl 'litrl
                    Dim pn As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                    Dim pnB As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawPolygon(pnB, gePs)
                    pnB.Dispose()
                Case "8"
                    Dim gePs(3) As Point
                    ' Four points spanning 0 to BTNmargin across. The left edge runs from
                    ' BTNdiffer to BTNdiffer + BTNrt2 and the right edge from 0 to UFOrt2.
                    gePs(0) = New Point(0, BTNdiffer)
                    gePs(1) = New Point(0, BTNdiffer + BTNrt2)
                    gePs(2) = New Point(BTNmargin, UFOrt2)
                    gePs(3) = New Point(BTNmargin, 0)      'litrl 
                    Dim pn As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst 
                    e.Graphics.DrawPolygon(pn, gePs)
                    pn.Dispose()
                    Dim pnB As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawPolygon(pnB, gePs)
                    pnB.Dispose()
                Case "0"
                    ' The wedge of the other button, turned to face right: lines from (BTNmargin +
                    ' BTNdiffRnd, 0) and (BTNmargin + BTNdiffRnd, UFOrt2) meet at slt2S on the
                    ' line y = UFOrt2 / 2.
                    Dim slt1S As New Point(BTNmargin + BTNdiffRnd, 0)                'INsd litrl dhudconr '
                    Dim slt1E As New Point(BTNmargin + BTNdiffRnd, UFOrt2)
                    Dim slt2S As New Point(BTNdiffRnd - BTNsize / 2, UFOrt2 / 2)
                    Dim slt2EB As New Rectangle(0 - (BTNmargin + BTNsize - BTNdiffRnd), 0 - UFOpt3, UFOsize, UFOsize)  'xsz hmt dimtr mistk dmens (- bsdd the coordints 
                    Dim rec As New Rectangle(BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNmargin - UFOpt3, BTNsize, BTNsize)

                    Dim pnB As New Pen(Brushes.DarkGray, 4)      'witht shd be fullblck bsdd the coordints - dkst
                    e.Graphics.DrawLine(pnB, slt1S, slt2S)
                    e.Graphics.DrawLine(pnB, slt1E, slt2S)

                    ' A start of 22.5 with a sweep of -45 covers 22.5 down to -22.5 degrees, and a
                    ' start of 337.5 with a sweep of 45 covers -22.5 up to 22.5, so both arcs span
                    ' the same sector facing right.
                    e.Graphics.DrawArc(pnB, slt2EB, 45 / 2, -45)
                    e.Graphics.DrawArc(pnB, rec, 45 * 15 / 2, 45)     'litrl
                    pnB.Dispose()
                    Dim pn As New Pen(Brushes.Black, 1)      'witht shd be fullblck bsdd the coordints - lghtst 
                    e.Graphics.DrawLine(pn, slt1S, slt2S)
                    e.Graphics.DrawLine(pn, slt1E, slt2S)

                    e.Graphics.DrawArc(pn, slt2EB, 45 / 2, -45)
                    e.Graphics.DrawArc(pn, rec, 45 * 15 / 2, 45)     'litrl
                    pn.Dispose()
            End Select

            ' Resetting before the Select means a code outside the list leaves the anchor shift at
            ' 0.
            chptons = 0     'Delends UFO cursor shifts by individual sHpes 
            Select Case UFOshape
                Case "4"
                    typsizBTN = BTNmargin / 2     'this sdds left edge chrcter sdv 
                    Tene = 0
                    If Form1.LabelUFOplusCentering.Text Then
                        Tene = BTNmargin / UFOpt3 * Asz * 25
                    End If
                    bsbtBTN = BTNmargin / UFOpt3 * CSng(1.35 / 3)
                Case "5"
                    chptons = BTNpt3     'this cdscds sHpe, thn sdvss UFO cursor rightwrd 
                    typsizBTN = BTNmargin / 2
                    Tene = BTNmargin / UFOpt3 * Asz * 18
                    If Form1.LabelUFOplusCentering.Text Then
                        Tene = BTNmargin / UFOpt3 * Asz * 38
                    End If
                    bsbtBTN = BTNmargin / UFOpt3 * CSng(0.96 / 3)
                Case "9"
                    chptons = BTNpt3 / 2
                    typsizBTN = BTNmargin / 2
                    Tene = 0
                    If Form1.LabelUFOplusCentering.Text Then
                        Tene = BTNmargin / UFOpt3 * Asz * 38
                    End If
                    bsbtBTN = BTNmargin / UFOpt3 * CSng(1.14 / 3)
                Case "8"
                    chptons = 0
                    typsizBTN = BTNmargin / 2
                    Tene = 0
                    If Form1.LabelUFOplusCentering.Text Then
                        Tene = BTNmargin / UFOpt3 * Asz * 32
                    End If
                    bsbtBTN = BTNmargin / UFOpt3 * CSng(1.2 / 3)
                Case "0"
                    chptons = BTNdiffRnd
                    typsizBTN = BTNmargin / 2
                    Tene = 0
                    If Form1.LabelUFOplusCentering.Text Then
                        Tene = BTNmargin / UFOpt3 * Asz * 32
                    End If
                    bsbtBTN = BTNmargin / UFOpt3 * CSng(1.2 / 3)
            End Select
            ' As on the other button, enlargement comes after the shape table, so it scales every
            ' shape's factor by 1.5.
            If Form1.LabelUFOplusBigger.Text Then
                bsbtBTN = bsbtBTN * 1.5
            End If

            If Not Form1.LabelUFOplusChar.Text = "N" And Not ExButtonMR.Tag.ToString = "" Then
                Dim graphPath As New GraphicsPath  'crts secort path tht cn hld (Us grphTrgt defns 
                graphPath.AddPolygon(pointB)
                e.Graphics.ResetTransform()
                ' The anchor y is half the button height, so the glyph is turned about the
                ' vertical middle. Points are scaled, rotated 135 degrees clockwise, then moved
                ' there. For shape "5" with BTNmargin 6, BTNpt3 4, UFOpt3 12 and Asz 1, x is 3 + 4
                ' - 6 / 12 * 18 = -2 without centering.
                e.Graphics.TranslateTransform(typsizBTN + chptons - Tene, ExButtonMR.Height / 2)
                e.Graphics.RotateTransform(45 * 3)
                e.Graphics.ScaleTransform(bsbtBTN, bsbtBTN)
                e.Graphics.FillPath(SolidBrush, graphPath)
                e.Graphics.ResetTransform()
                graphPath.Dispose()    'sos memry sd to deplt index 
            End If
            SolidBrush.Dispose()
        End With
    End Sub

End Class
