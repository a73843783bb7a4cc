' Opens the shared DialogFont window when a numeral sample label is pressed with a non-left
' button, and turns a plain number string into display text in a chosen numeral system. Each mouse
' handler stores one BF control name and the font of its matching LB label in the Tags of two
' marker labels. It then preselects that font in DialogFont's combo box and shows the dialog under
' the cursor. SyoGenGo reads per-page settings from the iRBxw, iRBxL, iRBxc and iRBxp arrays,
' groups the integer digits, adds the fraction, places the minus sign and currency text, and
' finally swaps ASCII digits for the chosen digit set. Its intermediate choices live in class
' fields, so each call overwrites what the previous one left, except txER, which it only ever sets
' to "E".
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    Private xCBL As String
    ''' <summary>
    ''' Digit strings for the current digit set, indexed 0 to 9 by the final replacement loop in
    ''' SyoGenGo.
    ''' </summary>
    Private vRBxL() As String
    ''' <summary>
    ''' Group separator placed between digit groups; chosen from the wRBxp code.
    ''' </summary>
    Private vSPL As String
    ''' <summary>
    ''' Decimal mark placed before the fraction digits; chosen from the wRBxp code.
    ''' </summary>
    Private vDPT As String
    ''' <summary>
    ''' Currency text, with vCsw giving its side and spacing (L0, L1, R0, R1) and vMsw how it
    ''' combines with the minus; mode 0 clears all three.
    ''' </summary>
    Private vCSN As String
    Private vCsw As String
    Private vMsw As String
    ''' <summary>
    ''' Fixed fraction length: 0 keeps the fraction as typed, a positive value pads or cuts it to
    ''' that many digits.
    ''' </summary>
    Private vDGs As Integer
    ''' <summary>
    ''' Per-call codes as text: digit set index, grouping style and separator pair.
    ''' </summary>
    Private wRBxL As String
    Private wRBxc As String
    Private wRBxp As String
    ''' <summary>
    ''' Set to "E" when fraction digits are dropped or cut; SyoGenGo never clears it.
    ''' </summary>
    Private txER As String

    ''' <summary>
    ''' Left presses fall into the empty branch and do nothing; any other button opens DialogFont
    ''' set up for LBbrh. The test reads the form's live MouseButtons state, not e.Button.
    ''' </summary>
    Private Sub LabelBrahmiS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelBrahmi.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            ' Each handler here overwrites both Tags, so they describe the label pressed last. The
            ' loop below selects the combo entry equal to the font name, and keeps the old
            ' selection if none matches.
            LabelTagFontIndex.Tag = BFbrh.Name
            LabelTagFontName.Tag = LBbrh.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBbrh.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBbrh.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            ' Moving the point 20 pixels up and left puts the dialog's corner just past the
            ' pointer, so the dialog opens under the cursor.
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the LabelBrahmi handler, for the five Aryabhata labels, using BFary and LBary.
    ''' </summary>
    Private Sub LabelAryabhataS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelAryabhata5.MouseDown, LabelAryabhata4.MouseDown, LabelAryabhata3.MouseDown, LabelAryabhata2.MouseDown, LabelAryabhata1.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFary.Name
            LabelTagFontName.Tag = LBary.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBary.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBary.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' Same steps for the Katapayadi labels and the LBkt digit labels (LBkt3 is not in the list),
    ''' using BFkpd and LBkpd.
    ''' </summary>
    Private Sub LabelKatapayadiS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelKatapayadi1.MouseDown, LabelKatapayadi2.MouseDown, LabelKatapayadi3.MouseDown, LBkt0.MouseDown, LBkt1.MouseDown, LBkt2.MouseDown, LBkt4.MouseDown, LBkt5.MouseDown, LBkt6.MouseDown, LBkt7.MouseDown, LBkt8.MouseDown, LBkt9.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFkpd.Name
            LabelTagFontName.Tag = LBkpd.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBkpd.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBkpd.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' Same steps for both Dravidians labels, using BFdra and LBdra.
    ''' </summary>
    Private Sub LabelDravidiansS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelDravidians1.MouseDown, LabelDravidians2.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFdra.Name
            LabelTagFontName.Tag = LBdra.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBdra.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBdra.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' Same steps for LabelCountingRodsNum1, using BFcrd and LBcrd.
    ''' </summary>
    Private Sub LabelCountingRodsNumS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelCountingRodsNum1.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFcrd.Name
            LabelTagFontName.Tag = LBcrd.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBcrd.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBcrd.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' Same steps for both Maya labels, using BFmay and LBmay, with one extra call at the end.
    ''' </summary>
    Private Sub LabelMayaS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelMaya1.MouseDown, LabelMaya2.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFmay.Name
            LabelTagFontName.Tag = LBmay.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBmay.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBmay.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
            ' Runs only after DialogFont is shown and active, and only for the Maya labels.
            MayaButtonTooltipSETTING()
        End If
    End Sub
    ''' <summary>
    ''' Same steps for LabelEtruscans, using BFetr and LBetr.
    ''' </summary>
    Private Sub LabelEtruscanS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelEtruscans.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFetr.Name
            LabelTagFontName.Tag = LBetr.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBetr.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBetr.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' Same steps for LabelEnglish1, using BFeg1 and LBeg1.
    ''' </summary>
    Private Sub LabelEnglish1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelEnglish1.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFeg1.Name
            LabelTagFontName.Tag = LBeg1.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBeg1.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBeg1.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' Same steps for LabelEnglish2, using BFeg2 and LBeg2.
    ''' </summary>
    Private Sub LabelEnglish2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelEnglish2.MouseDown
        Dim tLBL As Label = CType(sender, Label)
        DialogToolTipHide()
        If (MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
        Else
            LabelTagFontIndex.Tag = BFeg2.Name
            LabelTagFontName.Tag = LBeg2.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBeg2.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBeg2.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim Pt As Point = MousePosition
            Pt.X = Pt.X - 20
            Pt.Y = Pt.Y - 20
            DialogFont.Location = Pt
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub


    ''' <summary>
    ''' Writes into out a display form of inn, a string of ASCII digits with an optional minus and
    ''' dot, such as "-1234567.5". Every step works on characters, not numbers, so the integer part
    ''' is never rounded and fraction digits are cut rather than rounded.
    ''' </summary>
    Private Sub SyoGenGo(ByVal page As Integer, ByVal inn As String, ByRef out As String)

        xCBL = iCBxL(page)
        ' vDGs is reset to 0 before CultureNumPattern runs, so 0 is the default unless that call
        ' changes it.
        vDGs = 0

        ' Mode 0 clears the currency text and placement codes, so no symbol is added and the minus
        ' goes on the left. Modes 1 to 3 pass the mode as text to CultureNumPattern. Modes 2 and 3
        ' force digit set "0" and do not assign wRBxc or wRBxp here, so those keep whatever they
        ' hold when this Select ends.
        Select Case iRBxw(page)
            Case 0
                vCSN = "" : vCsw = "" : vMsw = ""
                wRBxL = iRBxL(page).ToString
                wRBxc = iRBxc(page).ToString
                wRBxp = iRBxp(page).ToString
            Case 1
                CultureNumPattern(iRBxw(page).ToString)
                wRBxL = iRBxL(page).ToString
                wRBxc = iRBxc(page).ToString
                wRBxp = iRBxp(page).ToString
            Case 2
                CultureNumPattern(iRBxw(page).ToString)
                wRBxL = "0"
            Case 3
                CultureNumPattern(iRBxw(page).ToString)
                wRBxL = "0"
        End Select

        Dim wCBxL, wMSN As String
        Dim GPX As Int32
        Dim p, DPIX As Int32
        Dim f1, f2 As String
        Dim f3 As String
        Dim GDgs, Gip, GDix As Int32
        Dim rbn, rAn As String
        Dim q As Integer
        ' Teng has room for 66 digit sets (0 to 65), which Form1.SyoGengoDigits fills; GBRL is "1"
        ' when CheckBoxGaiji is checked.
        Dim Teng(65)() As String
        Dim GBRL As String
        GBRL = ""
        If CheckBoxGaiji.Checked = True Then
            GBRL = "1"
        End If
        Form1.SyoGengoDigits(Teng, GBRL)

        ' The text index wRBxL is converted to an integer here. The chosen set needs entries 0 to
        ' 9, because the last loop reads all ten.
        vRBxL = Teng(wRBxL)

        ' Codes outside 0 to 10 leave vSPL and vDPT as the previous call set them.
        Select Case CInt(wRBxp)
            Case 0
                vSPL = ","
                vDPT = "."
            Case 1
                vSPL = "."
                vDPT = ","
            Case 2
                vSPL = " "
                vDPT = ","
            Case 3
                vSPL = "'"
                vDPT = "."
            Case 4
                vSPL = "٬" : vDPT = "٫"
            Case 5
                vSPL = " " : vDPT = "-"
            Case 6
                vSPL = " " : vDPT = "."
            Case 7
                vSPL = " " : vDPT = ";"
            Case 8
                vSPL = "," : vDPT = "/"
            Case 9
                vSPL = "、" : vDPT = "・"
            Case 10
                vSPL = " " : vDPT = "/"
        End Select

        wMSN = ""
        ' Every "-" is removed, not only a leading one. GPX records that one was present, for the
        ' parentheses in mode K.
        GPX = inn.IndexOf("-")
        If GPX <> -1 Then
            wMSN = "-"
            inn = inn.Replace("-", "")
        End If

        f1 = ""
        f3 = ""
        ' The string is split at the first dot: "1234.56" gives f1 "1234" and f3 "56". Any later
        ' dot stays inside f3.
        DPIX = inn.IndexOf(".")
        If DPIX < 0 Then
            f1 = inn
            f3 = ""
        Else
            f1 = inn.Substring(0, DPIX)
            f3 = inn.Substring(DPIX + 1, inn.Length - DPIX - 1)
        End If
        '整数
        wCBxL = vSPL
        rAn = vDPT
        GDgs = 3
        GDix = 0
        f2 = ""

        Select Case wRBxc
            Case "0", "1", "2", "7"
                Select Case wRBxc
                    Case "0" : GDgs = 3
                    Case "1" : GDgs = 4
                    Case "2" : GDgs = 6
                    Case "7" : GDgs = 2
                End Select

                ' Uniform groups counted from the right. For "1234567" with 3, f2 starts as "567"
                ' and GDix as 4.
                If f1.Length <= GDgs Then
                    f2 = f1
                Else
                    f2 = f1.Substring(f1.Length - GDgs, GDgs)
                    GDix = f1.Length - GDgs
                    ' The loop takes full groups while one fits; p=1 adds "234", giving "234,567"
                    ' and GDix 1. A short leftmost group leaves GDix between 1 and GDgs-1, and the
                    ' next step adds it as a prefix, giving "1,234,567". For "1234" the start
                    ' value -2 is below 0, so the loop never runs and GDix stays 1.
                    For p = f1.Length - GDgs * 2 To 0 Step -GDgs
                        f2 = f1.Substring(p, GDgs) & wCBxL & f2
                        GDix = p
                    Next
                    If GDix > 0 And GDix < GDgs Then
                        f2 = f1.Substring(0, GDix) & wCBxL & f2
                    End If
                End If
            ' Only one separator, before the last three digits: "1234567" gives "1234,567".
            Case "3"
                If f1.Length <= 3 Then
                    f2 = f1
                Else
                    f2 = f1.Substring(0, f1.Length - 3) & wCBxL & f1.Substring(f1.Length - 3, 3)
                End If
            ' No grouping; the integer digits are kept as they are.
            Case "4"
                f2 = f1
            Case "5"
                ' The last three digits first, then pairs to their left. "1234567": f2 "567", GDix
                ' 4, then "34,567" with GDix 2. Since 2-2 is below 1 the loop stops, and "12" is
                ' added in front, giving "12,34,567".
                If f1.Length <= 3 Then
                    f2 = f1
                Else
                    f2 = f1.Substring(f1.Length - 3, 3)
                    GDix = f1.Length - 3
                    Do
                        ' The loop stops once two or fewer digits remain, so the prefix step
                        ' handles the leftmost block of one or two digits.
                        If (GDix - 2) < 1 Then Exit Do
                        GDix = GDix - 2
                        f2 = f1.Substring(GDix, 2) & wCBxL & f2
                    Loop While GDix >= 1
                    If GDix > 0 Then
                        f2 = f1.Substring(0, GDix) & wCBxL & f2
                    End If
                End If
            ' Left of the last three digits the groups cycle 2, 2, 3. "123456789012" becomes
            ' "12,345,67,89,012": 012, then 89, 67 and 345, with the leftover 12 as the prefix.
            Case "6"
                If f1.Length <= 3 Then
                    f2 = f1
                Else
                    f2 = f1.Substring(f1.Length - 3, 3)
                    GDix = f1.Length - 3
                    Do
                        If (GDix - 2) < 1 Then Exit Do
                        GDix = GDix - 2
                        f2 = f1.Substring(GDix, 2) & wCBxL & f2
                        If (GDix - 2) < 1 Then Exit Do
                        GDix = GDix - 2
                        f2 = f1.Substring(GDix, 2) & wCBxL & f2
                        If (GDix - 3) < 1 Then Exit Do
                        GDix = GDix - 3
                        f2 = f1.Substring(GDix, 3) & wCBxL & f2
                    Loop While GDix >= 1
                    If GDix > 0 Then
                        f2 = f1.Substring(0, GDix) & wCBxL & f2
                    End If
                End If
        End Select
        '小数

        Dim Rrbn1, Rrbn2 As String
        Rrbn1 = ""
        Rrbn2 = ""
        ' Without a fraction, vDGs 0 returns the grouped integer as it is. vDGs 2 with input "12"
        ' gives "12" & vDPT & "00".
        If f3 = "" Then
            If vDGs = 0 Then
                Rrbn1 = f2
            Else
                rbn = ""
                For q = 0 To vDGs - 1
                    rbn = rbn & "0"
                Next
                Rrbn1 = f2 & rAn & rbn
            End If
        Else
            If vDGs = 0 Then
                ' With vDGs 0, a fraction is kept only in modes 0 and 1. Modes 2 and 3 drop it and
                ' flag txER.
                If iRBxw(page) < 2 Then
                    Rrbn1 = f2 & rAn & f3
                Else
                    Rrbn1 = f2
                    txER = "E"
                End If
            Else
                ' With vDGs 2, "12345" is cut to "12" and flags txER, while "5" is padded to "50".
                ' Cutting truncates, so "999" is not rounded up.
                If f3.Length > vDGs Then
                    Rrbn2 = f3.Substring(0, vDGs)
                    Rrbn1 = f2 & rAn & Rrbn2
                    txER = "E"
                Else
                    rbn = ""
                    For q = 0 To vDGs - f3.Length - 1
                        rbn = rbn & "0"
                    Next
                    Rrbn1 = f2 & rAn & f3 & rbn
                End If
            End If
        End If

        ' In mode K the minus sign is never written; a negative input is wrapped in parentheses
        ' instead, after the currency text is placed.
        If vMsw = "K" Then
            If vCsw = "L0" Then
                Rrbn1 = vCSN & Rrbn1
            ElseIf vCsw = "L1" Then
                Rrbn1 = vCSN & " " & Rrbn1
            ElseIf vCsw = "R0" Then
                Rrbn1 = Rrbn1 & vCSN
            ElseIf vCsw = "R1" Then
                Rrbn1 = Rrbn1 & " " & vCSN
            End If
            If GPX <> -1 Then
                Rrbn1 = "(" & Rrbn1 & ")"
            End If
        ElseIf vMsw = "L" Then
            If vCsw = "L0" Then
                Rrbn1 = vCSN & Rrbn1
            ElseIf vCsw = "L1" Then
                Rrbn1 = vCSN & " " & Rrbn1
            ElseIf vCsw = "R0" Then
                Rrbn1 = Rrbn1 & vCSN
            ElseIf vCsw = "R1" Then
                Rrbn1 = Rrbn1 & " " & vCSN
            End If
            Rrbn1 = wMSN & Rrbn1
        ElseIf vMsw = "LC" Then
            If vCsw = "L0" Then
                Rrbn1 = wMSN & vCSN & Rrbn1
            ElseIf vCsw = "L1" Then
                Rrbn1 = wMSN & vCSN & " " & Rrbn1
            ElseIf vCsw = "R0" Then
                Rrbn1 = Rrbn1 & wMSN & vCSN
            ElseIf vCsw = "R1" Then
                Rrbn1 = Rrbn1 & wMSN & " " & vCSN
            End If
        ElseIf vMsw = "CL" Then
            If vCsw = "L0" Then
                Rrbn1 = vCSN & wMSN & Rrbn1
            ElseIf vCsw = "L1" Then
                Rrbn1 = vCSN & " " & wMSN & Rrbn1
            ElseIf vCsw = "R0" Then
                Rrbn1 = Rrbn1 & wMSN & vCSN
            ElseIf vCsw = "R1" Then
                Rrbn1 = Rrbn1 & wMSN & " " & vCSN
            End If
        ElseIf vMsw = "R" Then
            If vCsw = "L0" Then
                Rrbn1 = vCSN & Rrbn1
            ElseIf vCsw = "L1" Then
                Rrbn1 = vCSN & " " & Rrbn1
            ElseIf vCsw = "R0" Then
                Rrbn1 = Rrbn1 & vCSN
            ElseIf vCsw = "R1" Then
                Rrbn1 = Rrbn1 & " " & vCSN
            End If
            Rrbn1 = Rrbn1 & wMSN
        ElseIf vMsw = "RC" Then
            If vCsw = "L0" Then
                Rrbn1 = vCSN & Rrbn1 & wMSN
            ElseIf vCsw = "L1" Then
                Rrbn1 = vCSN & " " & Rrbn1 & wMSN
            ElseIf vCsw = "R0" Then
                Rrbn1 = Rrbn1 & wMSN & vCSN
            ElseIf vCsw = "R1" Then
                Rrbn1 = Rrbn1 & wMSN & " " & vCSN
            End If
        ElseIf vMsw = "CR" Then
            If vCsw = "L0" Then
                Rrbn1 = vCSN & wMSN & Rrbn1
            ElseIf vCsw = "L1" Then
                Rrbn1 = vCSN & " " & wMSN & Rrbn1
            ElseIf vCsw = "R0" Then
                Rrbn1 = Rrbn1 & vCSN & wMSN
            ElseIf vCsw = "R1" Then
                Rrbn1 = Rrbn1 & " " & vCSN & wMSN
            End If
        Else
            Rrbn1 = wMSN & Rrbn1
        End If
        ' Digits are swapped last, after separators and signs are placed, and in order 0 to 9 over
        ' the whole string, vCSN included. A replacement string must not contain an ASCII digit
        ' higher than the one it replaces, or a later pass would rewrite it.
        For Gip = 0 To 9
            Rrbn1 = Rrbn1.Replace(Gip.ToString, vRBxL(Gip))
        Next
        out = Rrbn1

    End Sub


End Class
