' Drives the hover tooltips of a dialog whose radio buttons and check boxes choose script fonts
' and options. Each MouseEnter handler first copies the hovered control's back and fore colours
' into ToolTipCLRB and ToolTipCLRF. It then picks a 9-point ToolTipFont for that control and
' passes the control's ToolTip1 text, ToolTip2 text and Tag to DialogToolTipShow, so those fields
' are set before that call; the matching MouseLeave handlers call DialogToolTipHide. The first
' cuneiform group also rebuilds the tooltip texts from an index array of the current selections
' before showing them. FontNameAvailable picks the first installed font from a priority list, and
' a mouse press without the left button on a Roman label opens DialogFont beside the cursor.
Imports System.Drawing.Text

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form
    '履歴：2014.04/09 vb.net 2010にて作成

    Private Sub RBcf1S_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBcf10.MouseEnter, RBcf11.MouseEnter, RBcf12.MouseEnter, RBcf13.MouseEnter, RBcf14.MouseEnter, RBcf15.MouseEnter

        ' Hovering a first-group cuneiform button closes and disposes both dialog tooltips and
        ' switches off ToolTip1 and ToolTip2 before their texts are rebuilt below for the current
        ' selection.
        DialogToolTip1.Close()
        DialogToolTip1.Dispose()
        DialogToolTip2.Close()
        DialogToolTip2.Dispose()

        ToolTip1.Active = False
        ToolTip2.Active = False

        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        ' BFrom holds one index per radio group followed by one state per option check box in nine
        ' slots, so RBcf.Length plus CBcf.Length must not exceed nine. Until Initialized is True
        ' these defaults stand: every slot 0 except the last, which is 1.
        Dim BFrom() As Integer = {0, 0, 0, 0, 0, 0, 0, 0, 1}
        If Initialized = True Then
            '①root font name group
            For gp As Integer = 0 To RBcf.Length - 1
                For rt As Integer = 0 To RBcf(gp).Length - 1
                    If RBcf(gp)(rt).Checked = True Then
                        ' Records the position of the first checked button in group gp; setting rt
                        ' to the group length ends the inner loop. Example: if the third button of
                        ' group 1 is checked, BFrom(1) = 2.
                        BFrom(gp) = rt : rt = RBcf(gp).Length
                    End If
                Next
            Next
            '②option group
            For op As Integer = 0 To CBcf.Length - 1
                ' Two-state boxes map to 0 or 1, and three-state boxes add 2 for Indeterminate, so
                ' option slots range from 0 to 2.
                If CBcf(op).ThreeState = False Then
                    If CBcf(op).Checked = False Then
                        BFrom(op + RBcf.Length) = 0
                    Else
                        BFrom(op + RBcf.Length) = 1
                    End If
                Else
                    Select Case CBcf(op).CheckState
                        Case CheckState.Unchecked
                            BFrom(op + RBcf.Length) = 0
                        Case CheckState.Checked
                            BFrom(op + RBcf.Length) = 1
                        Case CheckState.Indeterminate
                            BFrom(op + RBcf.Length) = 2
                    End Select
                End If
            Next
        End If

        ' B refers to the same array as BFrom, not a copy, so the B(1) overwrite below also
        ' changes BFrom.
        Dim B() As Integer = BFrom
        ' TTP is six string arrays, all Nothing, handed to both tooltip builders.
        Dim TTP(5)() As String

        ' nm starts as the label's current font and is replaced by a fallback when that font is
        ' not in the list accepted for the hovered button.
        Dim nm As String = LBcun.Font.Name
        '・Cuneiform
        Select Case rb.Name
            ' Slot 1 is forced to the hovered button's position, 0 to 5, whatever button is
            ' actually checked, so the tooltips are built for the button under the mouse. Example:
            ' hovering RBcf13 while LBcun uses Akkadian gives B(1) = 3 and nm = UllikummiA.
            Case RBcf10.Name
                B(1) = 0
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB", "CuneiformNAOutline", "Santakku" _
                       , "UllikummiA", "Assurbanipal", "Assyrian", TokuteiGaijiFNM : nm = LBcun.Font.Name
                    Case Else : nm = "Akkadian"
                End Select
            Case RBcf11.Name
                B(1) = 1
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB", TokuteiGaijiFNM : nm = LBcun.Font.Name
                    Case Else : nm = "Akkadian"
                End Select
            Case RBcf12.Name
                B(1) = 2
                Select Case LBcun.Font.Name
                    Case "Akkadian" : nm = LBcun.Font.Name
                    Case Else : nm = "Akkadian"
                End Select
            Case RBcf13.Name
                ' For RBcf13 only UllikummiA is accepted, so the result is UllikummiA whatever the
                ' label shows.
                B(1) = 3 : If LBcun.Font.Name = "UllikummiA" Then nm = LBcun.Font.Name Else nm = "UllikummiA"
            Case RBcf14.Name
                B(1) = 4
                Select Case LBcun.Font.Name
                   Case "Assurbanipal", "Assyrian" : nm = LBcun.Font.Name
                   Case Else : nm = "Assyrian"
                End Select
            Case RBcf15.Name
                B(1) = 5
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB", TokuteiGaijiFNM : nm = LBcun.Font.Name
                    Case Else : nm = "Akkadian"
                End Select
        End Select
        '・Tooltip font
        ToolTipFont = New Font(nm, 9, FontStyle.Regular)

        '・set tooltips
        CuneiOnes_SetToolTips(False, B, TTP, nm)

        '・'option index No''option Name'
        CuneiOPTn_SetToolTips(False, B, TTP, nm)

        ' The tooltip texts are read only after both SetToolTips calls have run with B, TTP and
        ' nm.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))

    End Sub
    ''' <summary>
    ''' Second-group cuneiform buttons keep the tooltip texts already assigned and only choose the
    ''' font: the label's font when it is a listed cuneiform font or the name held in
    ''' ButtonGaijiFont.Tag, otherwise Akkadian. ToString is called on ButtonGaijiFont.Tag when no
    ''' earlier name matches, so that Tag must be set by then.
    ''' </summary>
    Private Sub RBcf2S_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBcf20.MouseEnter, RBcf21.MouseEnter, RBcf22.MouseEnter, RBcf23.MouseEnter, RBcf24.MouseEnter
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        Dim nm As String = "Akkadian"
        Select Case LBcun.Font.Name                                 'fonts for Font Button
            Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB", "CuneiformNAOutline", "Santakku" _
              , "UllikummiA", "Assurbanipal", "Assyrian", ButtonGaijiFont.Tag.ToString
                nm = LBcun.Font.Name
        End Select

        ' Unlike the first group, nothing is closed, disposed or deactivated before showing.
        ToolTipFont = New Font(nm, 9, FontStyle.Regular)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    ''' <summary>
    ''' Returns the first name in FnmTBL, in table order, that matches an installed family offering
    ''' both Regular and Italic styles. It returns an empty string when the table is empty or
    ''' nothing matches. Example: for a table {X, Y} with only Y installed in both styles, no family
    ''' matches X, so the search moves on and returns Y.
    ''' </summary>
    Private Function FontNameAvailable(ByVal FnmTBL() As String) As String
        '目的：指定されたFontNameがuser PCに保存されているのか否か 
        '機能：存在しているならば指定された順位に従い、該当するFontNameを返す
        '変更：2014.07/10作成
        Dim fnm As String = ""                                      'FontName
        If FnmTBL.Length = 0 Then Return fnm               'check 1
        '
        Dim IFC As New InstalledFontCollection
        Dim FFTBL As FontFamily() = IFC.Families
        Dim ff As FontFamily                                        'font family

        For ftb As Integer = 0 To FnmTBL.Length - 1                 'names in order of priority
            For Each ff In FFTBL
                If ff.IsStyleAvailable(FontStyle.Regular) = True And ff.IsStyleAvailable(FontStyle.Italic) = True Then
                    ' On a match, ftb is set past the end so the outer loop also stops once Exit
                    ' For leaves the inner loop; a family that has Regular but not Italic is
                    ' skipped even if its name matches.
                    If ff.Name = FnmTBL(ftb) Then fnm = ff.Name : ftb = FnmTBL.Length : Exit For
                End If
            Next
        Next

        ' The font collection is disposed once the search is done, on both the match and no-match
        ' paths.
        IFC.Dispose()
        Return fnm
    End Function
    ''' <summary>
    ''' Option check boxes choose the tooltip font by the same rule as the second cuneiform group.
    ''' </summary>
    Private Sub CBcfS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CBcf00.MouseEnter, CBcf01.MouseEnter, CBcf02.MouseEnter, CBcf03.MouseEnter, CBcf04.MouseEnter
        Dim cb As System.Windows.Forms.CheckBox
        cb = DirectCast(sender, System.Windows.Forms.CheckBox)
        ToolTipCLRB = cb.BackColor
        ToolTipCLRF = cb.ForeColor

        Dim nm As String = "Akkadian"
        Select Case LBcun.Font.Name                                 'fonts for Font Button
            Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB", "CuneiformNAOutline", "Santakku" _
               , "UllikummiA", "Assurbanipal", "Assyrian", ButtonGaijiFont.Tag.ToString
                nm = LBcun.Font.Name
        End Select

        ToolTipFont = New Font(nm, 9, FontStyle.Regular)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    ''' <summary>
    ''' CBcf05 shows no first tooltip text and sets neither font nor colours, so the ToolTipFont and
    ''' colours left by the last handler stay in effect.
    ''' </summary>
    Private Sub CBcf05_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBcf05.MouseEnter
        DialogToolTipShow("", ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    ''' <summary>
    ''' Like the other MouseLeave handlers here, it only hides the dialog tooltips.
    ''' </summary>
    Private Sub RBoa00_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBoa00.MouseLeave
        '目的：Oriental Antiqueのtooltips hide
        DialogToolTipHide()                'tooltip hide
    End Sub
    ''' <summary>
    ''' The Oriental Antique tooltip takes its colours from the button and ends with Quivira as its
    ''' font.
    ''' </summary>
    Private Sub RBoa00_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBoa00.MouseEnter
        '目的：Oriental Antiqueのtooltips show
        '機能：2013.07/07作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size'
        ToolTipFont = LBoab.Font                         'tag FontName ... do not change 

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(3)'font'
        ToolTipFont = New Font("Quivira", 9, FontStyle.Regular)

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))

    End Sub
    Private Sub RBoa10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBoa10.MouseLeave
        '目的：Old North Arabianのtooltips hide
        DialogToolTipHide()                             'tooltip hide
    End Sub
    Private Sub RBoa10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBoa10.MouseEnter
        '目的：Old North Arabianのtooltips show
        '機能：2013.07/07作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size'
        ToolTipFont = LBoab.Font                         'tag FontName ... do not change 

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(3)'font'
        If CbxOldNorthArabian.Checked = True Then
            ' With CbxOldNorthArabian checked, the tooltip uses the font named in
            ' ButtonGaijiFont.Tag; otherwise it uses Unifont Upper.
            ToolTipFont = New Font(ButtonGaijiFont.Tag.ToString, 9, FontStyle.Regular)
        Else
            ToolTipFont = New Font("Unifont Upper", 9, FontStyle.Regular)
        End If


        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    Private Sub rbLevantineS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       RBlv00.MouseLeave, RBlv10.MouseLeave, RBlv20.MouseLeave, RBlv30.MouseLeave _
       , RBlv40.MouseLeave, RBlv50.MouseLeave, RBlv60.MouseLeave, RBlv70.MouseLeave _
       , RBlv80.MouseLeave, RBlv90.MouseLeave, RBlvX0.MouseLeave, RBlvX1.MouseLeave, RBlvX2.MouseLeave, RBlvX3.MouseLeave
        '目的：Levantineグループｌのtooltips hide
        DialogToolTipHide()                             'tooltip hide
    End Sub

    Private Sub rbLevantineS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBlv00.MouseEnter, RBlv10.MouseEnter, RBlv20.MouseEnter, RBlv30.MouseEnter _
        , RBlv40.MouseEnter, RBlv50.MouseEnter, RBlv60.MouseEnter, RBlv70.MouseEnter _
        , RBlv80.MouseEnter, RBlv90.MouseEnter, RBlvX0.MouseEnter, RBlvX1.MouseEnter, RBlvX2.MouseEnter, RBlvX3.MouseEnter
        '目的：Levantineグループのtooltips show
        '機能：2013.07/08作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        ' A checked CbxLevantines1 sends every Levantine button to the font named in
        ' ButtonGaijiFont.Tag; otherwise the font depends on which button is hovered.
        If CbxLevantines1.Checked = True Then

            ToolTipFont = New Font(ButtonGaijiFont.Tag.ToString, 9, FontStyle.Regular)

        Else

            Select Case rb.Name
                Case RBlv00.Name : ToolTipFont = New Font("Noto Sans Phoenician", 9, FontStyle.Regular)
                Case RBlv10.Name : ToolTipFont = New Font("Quivira", 9, FontStyle.Regular)
                Case RBlv20.Name : ToolTipFont = New Font("Noto Sans Inscriptional Parthia", 9, FontStyle.Regular)
                Case RBlv30.Name : ToolTipFont = New Font("Noto Sans Inscriptional Pahlavi", 9, FontStyle.Regular)
                Case RBlv50.Name : ToolTipFont = New Font("Noto Sans Kharoshthi", 9, FontStyle.Regular)
                ' RBlv40 and RBlv60 through RBlvX3 have no case of their own and fall through to
                ' Unifont Upper.
                Case Else : ToolTipFont = New Font("Unifont Upper", 9, FontStyle.Regular)
            End Select

        End If

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    Private Sub rbBrahmiS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBbh00.MouseLeave _
    , RBbh01.MouseLeave, RBbh10.MouseLeave, RBbh11.MouseLeave
        '目的：Brahmiグループｌのtooltips hide
        DialogToolTipHide()                             'tooltip hide
    End Sub
    Private Sub rbBrahmiS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBbh00.MouseEnter, RBbh01.MouseEnter, RBbh10.MouseEnter, RBbh11.MouseEnter
        '目的：Brahmiグループのtooltips show
        '機能：2013.07/08作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(3)'font'
        If CbxBrahmi.Checked = True Then

            ToolTipFont = New Font(ButtonGaijiFont.Tag.ToString, 9, FontStyle.Regular)

        Else

            ' The Case branches cover all four handled buttons, so ToolTipFont is replaced on
            ' every pass through this branch.
            Select Case rb.Name
                Case RBbh00.Name, RBbh01.Name : ToolTipFont = New Font("Noto Sans Brahmi", 9, FontStyle.Regular)
                Case RBbh10.Name : ToolTipFont = New Font("Unifont Upper", 9, FontStyle.Regular)
                Case RBbh11.Name : ToolTipFont = New Font("Unifont", 9, FontStyle.Regular)
            End Select

        End If

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    Private Sub RBayS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBay00.MouseLeave, RBay01.MouseLeave, RBay10.MouseLeave, RBay11.MouseLeave _
        , RBay20.MouseLeave, RBay21.MouseLeave, RBay30.MouseLeave, RBay31.MouseLeave _
        , RBays0.MouseLeave, RBays1.MouseLeave, RBays2.MouseLeave, RBays3.MouseLeave
        '目的：Ayinのtooltips hide
        DialogToolTipHide()                             'tooltip hide
    End Sub
    ''' <summary>
    ''' Ayin buttons reuse LBary's own Font object as ToolTipFont rather than creating a new font,
    ''' and choose no font per button.
    ''' </summary>
    Private Sub RBayS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBay00.MouseEnter, RBay01.MouseEnter, RBay10.MouseEnter, RBay11.MouseEnter _
        , RBay20.MouseEnter, RBay21.MouseEnter, RBay30.MouseEnter, RBay31.MouseEnter _
        , RBays0.MouseEnter, RBays1.MouseEnter, RBays2.MouseEnter, RBays3.MouseEnter
        '目的：Ayinのtooltips show
        '機能：2014.05/09作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size'
        ToolTipFont = LBary.Font                         'tag FontName ... do not change 

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    Private Sub RBdvS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBdv00.MouseLeave, RBdv01.MouseLeave
        '目的：Devanagari Qaumiのtooltips hide
        '機能：2013.07/08作成
        DialogToolTipHide()                             'tooltip hide
    End Sub
    ''' <summary>
    ''' Devanagari buttons likewise reuse LBdra's Font object for the tooltip.
    ''' </summary>
    Private Sub RBdvS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBdv00.MouseEnter, RBdv01.MouseEnter
        '目的：Devanagari Qaumiのtooltips show
        '機能：2014.05/09作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size'
        ToolTipFont = LBdra.Font                         'tag FontName ... do not change 

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub

    Private Sub RBcrdS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxCountingRods.MouseLeave, _
    RBcrd2.MouseLeave, RBcrd3.MouseLeave, RBcrd1.MouseLeave, RBcrd0.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Counting-rod controls set neither font nor colours, so DialogToolTipShow runs with the
    ''' values left by the previous handler; CbxCountingRods is a check box, which is why sender is
    ''' never cast to RadioButton here.
    ''' </summary>
    Private Sub RBcrdS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBcrd0.MouseEnter, _
    RBcrd1.MouseEnter, RBcrd2.MouseEnter, RBcrd3.MouseEnter, CbxCountingRods.MouseEnter
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub

    Private Sub RBmaM_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmay3.MouseLeave _
        , RBmay0.MouseLeave, RBmay1.MouseLeave, RBmay2.MouseLeave
        '目的：Mayanグループのtooltips hide
        DialogToolTipHide()                             'tooltip hide
    End Sub
    ''' <summary>
    ''' Maya buttons take the font name from MayaFnm for the button's text.
    ''' </summary>
    Private Sub RBmaM_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmay3.MouseEnter, RBmay0.MouseEnter, RBmay1.MouseEnter, RBmay2.MouseEnter
        '目的：Mayanグループのtooltips show
        '機能：2013.07/08作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size'
        ToolTipFont = New Font(MayaFnm(rb.Text), 9, FontStyle.Regular)

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))

        ' MayaButtonTooltipSETTING runs after the dialog tooltips are shown, in each Maya enter
        ' handler.
        MayaButtonTooltipSETTING()
    End Sub
    Private Sub RBmaG_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmay4.MouseLeave, RBmay5.MouseLeave
        '目的：【place in】Mayanグループのtooltips hide
        '機能：2013.07/08作成
        DialogToolTipHide()                             'tooltip hide
    End Sub
    ''' <summary>
    ''' Same sequence as RBmaM_MouseEnter, applied to RBmay4 and RBmay5.
    ''' </summary>
    Private Sub RBmaG_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmay4.MouseEnter, RBmay5.MouseEnter
        '目的：【place in】Mayanグループのtooltips show
        '機能：2013.07/08作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size''font'
        ToolTipFont = New Font(MayaFnm(rb.Text), 9, FontStyle.Regular)			      '表示文字列指定

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor                                  'background
        ToolTipCLRF = rb.ForeColor                                  'foreground

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))

        MayaButtonTooltipSETTING()
    End Sub
    Private Sub RBmaU_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmay6.MouseLeave
        '目的：【place in】Mayanグループのtooltips hide
        '機能：2013.07/08作成
        DialogToolTipHide()                             'tooltip hide
    End Sub
    ''' <summary>
    ''' Same sequence again for RBmay6.
    ''' </summary>
    Private Sub RBmaU_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmay6.MouseEnter
        '目的：Mayanグループのtooltips show
        '機能：2013.07/08作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size''font'
        ToolTipFont = New Font(MayaFnm(rb.Text), 9, FontStyle.Regular)

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))

        MayaButtonTooltipSETTING()
    End Sub
    Private Sub RBetU_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBet00.MouseLeave _
        , RBet10.MouseLeave, RBet20.MouseLeave
        '目的：【utf32】Aegeanグループのtooltips hide
        '機能：2013.07/08作成
        DialogToolTipHide()                             'tooltip hide
    End Sub
    Private Sub RBetU_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBet00.MouseEnter, RBet10.MouseEnter, RBet20.MouseEnter
        '目的：Aegeanグループのtooltips show
        '機能：2013.07/08作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        ' RBet00 uses Quivira and RBet10 uses Unifont Upper.
        Select Case rb.Name
            Case RBet00.Name
                ToolTipFont = New Font("Quivira", 9, FontStyle.Regular)
            Case RBet10.Name
                ToolTipFont = New Font("Unifont Upper", 9, FontStyle.Regular)
            Case RBet20.Name

        End Select


        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    Private Sub RBetG_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBet01.MouseLeave, RBet11.MouseLeave, RBet21.MouseLeave
        '目的：Aegean Numbersのtooltips hide
        '機能：2013.07/08作成
        DialogToolTipHide()                             'tooltip hide
    End Sub
    ''' <summary>
    ''' Aegean number buttons use the font named in ButtonGaijiFont.Tag, with no check box to switch
    ''' it.
    ''' </summary>
    Private Sub RBetG_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBet01.MouseEnter, RBet11.MouseEnter, RBet21.MouseEnter
        '目的：Aegean Numbersのtooltips show
        '機能：2013.07/08作成 
        Dim rb As System.Windows.Forms.RadioButton
        rb = DirectCast(sender, System.Windows.Forms.RadioButton)

        '(1)'size''font'
        ToolTipFont = New Font(ButtonGaijiFont.Tag.ToString, 9, FontStyle.Regular)			      '表示文字列指定

        '(2)'back color''fore color'
        ToolTipCLRB = rb.BackColor
        ToolTipCLRF = rb.ForeColor

        '(4)'DialogToolTip1.Show()','DialogToolTip2.Show()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    ''' <summary>
    ''' Opens DialogFont near the cursor, preloaded with the Roman label's font and back colour,
    ''' when the press does not include the left button.
    ''' </summary>
    Private Sub LabelRomanS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelRoman1.MouseDown, LabelRoman2.MouseDown
        '目的：romanの選択により、用いられているFont(Game Code)を表示する
        '機能：2014.02/15 vb.net 2010にて作成 
        Dim lb As System.Windows.Forms.Label
        lb = DirectCast(sender, System.Windows.Forms.Label)
        DialogToolTipHide()                             'tooltip hide

        ' Control.MouseButtons is the live state of all buttons, so a right click made while the
        ' left button is held down is also ignored.
        If (System.Windows.Forms.Control.MouseButtons And System.Windows.Forms.MouseButtons.Left) <> _
            System.Windows.Forms.MouseButtons.Left Then
            '左マウスボタンが押されていない場合のみ

            '・'RB.name' to 'LabelTagFontIndex.Tag'
            LabelTagFontIndex.Tag = BFrom.Name
            ' LabelTagFontIndex.Tag receives the name of BFrom and LabelTagFontName.Tag the
            ' current LBrom font name; both are set before DialogFont is shown.
            LabelTagFontName.Tag = LBrom.Font.Name

            '・'color'
            DialogFont.TableLayoutPanel1.BackColor = LBrom.BackColor

            '・'fonts'
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                ' Items are compared with the font name through late binding. If several items
                ' match, the last one stays selected; with no match the previous selection is
                ' kept.
                If DialogFont.ComboBox1.Items(i) = LBrom.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next


            '・'show'
            Dim pos As Point = System.Windows.Forms.Control.MousePosition()
            '座標距離を設定する
            pos.X -= 20
            pos.Y -= 20
            ' MousePosition is in screen coordinates, so the dialog's top-left corner lands 20
            ' pixels left of and above the cursor; a press at (300, 200) places it at (280, 180).
            DialogFont.Location = pos
            DialogFont.Visible = True

            ' Activate after making the dialog visible brings DialogFont to the front with the
            ' focus.
            DialogFont.Activate()

        End If
    End Sub
End Class
