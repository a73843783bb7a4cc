' Formats sample numbers for the digit-count preview, and connects the settings dialog's spinners,
' labels and color and font radio buttons to tooltips, fonts and colors. Simul_BOH_KetaEdit turns
' number text into padded, cut and space-grouped preview text, reading the complement option
' buttons and writing overflow messages to the txtAdd fields. The tooltip helpers share one
' pattern: find the spinner's top right corner in screen coordinates, take text from a label's
' ToolTip2 entry, then attach it, show it as a popup or clear it according to
' CheckBoxSetteiToolTip's three states. The radix spinner events map the sender to index 0 to 4,
' store its value in rdrd and call procRdix. Most handlers do nothing until Initialized is set,
' and VisibleChanged reloads the pages and stored settings.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds preview text in out from number text t. L is the integer digit count to pad or cut to
    ''' when b1 is True, and n is the group size, used only when b2 is True and n is nonzero. BODH
    ''' picks the base, whose pad digit for negatives is that base's highest digit. Example: t
    ''' "-26", BODH "D", b1 True, b2 False, L 4, with rbmnCmpl1 checked and rbmnCmpl0 not, gives
    ''' "9026".
    ''' </summary>
    Private Sub Simul_BOH_KetaEdit(ByVal t As String, ByVal b1 As Boolean, ByVal b2 As Boolean, ByVal L As Integer, ByVal n As Integer, ByVal BODH As String, ByRef out As String)
        Dim i As Integer
        Dim nl As Integer                 ' KetaSuuStyle=parts 用
        Dim ketaMAXwork As String         ' KetaSuuStyle=parts 用
        Dim bMinus As Boolean = False

        ' The sign is removed here and remembered only in bMinus; the minus sign itself is never
        ' written to out, and a negative value shows through the complement digit instead.
        If t.StartsWith("-") Then
            bMinus = True
            t = t.Substring(1, t.Length - 1)
        End If

        ' Any other base letter is treated as "R", which never gets a complement digit.
        Select Case BODH
            Case "B", "O", "D", "H"
            Case Else
                BODH = "R"      ' ＊＊＊ 実際は一致しない可能性がある ＊＊＊
        End Select

        Dim BSymbol As String = ""  ' 補数 基数表現
        Dim ii As Integer
        If bMinus = False Then
            BSymbol = "0"
        Else
            ' For a negative value the pad digit is the base's highest digit; rbhxCmpl0 chooses
            ' upper or lower case for hex.
            Select Case BODH
                Case "B"
                    BSymbol = "1"
                Case "O"
                    BSymbol = "7"
                Case "D"
                    BSymbol = "9"
                Case "H"
                    If rbhxCmpl0.Checked = True Then
                        BSymbol = "F"
                    Else
                        BSymbol = "f"
                    End If
                Case "R"
                    BSymbol = ""
            End Select
        End If

        '			1 -26.972 	→ -26.97  ' 2 0.972   →   0.97  ' 3 0.000   →       0.00
        ' ケタ数不足なら '0'で埋める  1 ___26.972    0.972___      34.00  ２  0.97______
        If BODH <> "R" Then
            ' With rbmnCmpl0 checked the complement digit is dropped: integer padding falls back
            ' to "0" and fractions get no prefix. If neither branch applies, the base digit chosen
            ' above stays.
            If b1 = True AndAlso rbmnCmpl0.Checked Then    ' 10/26 Defaultをここで処理する
                BSymbol = "0"
            ElseIf rbmnCmpl0.Checked Then
                BSymbol = ""
            End If
        Else
            ' For "R" the integer part is zero padded and a fraction gets no prefix, whatever the
            ' sign.
            If b1 = True Then              ' 10/26 Defaultをここで処理する
                BSymbol = "0"
            Else
                BSymbol = ""
            End If
        End If

        ' '1 ___26.972    0.972___      34.00  ２  0.97______
        If b1 = True Then  ' Integer part
            ' Numerator 計算
            Dim MP As Integer                '  (割る数の)小数点の位置
            Dim pNU As String   ' Nミシメ     ' (割る数の)整数部、小数部
            Dim ketaMAX As String            '  変換を要求する桁数
            Dim Lept, Lepp As Integer
            Dim OrgString As String
            Dim pat As String
            ' MP is the number of integer characters: the index of the dot, or the whole length
            ' when there is no dot.
            MP = t.IndexOf(".") : If MP = -1 Then MP = t.Length
            If BSymbol <> "" Then
                If BODH <> "R" Then            ' 10/26
                    ' With rbmnCmpl1 checked the integer part is zero padded to L-1 digits and one
                    ' complement digit goes in front, giving L digits in all; the jump skips the
                    ' plain padding below.
                    If rbmnCmpl1.Checked Then  ' ****** 基数表現の場合は残す ******* 10/18 
                        If MP < (L - 1) Then
                            t = t.PadLeft(t.Length + L - MP - 1, "0")
                        End If
                        t = BSymbol & t
                        GoTo label1
                    End If
                End If
                ' Otherwise the pad digit itself fills up to L integer digits, e.g. "26.972" with
                ' L 5 and pad "0" becomes "00026.972", and "-26" in base D with L 4 becomes "9926"
                ' when neither rbmnCmpl0 nor rbmnCmpl1 is checked.
                If MP < L Then
                    t = t.PadLeft(t.Length + L - MP, BSymbol)
                End If
            End If

label1:
            ' ketaMAX keeps the padded text from before any cut, for the overflow message.
            ketaMAX = t
            MP = t.IndexOf(".") : If MP = -1 Then MP = t.Length
            ' When the integer part is longer than L, only its rightmost L digits are kept,
            ' together with the dot and the fraction: "12345.6" with L 3 starts at index 2 and
            ' takes 5 characters, giving "345.6".
            If L < MP Then
                If t.Contains(".") = True Then
                    Lepp = t.Length - MP
                    t = t.Substring(t.Length - Lepp - L, t.Length - MP + L)
                Else
                    t = t.Substring(t.Length - L, L)
                End If
            End If
            ' MP still holds the length from before the cut, so this test is true exactly when
            ' digits were dropped above; the matching txtAdd field then gets the message showing
            ' the uncut value.
            If L < MP Then
                pat = vbCrLf & "→ Error (例示用数値↓の表示には桁数が不足)" & vbCrLf & "[" & ketaMAX & "]"
                Select Case BODH        ' ケタあふれの場合の表示
                    Case "B" : txtAddBin = pat
                    Case "O" : txtAddOct = pat
                    Case "D" : txtAddDec = pat
                    Case "H" : txtAddHex = pat
                    Case "R" : txtAddRdx = pat
                End Select
            End If

        Else ' b1 = False
            ' For a fraction, only the rbmnCmpl1 option puts the complement digit in front.
            If BODH <> "R" Then  ' 10/26 -0.05  -0.95
                If rbmnCmpl1.Checked = True Then  ' Ｃメニューの選択で変化する部分
                    t = BSymbol & t
                End If
            End If
        End If

        ' 正の数でも先頭に'0'を入れない
        t = t.Trim
        ' Without grouping (b2 False or n 0) the text is finished here. A fraction loses its
        ' leading zeros, except under rbmnCmpl1; under the remaining option only a negative value
        ' keeps them.
        If (b2 = False) Or n = 0 Then
            If b1 = False Then
                Select Case True
                    Case BODH = "R"
                        t = t.TrimStart("0")
                    Case rbmnCmpl0.Checked = True
                        t = t.TrimStart("0")
                    Case rbmnCmpl1.Checked = True
                        ' ここで'0'を入れる処理ならば、基数表現以外の場合は、それぞれ34.00 から 34,00 と表示する
                    Case Else
                        If bMinus = False Then
                            t = t.TrimStart("0")
                        End If
                End Select
            End If
            out = t
            Exit Sub
        End If

        '
        'KetaSuuStyle = parts のときの編集				: KetaSuuStyle=parts → 小数点の左右で処理 桁数変換時
        '   整数部、小数部のカンマ入力	nu.down()	KeyP.tab.KeyP.tab.1523,5746
        '   指定された桁数に達しない桁は"0"を補う		           5746,0

        Dim tkAft As String = "" : Dim tkBfr As String = "" : Dim ni As Integer
        ' Splits at the dot: tkAft gets the digits left of it and tkBfr those right of it; with no
        ' dot, everything is integer part.
        ni = t.IndexOf(".")
        If ni < 0 Then
            tkAft = t : tkBfr = ""
        Else
            tkAft = t.Substring(0, ni)
            tkBfr = t.Substring(ni + 1, t.Length - ni - 1)
        End If

        '    1523.577		整数部 1523　小数部 577
        '　　01234567,	  左から 4桁単位 '0'を補うケタ数＝2
        Dim cms As String = " "
        ' 整数部の処理
        nl = 0
        ' The integer part is grouped from the right in blocks of n joined by a space. Example:
        ' "1234567" with n 3 takes "567", the loop from index 1 adds "234", and the leftover head
        ' "1" gives "1 234 567".
        ketaMAXwork = ""
        ' ketaMAXworkを作る
        If tkAft.Length <= n Then
            ketaMAXwork = tkAft
        Else
            ketaMAXwork = tkAft.Substring(tkAft.Length - n, n)
            nl = tkAft.Length - n
            ' nl ends at the start of the leftmost full block; when the length is a multiple of n
            ' it ends at 0, and no leftover head is added.
            For ni = (tkAft.Length - (n * 2)) To 0 Step -n  ' nl は小数点の位置
                ketaMAXwork = tkAft.Substring(ni, n) & cms & ketaMAXwork
                nl = ni
            Next
            ' ケタ数が不足する場合、左詰してケタ数を揃える 1,234,567、
            If (nl > 0) And (nl < n) Then ketaMAXwork = tkAft.Substring(0, nl) & cms & ketaMAXwork
        End If
        ' Same leading zero rule as the ungrouped path; the separator is trimmed as well, so a
        ' leading group of zeros leaves no space in front.
        If b1 = False Then
            Select Case True
                Case BODH = "R"
                    ketaMAXwork = ketaMAXwork.TrimStart("0") : ketaMAXwork = ketaMAXwork.TrimStart(cms)
                Case rbmnCmpl0.Checked = True
                    ketaMAXwork = ketaMAXwork.TrimStart("0") : ketaMAXwork = ketaMAXwork.TrimStart(cms)
                Case rbmnCmpl1.Checked = True
                    ' ここで'0'を入れる処理ならば、基数表現以外の場合は、それぞれ34.00 から 34,00 と表示する
                Case Else
                    If bMinus = False Then
                        ketaMAXwork = ketaMAXwork.TrimStart("0") : ketaMAXwork = ketaMAXwork.TrimStart(cms)
                    End If
            End Select
        End If

        ' 小数部の編集
        Dim kaki As String = ""
        ' The fraction is grouped from the left in blocks of n, with the last block taking
        ' whatever remains. Example: "9725" with n 3 gives " 972 5" before trimming.
        If tkBfr.Length <= n Then
            kaki = tkBfr
        Else
            nl = 0
            For ni = 0 To tkBfr.Length - 1 - n Step n
                kaki = kaki & cms & tkBfr.Substring(ni, n)
                nl = ni
            Next
            ' The loop stops with nl+n at most the length minus one, so this remainder always has
            ' at least one digit.
            If nl < (tkBfr.Length - 1) Then
                kaki = kaki & cms & tkBfr.Substring(nl + n, tkBfr.Length - nl - n)
            End If
        End If
        ketaMAXwork = ketaMAXwork.Trim
        kaki = kaki.Trim
        ' syouEnotyuu is True for a base other than "R" unless rbmnCmpl0 is checked. Only when it
        ' stays False and b1 is True is the last fraction group zero filled to n digits, e.g. "972
        ' 5" becomes "972 500".
        If kaki <> "" Then
            Dim syouEnotyuu As Boolean = False
            If BODH <> "R" Then        ' Base Format Session 
                If rbmnCmpl0.Checked = False Then : syouEnotyuu = True : End If
            End If
            If syouEnotyuu = False Then
                If b1 = True Then
                    If kaki.Contains(cms) Then
                        Dim ipos As Integer = kaki.LastIndexOf(cms)
                        Dim pats As String = kaki.Substring(ipos + 1, kaki.Length - ipos - 1)
                        If pats.Length < n Then
                            kaki = kaki.PadRight(kaki.Length + (n - pats.Length), "0")
                        End If
                    Else
                        If kaki.Length < n Then
                            kaki = kaki.PadRight(kaki.Length + (n - kaki.Length), "0")
                        End If
                    End If
                End If
            End If
        End If
        If kaki <> "" Then
            ' The result joins the integer groups, a dot and a space, then the fraction groups,
            ' e.g. "1 234. 972 500"; when there is no fraction, no dot is written.
            out = ketaMAXwork & "." & cms & kaki
        Else
            out = ketaMAXwork
        End If
        out = out.Trim
        Exit Sub
    End Sub


    ' -------- NumericUpDown

    '   「＊」は、何もしない。
    '   　フォーカスを失った場合にMenu左上で右クリックしなおせば、もとに戻る。
    Private Sub NumUpDnRadixS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumUpDnCmpl.Leave, NumUpDnRdix.Leave, NumUpDnRadix4.Leave, NumUpDnRadix3.Leave, NumUpDnRadix2.Leave, NumUpDnRadix1.Leave, NumUpDnRadix5.Leave
        ' Leaving any of these spinners hides the dialog's tooltip popup.
        DialogToolTipHide()
    End Sub
    Private Sub NumUpDnRdix_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumUpDnRdix.Enter
        NumUpDnRdix_ToolTipShow()
    End Sub

    ''' <summary>
    ''' The four methods called here have identical bodies, all working on NumUpDnCmpl, so the
    ''' checked base button only decides which one runs.
    ''' </summary>
    Private Sub NumUpDnCmpl_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumUpDnCmpl.Enter
        Select Case True
            Case rbCmplB.Checked : NumUpDnBina_ToolTipShow()
            Case rbCmplO.Checked : NumUpDnOcta_ToolTipShow()
            Case rbCmplD.Checked : NumUpDnDeci_ToolTipShow()
            Case rbCmplH.Checked : NumUpDnHexa_ToolTipShow()
        End Select
    End Sub
    ''' <summary>
    ''' The popup is anchored at the spinner's top right corner in screen coordinates, with text
    ''' from LBLUpDnRdix's ToolTip2 entry. Checked attaches that text as a normal tooltip;
    ''' Indeterminate clears the tooltip and shows the custom popup instead; Unchecked shows
    ''' nothing.
    ''' </summary>
    Private Sub NumUpDnRdix_ToolTipShow()
        Dim LoC As Point = NumUpDnRdix.ClientRectangle.Location
        LoC = NumUpDnRdix.PointToScreen(LoC)
        LoC.X = LoC.X + NumUpDnRdix.Width
        Dim smess As String = ToolTip2.GetToolTip(LBLUpDnRdix)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case System.Windows.Forms.CheckState.Checked        ' 通常
                ToolTip2.SetToolTip(NumUpDnRdix, smess)
            Case System.Windows.Forms.CheckState.Indeterminate  ' 矢印を表示
                ToolTip2.SetToolTip(NumUpDnRdix, "")
                DialogToolTip2ShowNumUpDn(smess, LoC, NumUpDnRdix.Height)
            Case System.Windows.Forms.CheckState.Unchecked      ' 表示なし
                ToolTip2.SetToolTip(NumUpDnRdix, "")
        End Select
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same pattern as NumUpDnRdix_ToolTipShow, applied to NumUpDnCmpl with text from LBLUpDnCmpl.
    ''' </summary>
    Private Sub NumUpDnBina_ToolTipShow()
        Dim LoC As Point = NumUpDnCmpl.ClientRectangle.Location
        LoC = NumUpDnCmpl.PointToScreen(LoC)
        LoC.X = LoC.X + NumUpDnCmpl.Width
        Dim smess As String = ToolTip2.GetToolTip(LBLUpDnCmpl)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case System.Windows.Forms.CheckState.Checked        ' 通常
                ToolTip2.SetToolTip(NumUpDnCmpl, smess)
            Case System.Windows.Forms.CheckState.Indeterminate  ' 矢印を表示
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
                DialogToolTip2ShowNumUpDn(smess, LoC, NumUpDnCmpl.Height)
            Case System.Windows.Forms.CheckState.Unchecked      ' 表示なし
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
        End Select
        Exit Sub
    End Sub
    ''' <summary>
    ''' Same body as NumUpDnBina_ToolTipShow.
    ''' </summary>
    Private Sub NumUpDnOcta_ToolTipShow()
        Dim LoC As Point = NumUpDnCmpl.ClientRectangle.Location
        LoC = NumUpDnCmpl.PointToScreen(LoC)
        LoC.X = LoC.X + NumUpDnCmpl.Width
        Dim smess As String = ToolTip2.GetToolTip(LBLUpDnCmpl)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case System.Windows.Forms.CheckState.Checked        ' 通常
                ToolTip2.SetToolTip(NumUpDnCmpl, smess)
            Case System.Windows.Forms.CheckState.Indeterminate  ' 矢印を表示
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
                DialogToolTip2ShowNumUpDn(smess, LoC, NumUpDnCmpl.Height)
            Case System.Windows.Forms.CheckState.Unchecked      ' 表示なし
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
        End Select
        Exit Sub
    End Sub
    ''' <summary>
    ''' Same body as NumUpDnBina_ToolTipShow.
    ''' </summary>
    Private Sub NumUpDnDeci_ToolTipShow()
        Dim LoC As Point = NumUpDnCmpl.ClientRectangle.Location
        LoC = NumUpDnCmpl.PointToScreen(LoC)
        LoC.X = LoC.X + NumUpDnCmpl.Width
        Dim smess As String = ToolTip2.GetToolTip(LBLUpDnCmpl)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case System.Windows.Forms.CheckState.Checked        ' 通常
                ToolTip2.SetToolTip(NumUpDnCmpl, smess)
            Case System.Windows.Forms.CheckState.Indeterminate  ' 矢印を表示
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
                DialogToolTip2ShowNumUpDn(smess, LoC, NumUpDnCmpl.Height)
            Case System.Windows.Forms.CheckState.Unchecked      ' 表示なし
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
        End Select
        Exit Sub
    End Sub
    ''' <summary>
    ''' Same body as NumUpDnBina_ToolTipShow.
    ''' </summary>
    Private Sub NumUpDnHexa_ToolTipShow()
        Dim LoC As Point = NumUpDnCmpl.ClientRectangle.Location
        LoC = NumUpDnCmpl.PointToScreen(LoC)
        LoC.X = LoC.X + NumUpDnCmpl.Width
        Dim smess As String = ToolTip2.GetToolTip(LBLUpDnCmpl)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case System.Windows.Forms.CheckState.Checked        ' 通常
                ToolTip2.SetToolTip(NumUpDnCmpl, smess)
            Case System.Windows.Forms.CheckState.Indeterminate  ' 矢印を表示
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
                DialogToolTip2ShowNumUpDn(smess, LoC, NumUpDnCmpl.Height)
            Case System.Windows.Forms.CheckState.Unchecked      ' 表示なし
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
        End Select
        Exit Sub
    End Sub


    Private Sub TableLayoutPanelRadix_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanelRadix.MouseEnter
        Me.OK_Button.Select()       ' フォーカス移動  Tips非表示
    End Sub
    Private Sub NumUpDn_IntRdix_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanel_IntRdix.MouseLeave, LBLUpDnRdix.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Moving onto the integer digit-count area gives the spinner the label's text as a normal
    ''' tooltip only in the Checked state, always gives it to the panel, and then shows the popup
    ''' with the sender's own texts and Tag.
    ''' </summary>
    Private Sub NumUpDn_IntRdix_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanel_IntRdix.MouseEnter, LBLUpDnRdix.MouseEnter
        Me.OK_Button.Select()       ' フォーカス移動  Tips非表示
        Dim smess As String = ToolTip2.GetToolTip(LBLUpDnRdix)
        If Me.CheckBoxSetteiToolTip.CheckState = System.Windows.Forms.CheckState.Checked Then        ' 通常
            ToolTip2.SetToolTip(NumUpDnRdix, smess)
        Else
            ToolTip2.SetToolTip(NumUpDnRdix, "")
        End If
        ToolTip2.SetToolTip(TableLayoutPanel_IntRdix, smess)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub NumUpDn_IntCmpl_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanel_IntCmpl.MouseLeave, LBLUpDnCmpl.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Shows the popup from the sender's ToolTip1 and ToolTip2 texts and Tag; unlike the radix
    ''' area, it copies no text to the spinner.
    ''' </summary>
    Private Sub NumUpDn_IntCmpl_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanel_IntCmpl.MouseEnter, LBLUpDnCmpl.MouseEnter
        Me.OK_Button.Select()       ' フォーカス移動  Tips非表示
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Any mouse move over the enabled form closes and disposes DialogKanjiSyousuuten.
    ''' </summary>
    Private Sub Dialog2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' Mono still hands this form, disabled under the units dialog's ShowDialog, a mouse move when that dialog opens.
        If Me.Enabled = False Then Exit Sub
        DialogKanjiSyousuuten.Close()
        DialogKanjiSyousuuten.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires for the button being unchecked, so only the newly checked one
    ''' copies its colors to RBs0 and RBs1, letting the style buttons preview the chosen display
    ''' colors.
    ''' </summary>
    Private Sub RadioButtonColorS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBdcX.CheckedChanged, RBdc1.CheckedChanged, RBdc2.CheckedChanged, RBdc3.CheckedChanged
        With CType(sender, RadioButton)
            If .Checked = True Then
                Me.RBs0.BackColor = .BackColor
                Me.RBs1.BackColor = .BackColor
                Me.RBs0.ForeColor = .ForeColor
                Me.RBs1.ForeColor = .ForeColor
            End If
        End With
    End Sub

    ''' <summary>
    ''' DispFontStyle runs before the Initialized guard, so the color buttons follow the style even
    ''' during setup; the label and combo fonts are rebuilt only after setup.
    ''' </summary>
    Private Sub RBsS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBs1.CheckedChanged, RBs0.CheckedChanged

        DispFontStyle()

        If Initialized = False Then Exit Sub

        ' Each control keeps its font family and gets 9 point, italic when RBs1 is checked and
        ' regular otherwise.
        Dim fm As String = ""
        Dim fz As Single = 9 ' 9pt
        Dim sty As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
        If RBs1.Checked = True Then sty = System.Drawing.FontStyle.Italic

        Dim i As Integer
        Dim newFont As Font
        For i = 0 To Me.LBF.Length - 1
            fm = LBF(i).Font.Name
            newFont = New Font(fm, fz, sty)
            LBF(i).Font = newFont
            LBF(i).Refresh()
        Next
        For i = 0 To LBx.Length - 1
            fm = LBx(i).Font.Name
            newFont = New Font(fm, fz, sty)
            LBx(i).Font = newFont
            LBx(i).Refresh()
        Next
        ' LBk(i) takes its family from LBF(i+5), so LBF needs at least five more entries than LBk.
        For i = 0 To Me.LBk.Length - 1
            fm = LBF(i + 5).Font.Name
            newFont = New Font(fm, fz, sty)
            LBk(i).Font = newFont
            LBk(i).Refresh()
        Next
        For i = 0 To CBX4.Length - 1
            fm = CBX4(i).Font.Name
            newFont = New Font(fm, fz, sty)
            CBX4(i).Font = newFont
            CBX4(i).Refresh()
        Next
    End Sub

    ''' <summary>
    ''' Copies the font of whichever style button is checked to the four color buttons; if neither
    ''' is checked they keep their fonts but are still repainted.
    ''' </summary>
    Private Sub DispFontStyle()
        Select Case True
            Case RBs0.Checked : RBdc1.Font = RBs0.Font : RBdc2.Font = RBs0.Font : RBdc3.Font = RBs0.Font : RBdcX.Font = RBs0.Font
            Case RBs1.Checked : RBdc1.Font = RBs1.Font : RBdc2.Font = RBs1.Font : RBdc3.Font = RBs1.Font : RBdcX.Font = RBs1.Font
        End Select
        RBdc1.Refresh()
        RBdc2.Refresh()
        RBdc3.Refresh()
        RBdcX.Refresh()
    End Sub

    ''' <summary>
    ''' DiagColorSW records which swatch was clicked, "0" to "3" in the order of these four
    ''' handlers, before the shared color dialog opens.
    ''' </summary>
    Private Sub LabelFlameColor_Click(sender As System.Object, e As System.EventArgs) Handles LabelFlameColor.Click
        DiagColorSW = "0"        ' 枠線  1 表示部
        DialogColor_ShowDialog()
    End Sub
    Private Sub LabelBaseColor_Click(sender As System.Object, e As System.EventArgs) Handles LabelBaseColor.Click
        DiagColorSW = "1"        ' Base
        DialogColor_ShowDialog()
    End Sub
    Private Sub LabelTextColor_Click(sender As System.Object, e As System.EventArgs) Handles LabelTextColor.Click
        DiagColorSW = "2"        ' 枠線  1 表示部
        DialogColor_ShowDialog()
    End Sub
    Private Sub LabelDispColor_Click(sender As System.Object, e As System.EventArgs) Handles LabelDispColor.Click
        DiagColorSW = "3"        ' Base
        DialogColor_ShowDialog()
    End Sub

    ''' <summary>
    ''' After the modal dialog closes, the four swatches are reloaded from the RBcX and RBdcX colors
    ''' whatever the result. Only on OK are the colors applied, to the imitation panels when RBcX is
    ''' checked and to the style buttons when RBdcX is checked.
    ''' </summary>
    Private Sub DialogColor_ShowDialog()
        Dim dr As System.Windows.Forms.DialogResult = DialogColor.ShowDialog(Me)
        LabelFlameColor.BackColor = RBcX.ForeColor                       ' 枠線  1 表示部
        LabelBaseColor.BackColor = RBcX.BackColor                       ' Base
        LabelTextColor.BackColor = RBdcX.ForeColor                       ' 枠線  1 表示部
        LabelDispColor.BackColor = RBdcX.BackColor                       ' Base
        If dr = Windows.Forms.DialogResult.OK Then
            If RBcX.Checked = True Then
                TableLayoutPanelImitateBase.BackColor = LabelBaseColor.BackColor
                TableLayoutPanelImitateFlame.BackColor = LabelFlameColor.BackColor
                ColorButtonsSet()                    ' テキストボックス以外の終了
            End If
            If RBdcX.Checked = True Then
                RBs0.BackColor = RBdcX.BackColor
                RBs1.BackColor = RBdcX.BackColor
                RBs0.ForeColor = RBdcX.ForeColor
                RBs1.ForeColor = RBdcX.ForeColor
            End If
        End If
    End Sub
    ''' <summary>
    ''' n runs from 0 to 4 and indexes five parallel arrays of labels, radio buttons and spinners.
    ''' The popup takes its colors and font from that radix's label, the title shows n+1 as a
    ''' full-width digit, and the current font name is added to the text.
    ''' </summary>
    Private Sub NumUpDnRadix_ToolTipShow(ByVal n As Integer)
        Dim siKeyPoint As String
        Dim siTitle As String
        Dim NumUpDnS() As NumericUpDown
        Dim lveP As Point
        Dim RBRad() As RadioButton
        Dim smess As String
        Dim lvePatn As String
        Dim LBL() As Label = {LBnN1, LBnN2, LBnN3, LBnN4, LBnN5}
        ToolTipCLRB = LBL(n).BackColor
        ToolTipCLRF = LBL(n).ForeColor
        ToolTipFont = LBL(n).Font
        RBRad = {rbRadix1, rbRadix2, rbRadix3, rbRadix4, rbRadix5}
        NumUpDnS = {NumUpDnRadix1, NumUpDnRadix2, NumUpDnRadix3, NumUpDnRadix4, NumUpDnRadix5}
        lveP = NumUpDnS(n).ClientRectangle.Location
        lveP = NumUpDnS(n).PointToScreen(lveP)
        lveP.X = lveP.X + NumUpDnS(n).Width

        siKeyPoint = (n + 1).ToString
        siTitle = "基数法" & StrConv(siKeyPoint, vbWide) & "のフォントは、ここを右クリックしても変更できます。"

        smess = ToolTip2.GetToolTip(RBRad(n))
        FontChangerToolTipMessage(siTitle, smess)
        lvePatn = smess & vbNewLine & "現在の設定フォント："
        lvePatn = lvePatn & LBL(n).Font.Name

        Select Case CheckBoxSetteiToolTip.CheckState
            Case System.Windows.Forms.CheckState.Checked        ' 通常
                ToolTip2.SetToolTip(NumUpDnS(n), lvePatn)
            Case System.Windows.Forms.CheckState.Indeterminate  ' 矢印を表示
                ToolTip2.SetToolTip(NumUpDnS(n), "")
                DialogToolTip2ShowNumUpDn(lvePatn, lveP, NumUpDnS(n).Height)
            Case System.Windows.Forms.CheckState.Unchecked      ' 表示なし
                ToolTip2.SetToolTip(NumUpDnS(n), "")
        End Select
        ' The popup reads the spinner's ToolTip2 text as just set, so it is empty unless the state
        ' is Checked.
        DialogToolTipShow(ToolTip1.GetToolTip(NumUpDnS(n)), ToolTip2.GetToolTip(NumUpDnS(n)), CStr(NumUpDnS(n).Tag))

    End Sub


    ' nは　０=整数,  １＝分数
    Private Sub NumUpDnKetaSuu_ToolTipShow(ByVal n As Integer)

        ' Index 0 picks NumUpDnRdix with LBLUpDnRdix, and 1 picks NumUpDnCmpl with LBLUpDnCmpl;
        ' any other value is outside both arrays.
        Dim NumUpDnS() As NumericUpDown
        Dim LBL() As Label = {LBLUpDnRdix, LBLUpDnCmpl}
        NumUpDnS = {NumUpDnRdix, NumUpDnCmpl}
        Dim lveP As Point = NumUpDnS(n).ClientRectangle.Location
        lveP = NumUpDnS(n).PointToScreen(lveP)
        lveP.X = lveP.X + NumUpDnS(n).Width
        Dim smess0 As String = ToolTip1.GetToolTip(LBL(n))
        Dim smess As String = ToolTip2.GetToolTip(LBL(n))

        Select Case CheckBoxSetteiToolTip.CheckState
            Case System.Windows.Forms.CheckState.Checked        ' 通常
                ToolTip2.SetToolTip(NumUpDnS(n), smess)
            Case System.Windows.Forms.CheckState.Indeterminate  ' 矢印を表示
                ToolTip2.SetToolTip(NumUpDnS(n), "")
                DialogToolTip2ShowNumUpDn(smess, lveP, NumUpDnS(n).Height)
            Case System.Windows.Forms.CheckState.Unchecked      ' 表示なし
                ToolTip2.SetToolTip(NumUpDnS(n), "")
        End Select
        ' Unlike the radix version, the popup texts and Tag come from the label, not from the
        ' spinner.
        DialogToolTipShow(ToolTip1.GetToolTip(LBL(n)), ToolTip2.GetToolTip(LBL(n)), CStr(LBL(n).Tag))
    End Sub


    '基数際選択変更
    Private Sub NumUpDnRadixS_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumUpDnRadix4.Enter, NumUpDnRadix3.Enter, NumUpDnRadix2.Enter, NumUpDnRadix1.Enter, NumUpDnRadix5.Enter
        ' Focusing a radix spinner checks the matching RBRX button; a name that matches none falls
        ' back to index 0.
        If Initialized = False Then Exit Sub
        Dim nRd As System.Windows.Forms.NumericUpDown
        nRd = CType(sender, System.Windows.Forms.NumericUpDown)
        Dim nRdX As Integer = 0
        Select Case nRd.Name
            Case NumUpDnRadix1.Name : nRdX = 0
            Case NumUpDnRadix2.Name : nRdX = 1
            Case NumUpDnRadix3.Name : nRdX = 2
            Case NumUpDnRadix4.Name : nRdX = 3
            Case NumUpDnRadix5.Name : nRdX = 4
        End Select
        RBRX(nRdX).Checked = True
        Exit Sub
    End Sub

    ' 5  基数際の選択変更  ' 　　　基数法   Radix
    ' マウスの左ボタンダブルクリックの場合							e.clicks==2
    Private Sub NumUpDnRadixS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumUpDnRadix4.ValueChanged, NumUpDnRadix3.ValueChanged, NumUpDnRadix2.ValueChanged, NumUpDnRadix1.ValueChanged, NumUpDnRadix5.ValueChanged
        ' The guard keeps value changes made during setup away from procRdix; the new value is
        ' stored in rdrd before procRdix runs, so that call sees it.
        If Initialized = False Then Exit Sub
        Dim nRd As System.Windows.Forms.NumericUpDown
        nRd = CType(sender, System.Windows.Forms.NumericUpDown)
        Dim nRdX As Integer = 0
        Select Case nRd.Name
            Case NumUpDnRadix1.Name : nRdX = 0
            Case NumUpDnRadix2.Name : nRdX = 1
            Case NumUpDnRadix3.Name : nRdX = 2
            Case NumUpDnRadix4.Name : nRdX = 3
            Case NumUpDnRadix5.Name : nRdX = 4
        End Select
        rdrd(nRdX) = nRd.Value
        procRdix(nRdX)          ' nRadix  n=0,1,2,3,4
        Exit Sub
    End Sub

    ' 　　　掛け
    Private Sub NumUpDnRadixS_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumUpDnRadix4.KeyUp, NumUpDnRadix3.KeyUp, NumUpDnRadix2.KeyUp, NumUpDnRadix1.KeyUp, NumUpDnRadix5.KeyUp
        ' Repeats the same store and procRdix call on each key release in a radix spinner.
        If Initialized = False Then Exit Sub
        Dim nRd As System.Windows.Forms.NumericUpDown
        nRd = CType(sender, System.Windows.Forms.NumericUpDown)
        Dim nRdX As Integer = 0
        Select Case nRd.Name
            Case NumUpDnRadix1.Name : nRdX = 0
            Case NumUpDnRadix2.Name : nRdX = 1
            Case NumUpDnRadix3.Name : nRdX = 2
            Case NumUpDnRadix4.Name : nRdX = 3
            Case NumUpDnRadix5.Name : nRdX = 4
        End Select
        rdrd(nRdX) = nRd.Value
        procRdix(nRdX)          ' nRadix  n=0,1,2,3,4
        Exit Sub
    End Sub

    ''' <summary>
    ''' Runs on every visibility change, both when the dialog is shown and when it is hidden.
    ''' </summary>
    Private Sub Dialog2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        CancelResetter()
    End Sub
    ''' <summary>
    ''' Rebuilds both tab pages, reapplies the stored settings and rereads the user files, then
    ''' updates the tabs and brings the form forward; before Initialized is set, it does nothing.
    ''' </summary>
    Private Sub CancelResetter()    ' Cancel時の状態復元
        If Initialized = False Then Exit Sub
        TBP1_Initializing()
        TBP2_Initializing()
        SettingImport()
        ReadUserADD()               ' マウスの左を押してContinueしない場合に備えて
        ReadUserDic("UserDic.txt")  ' マウスの左を押してContinueしない場合に備えて  08/回帰 
        TABC_Change()
        Me.Refresh()
        Me.Activate()
        Exit Sub
    End Sub

End Class
