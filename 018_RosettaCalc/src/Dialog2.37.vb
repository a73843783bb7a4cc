' Event handlers for a dialog that offers several numeral systems and the options for kanji
' numerals. When the pointer enters a numeral button, the handler copies the button's colors and
' its sample label's font into the shared ToolTipCLRB, ToolTipCLRF and ToolTipFont fields. It then
' builds the second tooltip text and hands both tooltip texts and the button's Tag to
' DialogToolTipShow; leaving the button calls DialogToolTipHide. A press with any button other
' than the left one opens DialogFont at the cursor, with the current font preselected and the
' target recorded in two label Tags. Each kanji radio button recolors itself on every change, but
' it saves its selection through KNJNumbersSaving only after Initialized is set and only when
' CHGbyPG is not set.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets ToolTipFont to family X at 9 points and keeps the current style. G is ByRef, so the
    ''' notes added here change the caller's string. No note is added when G already equals X.
    ''' Otherwise a note says that the example uses font X and its dedicated code. A second note,
    ''' asking the user to change the set font, is added only when the font just created is found
    ''' among the installed families.
    ''' </summary>
    Private Sub FontCheckX(ByRef G As String, ByVal X As String)
        ' The style is read before ToolTipFont is replaced, so a bold or italic tooltip font stays
        ' bold or italic in the new family.
        Dim FSi As FontStyle = ToolTipFont.Style
        ToolTipFont = New Font(X, 9, FSi)
        If G <> X Then
            G = G & vbCrLf & vbCrLf & "※選択により例示には[" & X & "]フォントおよび専用コードを適用中"
            If FontCheckAvailable(ToolTipFont.Name) = True Then
                G = G & vbCrLf & "◆この例示のように表示するには設定フォントを変更します。◆"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scans every installed font family in order and stops at the first family whose Name equals S
    ''' exactly. It returns False when nothing matches, which includes an empty S.
    ''' </summary>
    Private Function FontCheckAvailable(ByVal S As String) As Boolean
        FontCheckAvailable = False
        Dim ifc As New Drawing.Text.InstalledFontCollection()
        Dim ffams() As FontFamily = ifc.Families
        Dim ff As FontFamily
        For Each ff In ffams
            If ff.Name = S Then
                FontCheckAvailable = True
                Exit For
            End If
        Next
    End Function

    Private Sub ButtonWarangCiti_MouseLeave(sender As Object, e As EventArgs) Handles ButtonWarangCiti.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The tooltip colors and font come from the button and its sample label, so the tooltip looks
    ''' like the sample. FoN is read before FontCheckG or FontCheckS runs. When the check box is on,
    ''' only the current font name is passed; when it is off, "Unifont Upper" is passed as well.
    ''' </summary>
    Private Sub ButtonWarangCiti_MouseEnter(sender As Object, e As EventArgs) Handles ButtonWarangCiti.MouseEnter
        Dim BNS As Button = CType(sender, Button)
        ToolTipCLRB = BNS.BackColor
        ToolTipCLRF = BNS.ForeColor
        ToolTipFont = LBwct.Font
        Dim FoN As String = ToolTipFont.Name
        Dim EgL As String = "Unifont Upper"
        If CbxWarangCiti.Checked = True Then
            FontCheckG(FoN)
        Else
            FontCheckS(FoN, EgL)
        End If
        Dim FC As String
        FC = "ワラング・クシティ数字のフォントは、ここを右クリックしても変更できます。"
        ' TT2 starts from the text currently on ToolTip2 and goes through
        ' FontChangerToolTipMessage together with the right-click hint. It is written back with
        ' the current-font line appended, and DialogToolTipShow then reads that new text back from
        ' ToolTip2.
        Dim TT2 As String = ToolTip2.GetToolTip(BNS)
        FontChangerToolTipMessage(FC, TT2)
        ToolTip2.SetToolTip(BNS, TT2 & vbCrLf & "現在の設定フォント：" & FoN)
        ' sender is typed Object, so sender.tag is resolved by late binding. The Tag value is
        ' passed through unchanged as the third argument.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Control.MouseButtons is the button state at the moment of the call, not e.Button. So a press
    ''' counts as a left press whenever the left button is among the held buttons, and a right or
    ''' middle press opens the font dialog.
    ''' </summary>
    Private Sub ButtonWarangCiti_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonWarangCiti.MouseDown
        Dim BNS As Button = CType(sender, Button)
        DialogToolTipHide()
        If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ' 左ボタンが押されていた時は、何もしない
        Else
            ' The name of the target control and its current font name are stored in the Tags of
            ' two labels before DialogFont is shown, so they are set by the time the dialog is
            ' active.
            LabelTagFontIndex.Tag = BFwct.Name
            LabelTagFontName.Tag = LBwct.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBwct.BackColor
            ' No Exit For is used, so the last matching combo item is the one selected. If no item
            ' matches, the combo box keeps whatever selection it had before.
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items.Item(i) = LBwct.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            ' The dialog's top-left corner is placed 20 pixels up and to the left of the cursor,
            ' so the cursor opens inside the dialog. For example, a cursor at (500, 300) puts the
            ' dialog at (480, 280).
            Dim pos As Point = Control.MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            ' Visible is set before Activate, because a hidden form cannot take focus.
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    Private Sub ButtonPahawhHmong_MouseLeave(sender As Object, e As EventArgs) Handles ButtonPahawhHmong.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Follows the same steps as the Warang Citi hover, driven by CbxPahawhHmong and LBphm. The
    ''' appended current-font line reads LBphm.Font.Name again rather than FoN.
    ''' </summary>
    Private Sub ButtonPahawhHmong_MouseEnter(sender As Object, e As EventArgs) Handles ButtonPahawhHmong.MouseEnter
        Dim BNS As Button = CType(sender, Button)
        ToolTipCLRB = BNS.BackColor
        ToolTipCLRF = BNS.ForeColor
        ToolTipFont = LBphm.Font
        Dim FoN As String = ToolTipFont.Name
        Dim EgL As String = "Unifont Upper"
        If CbxPahawhHmong.Checked = True Then
            FontCheckG(FoN)
        Else
            FontCheckS(FoN, EgL)
        End If
        Dim FC As String
        FC = "パハウ・フモン数字のフォントは、ここを右クリックしても変更できます。"
        Dim TT2 As String = ToolTip2.GetToolTip(BNS)
        FontChangerToolTipMessage(FC, TT2)
        ToolTip2.SetToolTip(BNS, TT2 & vbCrLf & "現在の設定フォント：" & LBphm.Font.Name)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Right-click path for the Pahawh Hmong sample. It targets BFphm and LBphm and is otherwise
    ''' identical to the Warang Citi handler.
    ''' </summary>
    Private Sub ButtonPahawhHmong_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonPahawhHmong.MouseDown
        Dim BNS As Button = CType(sender, Button)
        DialogToolTipHide()
        If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ' 左ボタンが押されていた時は、何もしない
        Else
            LabelTagFontIndex.Tag = BFphm.Name
            LabelTagFontName.Tag = LBphm.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBphm.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items.Item(i) = LBphm.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim pos As Point = Control.MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    Private Sub ButtonMendeKikakui_MouseLeave(sender As Object, e As EventArgs) Handles ButtonMendeKikakui.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Mende Kikakui hover, driven by CbxMendeKikakui and LBmnd, with "Unifont Upper" passed as the
    ''' second font when the check box is off.
    ''' </summary>
    Private Sub ButtonMendeKikakui_MouseEnter(sender As Object, e As EventArgs) Handles ButtonMendeKikakui.MouseEnter
        Dim BNS As Button = CType(sender, Button)
        ToolTipCLRB = BNS.BackColor
        ToolTipCLRF = BNS.ForeColor
        ToolTipFont = LBmnd.Font
        Dim FoN As String = ToolTipFont.Name
        Dim EgL As String = "Unifont Upper"
        If CbxMendeKikakui.Checked = True Then
            FontCheckG(FoN)
        Else
            FontCheckS(FoN, EgL)
        End If
        Dim FC As String
        FC = "メンデ数字のフォントは、ここを右クリックしても変更できます。"
        Dim TT2 As String = ToolTip2.GetToolTip(BNS)
        FontChangerToolTipMessage(FC, TT2)
        ToolTip2.SetToolTip(BNS, TT2 & vbCrLf & "現在の設定フォント：" & LBmnd.Font.Name)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Right-click path for the Mende sample, using BFmnd and LBmnd.
    ''' </summary>
    Private Sub ButtonMendeKikakui_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonMendeKikakui.MouseDown
        Dim BNS As Button = CType(sender, Button)
        DialogToolTipHide()
        If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ' 左ボタンが押されていた時は、何もしない
        Else
            LabelTagFontIndex.Tag = BFmnd.Name
            LabelTagFontName.Tag = LBmnd.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBmnd.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items.Item(i) = LBmnd.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim pos As Point = Control.MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    Private Sub ButtonCountingRodsNum_MouseLeave(sender As Object, e As EventArgs) Handles ButtonCountingRodsNum.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Unlike the other numeral buttons, this hover makes no font check. It only sets the tooltip
    ''' colors and font and adds the right-click hint and the current font name.
    ''' </summary>
    Private Sub ButtonCountingRodsNum_MouseEnter(sender As Object, e As EventArgs) Handles ButtonCountingRodsNum.MouseEnter
        Dim BNS As Button = CType(sender, Button)
        ToolTipCLRB = BNS.BackColor
        ToolTipCLRF = BNS.ForeColor
        ToolTipFont = LBcrd.Font
        Dim FC As String
        FC = "算木数字のフォントは、ここを右クリックしても変更できます。"
        Dim TT2 As String = ToolTip2.GetToolTip(BNS)
        FontChangerToolTipMessage(FC, TT2)
        ToolTip2.SetToolTip(BNS, TT2 & vbCrLf & "現在の設定フォント：" & LBcrd.Font.Name)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Right-click path for the counting-rod sample, using BFcrd and LBcrd.
    ''' </summary>
    Private Sub ButtonCountingRodsNum_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonCountingRodsNum.MouseDown
        Dim BNS As Button = CType(sender, Button)
        DialogToolTipHide()
        If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ' 左ボタンが押されていた時は、何もしない
        Else
            LabelTagFontIndex.Tag = BFcrd.Name
            LabelTagFontName.Tag = LBcrd.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBcrd.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items.Item(i) = LBcrd.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim pos As Point = Control.MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    Private Sub ButtonMaya_MouseLeave(sender As Object, e As EventArgs) Handles ButtonMaya.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub ButtonMaya_MouseEnter(sender As Object, e As EventArgs) Handles ButtonMaya.MouseEnter
        Dim BNS As Button = CType(sender, Button)
        ToolTipCLRB = BNS.BackColor
        ToolTipCLRF = BNS.ForeColor
        ToolTipFont = LBmay.Font
        ' CRS takes the text of the first checked button in RBma and stays empty when none is
        ' checked. MayaFnm then turns that text into the font name FoLO.
        Dim CRS As String = ""
        For i As Integer = 0 To RBma.Length - 1
            If RBma(i).Checked = True Then
                CRS = RBma(i).Text
                Exit For
            End If
        Next
        Dim FoN As String = ToolTipFont.Name
        Dim FoLO As String = MayaFnm(CRS)
        ' With RBmay6 checked, FontCheckAvailable is called and its result is not used. With
        ' RBmay4 or RBmay5 checked, only the current name goes to FontCheckG. In every other case
        ' FoLO goes to FontCheckS as the second font.
        If RBmay6.Checked = True Then
            FontCheckAvailable(FoN)
        ElseIf (RBmay4.Checked = True) Or (RBmay5.Checked = True) Then
            FontCheckG(FoN)
        Else
            FontCheckS(FoN, FoLO)
        End If
        MayaButtonTooltipSETTING()
        ' The Tag is rebuilt on every hover, after MayaButtonTooltipSETTING has run, as
        ' "font,left,right". For example, FoLO "F" with bounds 3 and 7 gives "F,3,7", and this
        ' string is what DialogToolTipShow receives.
        sender.tag = FoLO & "," & TT1BoundL.ToString & "," & TT1BoundR.ToString
        Dim FC As String
        FC = "マヤ数字のフォントは、ここを右クリックしても変更できます。"
        Dim TT2 As String = ToolTip2.GetToolTip(BNS)
        FontChangerToolTipMessage(FC, TT2)
        ToolTip2.SetToolTip(BNS, TT2 & vbCrLf & "現在の設定フォント：" & FoN)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Right-click path for the Maya sample, using BFmay and LBmay.
    ''' </summary>
    Private Sub ButtonMaya_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonMaya.MouseDown
        Dim BNS As Button = CType(sender, Button)
        DialogToolTipHide()
        If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ' 左ボタンが押されていた時は、何もしない
        Else
            LabelTagFontIndex.Tag = BFmay.Name
            LabelTagFontName.Tag = LBmay.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBmay.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items.Item(i) = LBmay.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim pos As Point = Control.MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    Private Sub ButtonEtruscans_MouseLeave(sender As Object, e As EventArgs) Handles ButtonEtruscans.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub ButtonEtruscans_MouseEnter(sender As Object, e As EventArgs) Handles ButtonEtruscans.MouseEnter
        Dim BNS As Button = CType(sender, Button)
        ToolTipCLRB = BNS.BackColor
        ToolTipCLRF = BNS.ForeColor
        ToolTipFont = LBetr.Font
        Dim FoN As String = ToolTipFont.Name
        ' EgL defaults to "Quivira". It keeps that value when RBet20 is checked or when none of
        ' the three buttons below is checked.
        Dim EgL As String = "Quivira"
        ' When any of the three "1" variants is checked, FontCheckG is used and the first tooltip
        ' is emptied.
        If (RBet01.Checked = True) Or (RBet11.Checked = True) Or (RBet21.Checked = True) Then
            FontCheckG(FoN)
            ToolTip1.SetToolTip(ButtonEtruscans, "")
        Else
            ' Select Case True takes the first checked button among RBet00, RBet10 and RBet20. For
            ' RBet00 and RBet10, that button's own ToolTip1 text is copied onto ButtonEtruscans.
            ' For RBet20 the text is cleared. If none is checked, the existing text is left as it
            ' is.
            Select Case True
                Case RBet00.Checked
                    EgL = "Quivira"
                    ToolTip1.SetToolTip(ButtonEtruscans, ToolTip1.GetToolTip(RBet00))
                Case RBet10.Checked
                    EgL = "Unifont Upper"
                    ToolTip1.SetToolTip(ButtonEtruscans, ToolTip1.GetToolTip(RBet10))
                Case RBet20.Checked
                    ToolTip1.SetToolTip(ButtonEtruscans, "")
            End Select
            FontCheckS(FoN, EgL)
        End If
        Dim FC As String
        FC = "エトルリア系数字のフォントは、ここを右クリックしても変更できます。"
        Dim TT2 As String = ToolTip2.GetToolTip(BNS)
        FontChangerToolTipMessage(FC, TT2)
        ToolTip2.SetToolTip(BNS, TT2 & vbCrLf & "現在の設定フォント：" & LBetr.Font.Name)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Right-click path for the Etruscan sample, using BFetr and LBetr.
    ''' </summary>
    Private Sub ButtonEtruscans_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonEtruscans.MouseDown
        Dim BNS As Button = CType(sender, Button)
        DialogToolTipHide()
        If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ' 左ボタンが押されていた時は、何もしない
        Else
            LabelTagFontIndex.Tag = BFetr.Name
            LabelTagFontName.Tag = LBetr.Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBetr.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items.Item(i) = LBetr.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim pos As Point = Control.MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    Private Sub ButtonEnglish_MouseLeave(sender As Object, e As EventArgs) Handles ButtonEnglish.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Sets only the tooltip colors and font. No font check or right-click hint is added, and this
    ''' file has no MouseDown handler for this button.
    ''' </summary>
    Private Sub ButtonEnglish_MouseEnter(sender As Object, e As EventArgs) Handles ButtonEnglish.MouseEnter
        Dim BNS As Button = CType(sender, Button)
        ToolTipCLRB = BNS.BackColor
        ToolTipCLRF = BNS.ForeColor
        ToolTipFont = LBeg1.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Finds the index of the checked button in RBk, or 0 if none is checked. It then stores the
    ''' checked index of each option group into that slot of the matching i-prefixed array, so each
    ''' kanji style keeps its own settings. After that it calls CBkc_Changer and redraws every LBk
    ''' label through Form1.KanjiBunkaKen.
    ''' </summary>
    Private Sub KNJNumbersSaving()
        Dim IdxI As Integer = 0
        For i As Integer = 0 To RBk.Length - 1
            If RBk(i).Checked = True Then
                IdxI = i
                ' Setting i to Length forces the loop to end after this pass. For example, with 4
                ' buttons and index 1 checked, i becomes 4, Next raises it to 5, and 5 is past the
                ' bound of 3.
                i = RBk.Length
            End If
        Next
        ' The name is bracketed because Is is a Visual Basic keyword. [iS] is not reset between
        ' groups, so a group with no checked button stores the index left over from the previous
        ' group.
        Dim [iS] As Integer = 0
        For i As Integer = 0 To RBkS.Length - 1
            If RBkS(i).Checked = True Then
                [iS] = i
                i = RBkS.Length
            End If
        Next
        iRBkS(IdxI) = [iS]
        For i As Integer = 0 To RBky.Length - 1
            If RBky(i).Checked = True Then
                [iS] = i
                i = RBky.Length
            End If
        Next
        iRBky(IdxI) = [iS]
        For i As Integer = 0 To RBkc.Length - 1
            If RBkc(i).Checked = True Then
                [iS] = i
                i = RBkc.Length
            End If
        Next
        iRBkc(IdxI) = [iS]
        For i As Integer = 0 To RBkd.Length - 1
            If RBkd(i).Checked = True Then
                [iS] = i
                i = RBkd.Length
            End If
        Next
        iRBkd(IdxI) = [iS]
        ' Every check box is written as True or False, so each slot for the current style always
        ' reflects the boxes as they are now.
        For i As Integer = 0 To CBkc.Length - 1
            If CBkc(i).Checked = True Then
                iCBkc(i)(IdxI) = True
            Else
                iCBkc(i)(IdxI) = False
            End If
        Next
        ' RBkn is jagged: each row is its own radio group, and the checked column k of row i is
        ' saved in iRBkn(i) at the current style's index.
        For i As Integer = 0 To RBkn.Length - 1
            For k As Integer = 0 To RBkn(i).Length - 1
                If RBkn(i)(k).Checked = True Then
                    [iS] = k
                    k = RBkn(i).Length
                End If
            Next
            iRBkn(i)(IdxI) = [iS]
        Next
        ' CBkc_Changer runs after all the arrays are saved and before the redraw loop. The redraw
        ' passes jCBkc, not the iCBkc array filled above.
        CBkc_Changer()
        For i As Integer = 0 To LBk.Length - 1
            Form1.KanjiBunkaKen(i, "54321", LBk(i).Text, False, iRBky, iRBkc, iRBkd, jCBkc, iRBkn)
        Next
    End Sub
    ''' <summary>
    ''' CheckedChanged fires both for the button that is unchecked and for the one that is checked.
    ''' So every button whose state changes is recolored, and one user click can run the save twice.
    ''' The recolor happens before the guards, so colors also follow changes made during
    ''' initialization or by the program.
    ''' </summary>
    Private Sub RBky_CheckedChanged(sender As Object, e As EventArgs) Handles RBky0.CheckedChanged, RBky1.CheckedChanged, RBky2.CheckedChanged
        Dim RBS As RadioButton = sender
        RBkyColorsX(RBS)
        If Initialized = False Then
            Exit Sub
        End If
        If CHGbyPG = True Then
            Exit Sub
        End If
        ' RBkSet_Change runs only after the new selection has been saved.
        KNJNumbersSaving()
        RBkSet_Change()
    End Sub

    ''' <summary>
    ''' A checked button is Gold. An unchecked RBky0 is Peru and any other unchecked button is
    ''' Goldenrod. RBky0 is recognized by its Name, not by its position in RBky.
    ''' </summary>
    Private Sub RBkyColorsX(RB As RadioButton)
        Dim clr1 As Color = Color.Gold
        Dim clr2 As Color = Color.Goldenrod
        Dim clr3 As Color = Color.Peru
        If RB.Checked = True Then
            RB.BackColor = clr1
        Else
            If RB.Name = RBky0.Name Then
                RB.BackColor = clr3
            Else
                RB.BackColor = clr2
            End If
        End If
    End Sub
    ''' <summary>
    ''' Repaints the whole RBky group by index: a checked button is Gold, unchecked indexes 1 and 2
    ''' are Goldenrod, and every other unchecked index is Peru. It does nothing until Initialized is
    ''' set.
    ''' </summary>
    Private Sub RBkyColors()
        If Initialized = False Then
            Exit Sub
        End If
        Dim clr1 As Color = Color.Gold
        Dim clr2 As Color = Color.Goldenrod
        Dim clr3 As Color = Color.Peru
        For i As Integer = 0 To RBky.Length - 1
            If RBky(i).Checked = True Then
                RBky(i).BackColor = clr1
            Else
                Select Case i
                    Case 1, 2
                        RBky(i).BackColor = clr2
                    Case Else
                        RBky(i).BackColor = clr3
                End Select
            End If
        Next
    End Sub
    ''' <summary>
    ''' Handles the four buttons RBkc3, RBkc4, RBkc6 and RBkc8. It recolors them and then saves with
    ''' the same guards as RBky_CheckedChanged, but it does not call RBkSet_Change.
    ''' </summary>
    Private Sub RBkc_CheckedChanged(sender As Object, e As EventArgs) Handles RBkc3.CheckedChanged, RBkc4.CheckedChanged, RBkc6.CheckedChanged, RBkc8.CheckedChanged
        Dim RBS As RadioButton = sender
        RBkcColorsX(RBS)
        If Initialized = False Then
            Exit Sub
        End If
        If CHGbyPG = True Then
            Exit Sub
        End If
        KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' The RBkc buttons have two colors only: Gold when checked and Goldenrod when unchecked.
    ''' </summary>
    Private Sub RBkcColorsX(RB As RadioButton)
        Dim clr1 As Color = Color.Gold
        Dim clr2 As Color = Color.Goldenrod
        If RB.Checked = True Then
            RB.BackColor = clr1
        Else
            RB.BackColor = clr2
        End If
    End Sub
    ''' <summary>
    ''' Repaints the whole RBkc group with the same two colors, and only after Initialized is set.
    ''' </summary>
    Private Sub RBkcColors()
        If Initialized = False Then
            Exit Sub
        End If
        Dim clr1 As Color = Color.Gold
        Dim clr2 As Color = Color.Goldenrod
        For i As Integer = 0 To RBkc.Length - 1
            If RBkc(i).Checked = True Then
                RBkc(i).BackColor = clr1
            Else
                RBkc(i).BackColor = clr2
            End If
        Next
    End Sub

    ''' <summary>
    ''' All ten RBkd buttons share this handler. It uses the same order of recolor, then guard, then
    ''' save.
    ''' </summary>
    Private Sub RBkd_CheckedChanged(sender As Object, e As EventArgs) Handles RBkd0.CheckedChanged, RBkd1.CheckedChanged, RBkd2.CheckedChanged, RBkd3.CheckedChanged, RBkd4.CheckedChanged, RBkd5.CheckedChanged, RBkd6.CheckedChanged, RBkd7.CheckedChanged, RBkd8.CheckedChanged, RBkd9x.CheckedChanged
        Dim RBS As RadioButton = sender
        RBkdColorsX(RBS)
        If Initialized = False Then
            Exit Sub
        End If
        If CHGbyPG = True Then
            Exit Sub
        End If
        KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' Unchecked buttons get colors by name: RBkd0 to RBkd4 are Goldenrod, RBkd5 to RBkd8 are Peru,
    ''' and RBkd9x is DarkOrange. A button whose name is in none of these cases keeps its current
    ''' color.
    ''' </summary>
    Private Sub RBkdColorsX(RB As RadioButton)
        Dim clr1 = Color.Gold
        Dim clr2 = Color.Goldenrod
        Dim clr3 = Color.Peru
        Dim clx4 = Color.DarkOrange
        If RB.Checked = True Then
            RB.BackColor = clr1
        Else
            Select Case RB.Name
                Case RBkd0.Name, RBkd1.Name, RBkd2.Name, RBkd3.Name, RBkd4.Name
                    RB.BackColor = clr2
                Case RBkd5.Name, RBkd6.Name, RBkd7.Name, RBkd8.Name
                    RB.BackColor = clr3
                Case RBkd9x.Name
                    RB.BackColor = clx4
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The index-based repaint maps 0 to 4 to Goldenrod and 9 to DarkOrange. Any other unchecked
    ''' index, meaning 5 to 8 and anything above 9, falls to Peru.
    ''' </summary>
    Private Sub RBkdColors()
        If Initialized = False Then
            Exit Sub
        End If
        Dim clr1 = Color.Gold
        Dim clr2 = Color.Goldenrod
        Dim clr3 = Color.Peru
        Dim clx4 = Color.DarkOrange
        For i As Integer = 0 To RBkd.Length - 1
            If RBkd(i).Checked = True Then
                RBkd(i).BackColor = clr1
            Else
                Select Case i
                    Case 0, 1, 2, 3, 4
                        RBkd(i).BackColor = clr2
                    Case 9
                        RBkd(i).BackColor = clx4
                    Case Else
                        RBkd(i).BackColor = clr3
                End Select
            End If
        Next
    End Sub

End Class
