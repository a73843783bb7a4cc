' Right or middle presses on the script sample labels open the shared DialogFont form next to the
' pointer, set up for one script's font. Each handler below runs the same steps in order. It hides
' the dialog tooltip and drops the event if the left button is down. It then stores the script's
' BF control name and its LB label's current font name in the Tag properties of LabelTagFontIndex
' and LabelTagFontName, copies that label's back color to DialogFont's panel and preselects the
' matching font in DialogFont.ComboBox1. Finally it places, shows and activates DialogFont. The
' two Tag values are written before DialogFont is shown, so they already hold the chosen script's
' values when it appears, and every label in a Handles group maps to the same BF/LB pair.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three labels share this handler, and whichever one is pressed, the font data comes from
    ''' BFgrA and LBgrA, so the sender does not change the result.
    ''' </summary>
    Private Sub LabelGreekAtticS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGreekAttic.MouseDown, LabelGreekAttic1.MouseDown, LabelGreekAttic2.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelGreekAttic

        ' The tooltip is hidden before the button test, so even a left press that is otherwise
        ' ignored still dismisses it.
        DialogToolTipHide()

        ' This reads the form-wide MouseButtons state at the time of the event rather than
        ' e.Button. If the left button is held, even together with the right one, the handler
        ' stops here, so only presses without the left button reach the font dialog.
        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        ' Only the Name string of BFgrA is stored, not the control itself, and the font name is a
        ' snapshot of LBgrA's font at this moment.
        LabelTagFontIndex.Tag = BFgrA.Name
        LabelTagFontName.Tag = LBgrA.Font.Name
        ' DialogFont's panel takes the sample label's background color, so both show the same
        ' color while the dialog is open.
        DialogFont.TableLayoutPanel1.BackColor = LBgrA.BackColor
        Dim I As Integer
        ' This is a linear scan over every combo entry, and with an empty list the body never
        ' runs. If no entry equals the font name, SelectedIndex keeps its previous value. If the
        ' name appears more than once, the last match wins because the loop never exits early.
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBgrA.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        ' MousePosition is in screen coordinates, the same space Location uses for a top-level
        ' form. Subtracting 20 from each axis puts the dialog's corner up and to the left of the
        ' pointer, so a press at (500, 300) places DialogFont at (480, 280) and the pointer lands
        ' over the dialog. There is no clamping, so a press at (10, 5) gives (-10, -15).
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        ' Setting Visible shows DialogFont modelessly, so this form stays usable. Activate then
        ' brings it to the front and focuses it, even if it was already visible behind other
        ' windows.
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub


    ''' <summary>
    ''' Seven labels are wired here, and all of them read from BFgrI and LBgrI.
    ''' </summary>
    Private Sub LabelGreekIonianS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGreekIonian.MouseDown, LabelGreekIonian1.MouseDown, LabelGreekIonian2.MouseDown, LabelGreekIonian3.MouseDown, LabelGreekIonian4.MouseDown, LabelGreekIonian5.MouseDown, LabelGreekIonian6.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelGreekIonian

        DialogToolTipHide()

        ' This is the same left-button guard as above, and it runs after the tooltip is hidden.
        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        ' Both tags are overwritten on every qualifying press, so they hold only the most recently
        ' chosen script's values.
        LabelTagFontIndex.Tag = BFgrI.Name
        LabelTagFontName.Tag = LBgrI.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBgrI.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            ' Each item is compared with the label's current font name. If the font is absent from
            ' the list, the combo keeps the selection left over from a previous script.
            If DialogFont.ComboBox1.Items(I) = LBgrI.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub


    ''' <summary>
    ''' The two labels LabelCopticC1 and LabelCopticC2 use the pair BFcpt and LBcpt.
    ''' LabelCopticEpact has its own handler with a different pair.
    ''' </summary>
    Private Sub LabelCopticScriptS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCopticC1.MouseDown, LabelCopticC2.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelCopticC1
        ' BFcpt
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        ' BFcpt here differs from BFcpE in the epact handler, so the two label groups write
        ' different names into LabelTagFontIndex.Tag.
        LabelTagFontIndex.Tag = BFcpt.Name
        LabelTagFontName.Tag = LBcpt.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBcpt.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBcpt.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' This handler serves the single label LabelCopticEpact and reads from BFcpE and LBcpE.
    ''' </summary>
    Private Sub LabelCopticEpactS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCopticEpact.MouseDown
        Dim LL As Label = DirectCast(sender, Label) ' LabelCopticEpact

        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFcpE.Name
        LabelTagFontName.Tag = LBcpE.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBcpE.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBcpE.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        ' The same 20-pixel offset as in every handler keeps the pointer inside the dialog's
        ' top-left area when it opens.
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Only LabelGothic1 is wired here. The data comes from BFgth and LBgth.
    ''' </summary>
    Private Sub LabelGothicS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGothic1.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelGothic1
        ' BFgth
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        ' LabelTagFontIndex.Tag receives the name of BFgth, and LabelTagFontName.Tag receives the
        ' current font name of LBgth.
        LabelTagFontIndex.Tag = BFgth.Name
        LabelTagFontName.Tag = LBgth.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBgth.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBgth.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' LabelGeorgian1 and LabelGeorgian2 both map to BFgrg and LBgrg.
    ''' </summary>
    Private Sub LabelGeorgianS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGeorgian1.MouseDown, LabelGeorgian2.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelGeorgian1
        ' BFgrg
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFgrg.Name
        LabelTagFontName.Tag = LBgrg.Font.Name
        ' The panel color follows LBgrg's BackColor as it is at press time.
        DialogFont.TableLayoutPanel1.BackColor = LBgrg.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBgrg.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' LabelArmenian1 and LabelArmenian2 share this handler and read from BFarm and LBarm.
    ''' </summary>
    Private Sub LabelArmenianS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelArmenian1.MouseDown, LabelArmenian2.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelArmenian1
        'BFarm
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFarm.Name
        LabelTagFontName.Tag = LBarm.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBarm.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            ' The match is a whole-value equality test between the combo item and the font name,
            ' not a prefix or partial match.
            If DialogFont.ComboBox1.Items(I) = LBarm.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Four Cyrillic labels are wired to one handler and all use BFcyr and LBcyr.
    ''' </summary>
    Private Sub LabelCyrillicS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCyrillic1.MouseDown, LabelCyrillic2.MouseDown, LabelCyrillic3.MouseDown, LabelCyrillic4.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelCyrillic
        'BFcyr
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFcyr.Name
        LabelTagFontName.Tag = LBcyr.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBcyr.BackColor
        Dim I As Integer
        ' When the combo list is empty, Count - 1 is -1, so the loop does nothing and the
        ' selection is left unchanged.
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBcyr.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Only LabelGlagolitic is wired here, with BFgla and LBgla as its source.
    ''' </summary>
    Private Sub LabelGlagoliticS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGlagolitic.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelGlagolitic
        'BFgla
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFgla.Name
        LabelTagFontName.Tag = LBgla.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBgla.BackColor
        Dim I As Integer
        ' Every entry is visited even after a match is found, so a duplicate font name later in
        ' the list replaces an earlier selection.
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBgla.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Only LabelGeez1 is wired here, with BFgez and LBgez as its source.
    ''' </summary>
    Private Sub LabelGeezS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGeez1.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelGeez1
        'BFgez
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFgez.Name
        LabelTagFontName.Tag = LBgez.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBgez.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBgez.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        ' The offset is applied to a copy of MousePosition, so the position the pointer reports
        ' does not change.
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Three Hebrew labels share BFheb and LBheb.
    ''' </summary>
    Private Sub LabelHebrewS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelHebrew1.MouseDown, LabelHebrew2.MouseDown, LabelHebrew3.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelHebrew1
        'BFheb
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        ' The tags are written before DialogFont becomes visible, so they are already set when it
        ' opens.
        LabelTagFontIndex.Tag = BFheb.Name
        LabelTagFontName.Tag = LBheb.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBheb.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBheb.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Four Abjad labels share BFabj and LBabj.
    ''' </summary>
    Private Sub LabelAbjadS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelAbjad1.MouseDown, LabelAbjad2.MouseDown, LabelAbjad3.MouseDown, LabelAbjad4.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelAbjad1
        'BFabj
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFabj.Name
        LabelTagFontName.Tag = LBabj.Font.Name
        ' DialogFont's TableLayoutPanel1 is recolored on every qualifying press, so its color
        ' always matches the last chosen script.
        DialogFont.TableLayoutPanel1.BackColor = LBabj.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBabj.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Three Braille labels share BFbri and LBbri.
    ''' </summary>
    Private Sub LabelBrailleS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelBraille1.MouseDown, LabelBraille2.MouseDown, LabelBraille3.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelBraille1
        'BFbri
        DialogToolTipHide()

        ' A press that includes the left button returns here, so right or middle presses are the
        ' only way to reach the font dialog from these labels.
        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFbri.Name
        LabelTagFontName.Tag = LBbri.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBbri.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBbri.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub


    ''' <summary>
    ''' Five labels, LabelHieroglyphs0 to LabelHieroglyphs4, all map to BFhie and LBhie.
    ''' </summary>
    Private Sub LabelHieroglyphS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelHieroglyphs0.MouseDown, LabelHieroglyphs1.MouseDown, LabelHieroglyphs2.MouseDown, LabelHieroglyphs3.MouseDown, LabelHieroglyphs4.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelHieroglyphs0
        'BFhie
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFhie.Name
        LabelTagFontName.Tag = LBhie.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBhie.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBhie.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        ' DialogFont is repositioned on every press, even if it is already open, so it jumps to
        ' the new pointer location.
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' LabelEgyptians1 and LabelEgyptians2 share BFegy and LBegy.
    ''' </summary>
    Private Sub LabelEgyptianS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelEgyptians1.MouseDown, LabelEgyptians2.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelEgyptians1
        'BFegy
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        ' The Name of BFegy goes into LabelTagFontIndex.Tag, and LBegy's font name goes into
        ' LabelTagFontName.Tag.
        LabelTagFontIndex.Tag = BFegy.Name
        LabelTagFontName.Tag = LBegy.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBegy.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBegy.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' LabelRumi1 and LabelRumi2 share BFrum and LBrum.
    ''' </summary>
    Private Sub LabelRumiS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelRumi1.MouseDown, LabelRumi2.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelRumi1
        ' BFrum
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFrum.Name
        LabelTagFontName.Tag = LBrum.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBrum.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            ' The combo is preselected only when an entry equals LBrum's current font name.
            If DialogFont.ComboBox1.Items(I) = LBrum.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Four cuneiform labels are wired here, and all four map to BFcun and LBcun.
    ''' </summary>
    Private Sub LabelCuneiformS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCuneiforms2.MouseDown, LabelCuneiforms4.MouseDown, LabelCuneiforms1.MouseDown, LabelCuneiforms3.MouseDown
        Dim LL As Label = DirectCast(sender, Label) ' LabelCuneiforms2
        'BFcun
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFcun.Name
        LabelTagFontName.Tag = LBcun.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBcun.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBcun.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        ' A press at (200, 150) places DialogFont at (180, 130).
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' LabelOldArabians1 and LabelOldArabians2 share BFoab and LBoab.
    ''' </summary>
    Private Sub LabelOldArabianS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelOldArabians1.MouseDown, LabelOldArabians2.MouseDown
        Dim LL As Label = DirectCast(sender, Label) 'LabelOldArabians1
        'BFoab
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        ' Later presses on other scripts overwrite these tag values.
        LabelTagFontIndex.Tag = BFoab.Name
        LabelTagFontName.Tag = LBoab.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBoab.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBoab.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

    ''' <summary>
    ''' Three Levantine labels share BFlev and LBlev, following the same steps as the handlers
    ''' above.
    ''' </summary>
    Private Sub LabelLevantineS_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelLevantines1.MouseDown, LabelLevantines2.MouseDown, LabelLevantines3.MouseDown
        Dim LL As Label = DirectCast(sender, Label) ' LabelLevantines1
        'BFlev
        DialogToolTipHide()

        If (MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            Return
        End If

        LabelTagFontIndex.Tag = BFlev.Name
        LabelTagFontName.Tag = LBlev.Font.Name
        DialogFont.TableLayoutPanel1.BackColor = LBlev.BackColor
        Dim I As Integer
        For I = 0 To DialogFont.ComboBox1.Items.Count - 1
            If DialogFont.ComboBox1.Items(I) = LBlev.Font.Name Then
                DialogFont.ComboBox1.SelectedIndex = I
            End If
        Next
        Dim P As Point = MousePosition
        P.X -= 20
        P.Y -= 20
        DialogFont.Location = P
        ' If DialogFont is already visible, setting Visible again has no effect, and Activate
        ' still brings it to the front.
        DialogFont.Visible = True
        DialogFont.Activate()

    End Sub

End Class
