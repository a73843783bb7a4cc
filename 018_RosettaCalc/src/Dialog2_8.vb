' Lets the user change the fonts of script labels, combo boxes and radio buttons in Dialog2
' through the shared DialogFont window, and shows a custom tooltip over some script radio buttons.
' A font button's mouse-down records its name and current font in LabelTagFontIndex.Tag and
' LabelTagFontName.Tag, preselects that font in DialogFont and opens it under the cursor.
' LabelFontChange applies the name then held in LabelTagFontName.Tag, and LabelFontUndo reapplies
' the name in the matching BtA button's Tag, so both need the mouse-down to have run first. Both
' split BtF into six consecutive groups and hand a rebased index to a per-group routine.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    Private Sub ButtonFonts6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        BFn020.MouseDown, BFn080.MouseDown, BFn100.MouseDown, BFn160.MouseDown
        ' Only the four BFn buttons are wired to this handler, so sender is always a Button; its
        ' name is matched against BtF6 to find the parallel LBF6 label.
        Dim BT As Button = sender
        'set tag
        For p11 As Integer = 0 To BtF6.Length - 1
            ' BtF6 and LBF6 are parallel arrays, so the label at the same index shows the font
            ' this button edits. With no match, both tags keep their previous values.
            If BtF6(p11).Name = BT.Name Then
                Me.LabelTagFontIndex.Tag = BtF6(p11).Name
                Me.LabelTagFontName.Tag = LBF6(p11).Font.Name
                ' The dialog's panel takes the same background colour as the target label.
                DialogFont.TableLayoutPanel1.BackColor = LBF6(p11).BackColor
                'set font index
                For n As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                    ' Selects the combo entry whose text equals the label's current font name. If
                    ' the font is not listed, SelectedIndex is left as it was; if the name were
                    ' listed twice, the last match would win.
                    If DialogFont.ComboBox1.Items.Item(n) = LBF6(p11).Font.Name Then
                        DialogFont.ComboBox1.SelectedIndex = n
                    End If
                Next
            End If
        Next
        'call font dialog
        Dim cp As Point = MousePosition
        ' MousePosition is in screen coordinates, as is the Location of a top-level form, so the
        ' dialog opens with its corner 20 pixels up and left of the pointer. For example, a click
        ' at (500, 300) places it at (480, 280).
        cp.X = cp.X - 20
        cp.Y = cp.Y - 20
        DialogFont.Location = cp
        ' The dialog is shown modeless, so this handler returns without waiting for a font to be
        ' chosen.
        DialogFont.Visible = True
        DialogFont.Activate()
    End Sub

    Private Sub ButtonGaijiFont_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles ButtonGaijiFont.MouseDown
        'set tag
        DialogFont.ButtonGaiji.Tag = "xxxxx"
        Dim BT As Button = sender
        ' The gaiji button has no LBF6 label, so its font name is kept as text in
        ' ButtonGaijiFont.Tag and recorded from there. That Tag must not be Nothing, or ToString
        ' throws.
        Me.LabelTagFontIndex.Tag = ButtonGaijiFont.Name
        Me.LabelTagFontName.Tag = ButtonGaijiFont.Tag.ToString

        DialogFont.TableLayoutPanel1.BackColor = ButtonGaijiFont.BackColor
        'set font index
        For n As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
            ' Preselects the entry equal to the stored gaiji font name, leaving the selection
            ' unchanged when no entry matches.
            If DialogFont.ComboBox1.Items.Item(n) = ButtonGaijiFont.Tag.ToString Then
                DialogFont.ComboBox1.SelectedIndex = n
            End If
        Next

        'call font dialog
        Dim cp As Point = MousePosition
        cp.X = cp.X - 20
        cp.Y = cp.Y - 20
        DialogFont.Location = cp
        DialogFont.Visible = True
        DialogFont.Activate()
        'reset tag
        DialogFont.ButtonGaiji.Tag = ""
    End Sub

    ''' <summary>
    ''' Applies the font name in LabelTagFontName.Tag to the control recorded in
    ''' LabelTagFontIndex.Tag. Both tags must be set, since ToString is called on them.
    ''' </summary>
    Public Sub LabelFontChange()
        ' Does nothing until the form's Initialized flag is set, so font changes requested during
        ' setup have no effect.
        If Not Initialized Then Exit Sub

        'True Gaiji
        If LabelTagFontIndex.Tag.ToString = ButtonGaijiFont.Name Then
            ButtonGaijiFont.Tag = LabelTagFontName.Tag.ToString
            TokuteiGaijiProc()
            Exit Sub
        End If
        '---------------------------------
        '---change to the new font name---
        '---------------------------------
        Dim Btn As Button = BtF(0)
        Dim n As Integer = 0
        For p As Integer = 0 To BtF.Length - 1
            If LabelTagFontIndex.Tag.ToString = BtF(p).Name Then
                Btn = BtF(p)
                n = p
            End If
        Next
        ' Case < X means Case Is < X and the first true case is taken, so the bounds are
        ' cumulative. Example with BtF1.Length = 5 and BtF2.Length = 4: n = 7 fails < 5, passes <
        ' 9, becomes 7 - 5 = 2 and goes to LabelFontChange2(2).
        Select Case n
            Case < BtF1.Length
                LabelFontChange1(n)
            Case < BtF1.Length + BtF2.Length
                n = n - BtF1.Length
                LabelFontChange2(n)
            Case < BtF1.Length + BtF2.Length + BtF3.Length
                n = n - (BtF1.Length + BtF2.Length)
                LabelFontChange3(n)
            ' Group four is sized by CBX4 rather than by a BtF array because its targets are combo
            ' boxes.
            Case < BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length)
                LabelFontChange4(n)
            Case < BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length + BtF5.Length
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length)
                LabelFontChange5(n)
            ' Every index past group five is treated as group six and rebased by the total of the
            ' first five group sizes.
            Case Else
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length + BtF5.Length)
                LabelFontChange6(n)
        End Select

        ' CuneiformChanged runs only when the edited button is BFcun, and only after the group
        ' routine has already set the new font.
        If Btn.Name = BFcun.Name Then Call CuneiformChanged()
    End Sub
    ''' <summary>
    ''' Builds one 9-point font, italic when RBs1 is checked, and assigns that same Font instance to
    ''' both LBF1(n) and LBx(n), which are indexed in parallel.
    ''' </summary>
    Private Sub LabelFontChange1(ByVal n As Integer)
        Dim LBL As Label = LBF1(n)
        ' Me.LBx names the form's array, which keeps it apart from the local variable of the same
        ' name.
        Dim LBx As Label = Me.LBx(n)
        Dim fnm As String = LabelTagFontName.Tag.ToString
        Dim tsz As Single = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        ' Refresh repaints each label immediately rather than waiting for the next paint cycle.
        LBL.Font = FntT : LBL.Refresh()
        LBx.Font = FntT : LBx.Refresh()
    End Sub
    ''' <summary>
    ''' Works like LabelFontChange1 but for group two, whose companion label comes from the LBk
    ''' array at the same index.
    ''' </summary>
    Private Sub LabelFontChange2(ByVal n As Integer)
        Dim LBL As Label = LBF2(n)
        Dim LBk As Label = Me.LBk(n)

        Dim fnm As String = LabelTagFontName.Tag.ToString
        Dim tsz As Single = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        LBL.Font = FntT : LBL.Refresh()
        LBk.Font = FntT : LBk.Refresh()
    End Sub
    ''' <summary>
    ''' Sets the group-three label font, then uses the label's name to pick which script's dependent
    ''' controls also need the new family.
    ''' </summary>
    Private Sub LabelFontChange3(ByVal n As Integer)
        Dim LBL As Label = LBF3(n)
        Dim fnm As String = LabelTagFontName.Tag.ToString
        Dim tsz As Single = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)

        ' The label font must be set before the dispatch below, because most _FontSet routines
        ' read the family back from the label's Font.Name rather than from fnm.
        LBL.Font = FntT : LBL.Refresh()
        Dim LBLnm As String = LBL.Name
        If LBLnm = LBrom.Name Then
            Call Roman_FontSet()
        ElseIf LBLnm = LBgrA.Name Then
            Call GrAttic_FontSet()
        ElseIf LBLnm = LBgrI.Name Then
            Call GrIonia_FontSet()
        ElseIf LBLnm = LBgrg.Name Then
            Call Georgia_FontSet()
        ElseIf LBLnm = LBarm.Name Then
            Call Armenia_FontSet()
        ElseIf LBLnm = LBcyr.Name Then
            Call Cyrillc_FontSet()
        ElseIf LBLnm = LBgla.Name Then
            Call Glagoli_FontSet()
        ElseIf LBLnm = LBheb.Name Then
            Call Hebrew_FontSet()
        ElseIf LBLnm = LBabj.Name Then
            Call Abjad_FontSet()
        ElseIf LBLnm = LBhie.Name Then
            ' The hieroglyph routine takes fnm directly and applies its own size.
            Call EgyHie_FontSet(fnm)
        ElseIf LBLnm = LBkpd.Name Then
            ' A label matching none of these names gets only its own font changed.
            Call Katapaya_FontSet()
        End If
    End Sub
    ''' <summary>
    ''' Changes only the family of the Roman radio buttons and CbxRoman4, keeping each control's own
    ''' size and style.
    ''' </summary>
    Private Sub Roman_FontSet()
        Dim RBar() As RadioButton = {RBrx0, RBrx1, RBrx2, RBrx3, RBrx4, RBrx5, RBrx6, RBrx7, RBrx8}
        Dim FntT As Font
        For m As Integer = 0 To RBar.Length - 1
            ' A new Font is built for each control because size and style can differ from button
            ' to button.
            FntT = New System.Drawing.Font(LBrom.Font.Name, RBar(m).Font.Size, RBar(m).Font.Style)
            RBar(m).Font = FntT : RBar(m).Refresh()
        Next
        FntT = New System.Drawing.Font(LBrom.Font.Name, CbxRoman4.Font.Size, CbxRoman4.Font.Style)
        CbxRoman4.Font = FntT : CbxRoman4.Refresh()
    End Sub
    Private Sub GrAttic_FontSet()
        ' Uses a fixed 9-point regular font, and one Font instance is shared by both buttons,
        ' unlike the per-button fonts in Roman_FontSet.
        Dim FntT As Font = New System.Drawing.Font(LBgrA.Font.Name, 9.0!, FontStyle.Regular)
        RBgA0.Font = FntT : RBgA1.Font = FntT
        RBgA0.Refresh() : RBgA1.Refresh()
    End Sub
    Private Sub GrIonia_FontSet()
        ' Each of these thirteen Ionic radio buttons keeps its size and style while taking LBgrI's
        ' family.
        Dim RBar() As RadioButton = {RBg10, RBg11, RBg12, RBg13, RBg14, RBg20, RBg21, RBg30, RBg31, RBg40, RBg41, RBg50, RBg51}
        Dim FntT As Font
        For m As Integer = 0 To RBar.Length - 1
            FntT = New System.Drawing.Font(LBgrI.Font.Name, RBar(m).Font.Size, RBar(m).Font.Style)
            RBar(m).Font = FntT : RBar(m).Refresh()
        Next
    End Sub
    Private Sub Georgia_FontSet()
        Dim RBar() As RadioButton = {RBggt0, RBggt1, RBggt2, RBgg00, RBgg01}
        Dim FntT As Font
        For m As Integer = 0 To RBar.Length - 1
            FntT = New System.Drawing.Font(LBgrg.Font.Name, RBar(m).Font.Size, RBar(m).Font.Style)
            RBar(m).Font = FntT : RBar(m).Refresh()
        Next
    End Sub
    Private Sub Armenia_FontSet()
        Dim FntT As Font = New System.Drawing.Font(LBarm.Font.Name, 9.0!, FontStyle.Regular)
        RBamt0.Font = FntT : RBamt1.Font = FntT
        RBamt0.Refresh() : RBamt1.Refresh()
    End Sub
    Private Sub Cyrillc_FontSet()
        Dim RBar() As RadioButton = {RBc10, RBc11, RBc20, RBc21, RBc30, RBc31, RBc40, RBc41, RBc50, RBc51, RBc60, RBc61, RBc70, RBc71, RBc72}
        Dim FntT As Font
        For m As Integer = 0 To RBar.Length - 1
            FntT = New System.Drawing.Font(LBcyr.Font.Name, RBar(m).Font.Size, RBar(m).Font.Style)
            RBar(m).Font = FntT : RBar(m).Refresh()
        Next
    End Sub
    Private Sub Glagoli_FontSet()
        Dim FntT As Font = New System.Drawing.Font(LBgla.Font.Name, 9.0!, FontStyle.Regular)
        RBgl00.Font = FntT : RBgl01.Font = FntT
        RBgl00.Refresh() : RBgl01.Refresh()
    End Sub
    Private Sub Hebrew_FontSet()
        ' The Hebrew radio buttons keep their own size and style, while the two check boxes below
        ' get a fixed 9-point regular font.
        Dim RBar() As RadioButton = {RBh00, RBh01, RBh10, RBh11}
        Dim FntT As Font
        For m = 0 To RBar.Length - 1
            FntT = New System.Drawing.Font(LBheb.Font.Name, RBar(m).Font.Size, RBar(m).Font.Style)
            RBar(m).Font = FntT : RBar(m).Refresh()
        Next
        'CbxHebrewGershaim CbxHebrewGeresh
        FntT = New System.Drawing.Font(LBheb.Font.Name, 9.0!, FontStyle.Regular)
        CbxHebrewGershaim.Font = FntT : CbxHebrewGeresh.Font = FntT
        CbxHebrewGershaim.Refresh() : CbxHebrewGeresh.Refresh()
    End Sub
    Private Sub Abjad_FontSet()
        Dim RBar() As RadioButton = {RBa00, RBa01, RBa10, RBa11, RBa12, RBa20, RBa21, RBa30, RBa31}
        Dim FntT As Font
        For m As Integer = 0 To RBar.Length - 1
            FntT = New System.Drawing.Font(LBabj.Font.Name, RBar(m).Font.Size, RBar(m).Font.Style)
            RBar(m).Font = FntT : RBar(m).Refresh()
        Next
    End Sub
    ''' <summary>
    ''' Uses the fnm passed in instead of LBhie.Font.Name, at a fixed 12 points, for the rows of the
    ''' jagged RBhg array.
    ''' </summary>
    Private Sub EgyHie_FontSet(ByVal fnm As String)
        Dim FntT As Font = New System.Drawing.Font(fnm, 12.0!, FontStyle.Regular)
        For m As Integer = 0 To 3 'RBhg(0-3)
            ' Row 2 of RBhg is skipped and keeps its existing font.
            If m = 2 Then Continue For
            For n As Integer = 0 To RBhg(m).Length - 1
                RBhg(m)(n).Font = FntT : RBhg(m)(n).Refresh()
            Next
        Next
        ' Hiero_basic(True) runs only after all the handled rows have the new font.
        Call Hiero_basic(True)
    End Sub
    ''' <summary>
    ''' Assumes LBkt and RBkp each have at least ten rows. Each row label and every radio button in
    ''' that row share one 9-point regular Font.
    ''' </summary>
    Private Sub Katapaya_FontSet()
        Dim FntT As Font = New System.Drawing.Font(LBkpd.Font.Name, 9.0!, FontStyle.Regular)
        For m As Integer = 0 To 9
            LBkt(m).Font = FntT : LBkt(m).Refresh()
            For n As Integer = 0 To RBkp(m).Length - 1
                RBkp(m)(n).Font = FntT : RBkp(m)(n).Refresh()
            Next
        Next
    End Sub

    ''' <summary>
    ''' Group four targets a combo box, but the font is built the same way as for labels.
    ''' </summary>
    Private Sub LabelFontChange4(ByVal n As Integer)
        Dim CBL As ComboBox = CBX4(n)
        Dim fnm As String = LabelTagFontName.Tag.ToString
        Dim tsz As Single = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        CBL.Font = FntT : CBL.Refresh()

    End Sub
    ''' <summary>
    ''' Group five changes only the LBF5 label, with no companion control.
    ''' </summary>
    Private Sub LabelFontChange5(ByVal n As Integer)
        Dim LBL As Label = LBF5(n)
        Dim fnm As String = LabelTagFontName.Tag.ToString
        Dim tsz As Single = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)

        LBL.Font = FntT : LBL.Refresh()

    End Sub
    ''' <summary>
    ''' Group six changes only the LBF6 label at the rebased index.
    ''' </summary>
    Private Sub LabelFontChange6(ByVal n As Integer)
        Dim LBL As Label = LBF6(n)
        Dim fnm As String = LabelTagFontName.Tag.ToString
        Dim tsz As Single = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        LBL.Font = FntT : LBL.Refresh()
    End Sub

    '-----------------------------------
    'get the first font name before the change
    '-----------------------------------
    Public Function LabelFontFirstName() As String
        ' Uses the same name lookup and group ranges as LabelFontChange, but returns the Tag text
        ' of the matching BtA button (the name that LabelFontUndo reapplies) without changing any
        ' control. An unmatched tag yields BtA1(0).Tag.
        Dim Btn As Button = BtF(0)
        Dim n As Integer = 0
        For p As Integer = 0 To BtF.Length - 1
            If LabelTagFontIndex.Tag.ToString = BtF(p).Name Then
                Btn = BtF(p)
                n = p
            End If
        Next
        Dim RS As String = ""
        Select Case n
            Case < BtF1.Length
                RS = BtA1(n).Tag.ToString
            Case < BtF1.Length + BtF2.Length
                n = n - BtF1.Length
                RS = BtA2(n).Tag.ToString
            Case < BtF1.Length + BtF2.Length + BtF3.Length
                n = n - (BtF1.Length + BtF2.Length)
                RS = BtA3(n).Tag.ToString
            Case < BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length)
                RS = BtA4(n).Tag.ToString
            Case < BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length + BtF5.Length
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length)
                RS = BtA5(n).Tag.ToString
            Case Else
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length + BtF5.Length)
                RS = BtA6(n).Tag.ToString
        End Select
        Return RS
    End Function

    ''' <summary>
    ''' Mirrors LabelFontChange, but each step restores a stored name instead of the one in
    ''' LabelTagFontName.Tag.
    ''' </summary>
    Public Sub LabelFontUndo()
        If Not Initialized Then Exit Sub

        'True Gaiji
        If LabelTagFontIndex.Tag.ToString = ButtonGaijiFont.Name Then
            ' For the gaiji button, the name to restore is kept in CheckBoxGaiji.Tag.
            ButtonGaijiFont.Tag = CheckBoxGaiji.Tag.ToString
            TokuteiGaijiProc()
            Exit Sub
        End If
        '---------------------------------
        '---change to the new font name---
        '---------------------------------
        Dim Btn As Button = BtF(0)
        ' Uses the same lookup and defaults as LabelFontChange, so an unmatched tag leaves n at 0.
        Dim n As Integer = 0
        For p As Integer = 0 To BtF.Length - 1
            If LabelTagFontIndex.Tag.ToString = BtF(p).Name Then
                Btn = BtF(p)
                n = p
            End If
        Next
        ' The group bounds are identical to those in LabelFontChange, so a button maps to the same
        ' Undo routine as its Change routine.
        Select Case n
            Case < BtF1.Length
                LabelFontUndo1(n)
            Case < BtF1.Length + BtF2.Length
                n = n - BtF1.Length
                LabelFontUndo2(n)
            Case < BtF1.Length + BtF2.Length + BtF3.Length
                n = n - (BtF1.Length + BtF2.Length)
                LabelFontUndo3(n)
            Case < BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length)
                LabelFontUndo4(n)
            Case < BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length + BtF5.Length
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length)
                LabelFontUndo5(n)
            Case Else
                n = n - (BtF1.Length + BtF2.Length + BtF3.Length + CBX4.Length + BtF5.Length)
                LabelFontUndo6(n)
        End Select

        ' As after a change, BFcun additionally triggers CuneiformChanged.
        If Btn.Name = BFcun.Name Then Call CuneiformChanged()
    End Sub
    Private Sub LabelFontUndo1(ByVal n As Integer)
        Dim LBL As Label = LBF1(n)
        Dim LBx As Label = Me.LBx(n)
        ' The font name comes from BtA1(n).Tag, the same value LabelFontFirstName returns for this
        ' button.
        Dim fnm As String = BtA1(n).Tag.ToString
        Dim tsz As Single = 0.0!
        ' Only the final 9.0 is used, matching the size applied by LabelFontChange1.
        tsz = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)

        LBL.Font = FntT : LBL.Refresh()
        LBx.Font = FntT : LBx.Refresh()
    End Sub
    Private Sub LabelFontUndo2(ByVal n As Integer)
        Dim LBL As Label = LBF2(n)
        Dim LBk As Label = Me.LBk(n)
        Dim fnm As String = BtA2(n).Tag.ToString
        Dim tsz As Single = 0.0!
        tsz = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        LBL.Font = FntT : LBL.Refresh()
        LBk.Font = FntT : LBk.Refresh()
    End Sub
    ''' <summary>
    ''' After restoring the label, the same name dispatch as in LabelFontChange3 carries the
    ''' restored family to the script's controls. The hieroglyph routine again receives fnm
    ''' directly.
    ''' </summary>
    Private Sub LabelFontUndo3(ByVal n As Integer)
        Dim LBL As Label = LBF3(n)
        Dim fnm As String = BtA3(n).Tag.ToString
        Dim tsz As Single = 0.0!
        tsz = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)

        LBL.Font = FntT : LBL.Refresh()

        Dim LBLnm As String = LBL.Name
        If LBLnm = LBrom.Name Then
            Call Roman_FontSet()
        ElseIf LBLnm = LBgrA.Name Then
            Call GrAttic_FontSet()
        ElseIf LBLnm = LBgrI.Name Then
            Call GrIonia_FontSet()
        ElseIf LBLnm = LBgrg.Name Then
            Call Georgia_FontSet()
        ElseIf LBLnm = LBarm.Name Then
            Call Armenia_FontSet()
        ElseIf LBLnm = LBcyr.Name Then
            Call Cyrillc_FontSet()
        ElseIf LBLnm = LBgla.Name Then
            Call Glagoli_FontSet()
        ElseIf LBLnm = LBheb.Name Then
            Call Hebrew_FontSet()
        ElseIf LBLnm = LBabj.Name Then
            Call Abjad_FontSet()
        ElseIf LBLnm = LBhie.Name Then
            Call EgyHie_FontSet(fnm)
        ElseIf LBLnm = LBkpd.Name Then
            Call Katapaya_FontSet()
        End If
    End Sub
    ''' <summary>
    ''' Restores the combo box font from BtA4(n).Tag, italic when RBs1 is checked.
    ''' </summary>
    Private Sub LabelFontUndo4(ByVal n As Integer)
        Dim CBL As ComboBox = CBX4(n)
        Dim fnm As String = BtA4(n).Tag.ToString
        Dim tsz As Single = 0.0!
        tsz = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        CBL.Font = FntT : CBL.Refresh()

    End Sub
    ''' <summary>
    ''' Restores only the LBF5 label from BtA5(n).Tag.
    ''' </summary>
    Private Sub LabelFontUndo5(ByVal n As Integer)
        Dim LBL As Label = LBF5(n)
        Dim fnm As String = BtA5(n).Tag.ToString
        Dim tsz As Single = 0.0!
        tsz = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        LBL.Font = FntT : LBL.Refresh()

    End Sub
    ''' <summary>
    ''' Restores only the LBF6 label from BtA6(n).Tag.
    ''' </summary>
    Private Sub LabelFontUndo6(ByVal n As Integer)
        Dim LBL As Label = LBF6(n)
        Dim fnm As String = BtA6(n).Tag.ToString
        Dim tsz As Single = 0.0!
        tsz = 9.0!
        Dim sty As FontStyle
        If RBs1.Checked Then
            sty = FontStyle.Italic
        Else
            sty = FontStyle.Regular
        End If
        Dim FntT As Font = New System.Drawing.Font(fnm, tsz, sty)
        LBL.Font = FntT : LBL.Refresh()
    End Sub
    Private Sub RBroS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        RBrz2.MouseLeave, RBrz1.MouseLeave, RBrz0.MouseLeave, RBrx6.MouseLeave, RBrx3.MouseLeave, _
        RBrx2.MouseLeave, RBrx5.MouseLeave, RBrt0.MouseLeave, RBrt2.MouseLeave, RBrt4.MouseLeave, RBrt1.MouseLeave, _
        RBrt3.MouseLeave, RBrt5.MouseLeave, RBrt6.MouseLeave, RBrt7.MouseLeave, RBrx0.MouseLeave, RBrx7.MouseLeave, _
        RBrx8.MouseLeave, RBrx1.MouseLeave, RBrx4.MouseLeave, RBrg0.MouseLeave, RBrg1.MouseLeave, RBrg2.MouseLeave, _
        RBro0.MouseLeave, RBro1.MouseLeave, RBro2.MouseLeave, RBro3.MouseLeave, RBro4.MouseLeave

        ' Leaving any Roman radio button hides the custom tooltip.
        Call DialogToolTipHide()

    End Sub
    Private Sub RBroS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        RBrz2.MouseEnter, RBrz1.MouseEnter, RBrz0.MouseEnter, RBrx6.MouseEnter, RBrx3.MouseEnter, _
        RBrx2.MouseEnter, RBrx5.MouseEnter, RBrt0.MouseEnter, RBrt2.MouseEnter, RBrt4.MouseEnter, RBrt1.MouseEnter, _
        RBrt3.MouseEnter, RBrt5.MouseEnter, RBrt6.MouseEnter, RBrt7.MouseEnter, RBrx0.MouseEnter, RBrx7.MouseEnter, _
        RBrx8.MouseEnter, RBrx1.MouseEnter, RBrx4.MouseEnter, RBrg0.MouseEnter, RBrg1.MouseEnter, RBrg2.MouseEnter, _
        RBro0.MouseEnter, RBro1.MouseEnter, RBro2.MouseEnter, RBro3.MouseEnter, RBro4.MouseEnter

        ' Every handled control is a RadioButton. Its own font and colours are stored in the
        ' shared ToolTip fields before DialogToolTipShow is called with both ToolTip texts and the
        ' Tag text.
        Dim RB As RadioButton = sender
        ToolTipFont = RB.Font
        ToolTipCLRB = RB.BackColor
        ToolTipCLRF = RB.ForeColor
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))

    End Sub
    Private Sub CBroS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        CbxRoman4.MouseLeave

        ' Leaving CbxRoman4 hides the tooltip, as for the Roman radio buttons.
        Call DialogToolTipHide()

    End Sub
    Private Sub CBroS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        CbxRoman4.MouseEnter

        Dim RB As CheckBox = sender
        ' The check box puts LBrom's font in ToolTipFont rather than its own.
        ToolTipFont = LBrom.Font
        ToolTipCLRB = RB.BackColor
        ToolTipCLRF = RB.ForeColor
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    Private Sub RBgrA_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        RBgA0.MouseLeave, RBgA1.MouseLeave, RBgAd.MouseLeave, RBgAc.MouseLeave, RBgAh.MouseLeave, RBgAg.MouseLeave, _
        RBgAn.MouseLeave, RBgAm.MouseLeave, _
        RBgAb.MouseLeave, RBgAa.MouseLeave, RBgAf.MouseLeave, RBgAe.MouseLeave, RBgAk.MouseLeave, RBgAj.MouseLeave, _
        RBgAl.MouseLeave, RBgAi.MouseLeave, RBgAo.MouseLeave, RBgAp.MouseLeave, RBgAq.MouseLeave

        Call DialogToolTipHide()

    End Sub
    Private Sub RBgrA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        RBgA0.MouseEnter, RBgA1.MouseEnter, RBgAd.MouseEnter, RBgAc.MouseEnter, RBgAh.MouseEnter, RBgAg.MouseEnter, _
        RBgAn.MouseEnter, RBgAm.MouseEnter, _
        RBgAb.MouseEnter, RBgAa.MouseEnter, RBgAf.MouseEnter, RBgAe.MouseEnter, RBgAk.MouseEnter, RBgAj.MouseEnter, _
        RBgAl.MouseEnter, RBgAi.MouseEnter, RBgAo.MouseEnter, RBgAp.MouseEnter, RBgAq.MouseEnter

        Dim RB As RadioButton = sender
        ' Attic buttons use LBgrA's font for the tooltip, whereas the Roman handler uses each
        ' button's own font.
        ToolTipFont = LBgrA.Font
        ToolTipCLRB = RB.BackColor
        ToolTipCLRF = RB.ForeColor
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), CStr(sender.tag))
    End Sub
    Private Sub RBgrI_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        RBg31.MouseLeave, RBg30.MouseLeave, _
        RBg13.MouseLeave, RBg11.MouseLeave, RBg12.MouseLeave, RBg10.MouseLeave, RBg21.MouseLeave, RBg20.MouseLeave, _
        RBg41.MouseLeave, RBg40.MouseLeave, RBgI1.MouseLeave, RBgI0.MouseLeave, RBgt1.MouseLeave, RBgt0.MouseLeave, _
        RBgI2.MouseLeave, RBgI3.MouseLeave, RBg50.MouseLeave, RBg51.MouseLeave, RBgI4.MouseLeave, _
        RBg14.MouseLeave

        ' Leaving an Ionic radio button hides the tooltip, as for the other scripts.
        Call DialogToolTipHide()

    End Sub
End Class
