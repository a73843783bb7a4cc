' Shows a custom tooltip when the pointer enters a radio button or check box on this dialog, and
' hides it when the pointer leaves. Each enter handler first sets the shared style fields
' ToolTipFont, ToolTipCLRB and ToolTipCLRF, then calls DialogToolTipShow with two texts and the
' control's Tag. Each leave handler calls DialogToolTipHide. The two texts normally come from the
' ToolTip1 and ToolTip2 components, but some handlers build the second text themselves or set a
' tooltip just before reading it. For the hieroglyph options, EgyHieFnm picks the sample font: the
' label's current font if it is a candidate, else the first installed candidate, else the first
' candidate.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the buttons whose Name RBcptE_MouseEnter compares against the hovered button; the
    ''' matching index goes to CopticEpactRBsTooltipSet. The array must be assigned before the first
    ''' hover on those buttons, because the handler reads its Length.
    ''' </summary>
    Private RBep() As RadioButton

    ''' <summary>
    ''' The handler casts sender with CType, so every control in the Handles list must be a
    ''' RadioButton or the cast throws. The font comes from the group's label LBgrI, not from the
    ''' button, so the tooltip uses the label's font while taking its colours from the button.
    ''' </summary>
    Private Sub RBgrI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBg31.MouseEnter, RBg30.MouseEnter, RBg13.MouseEnter, RBg11.MouseEnter, RBg12.MouseEnter, RBg10.MouseEnter, RBg21.MouseEnter, RBg20.MouseEnter, RBg41.MouseEnter, RBg40.MouseEnter, RBgI1.MouseEnter, RBgI0.MouseEnter, RBgt1.MouseEnter, RBgt0.MouseEnter, RBgI2.MouseEnter, RBgI3.MouseEnter, RBg50.MouseEnter, RBg51.MouseEnter, RBgI4.MouseEnter, RBg14.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBgrI.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ' The first text is the ToolTip1 tip and the second is the ToolTip2 tip for the same
        ' control. sender.tag is a late-bound call on an Object, so it compiles only with Option
        ' Strict Off and passes whatever the Tag holds, including Nothing.
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    ''' <summary>
    ''' Each leave handler only hides the tooltip; it does not reset the style fields, so the next
    ''' enter handler is responsible for setting them.
    ''' </summary>
    Private Sub CBgrS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbxIonianMark.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' This is the check-box version of the pattern above, with the cast to CheckBox. Adding a
    ''' non-CheckBox control to this Handles list would make the cast fail.
    ''' </summary>
    Private Sub CBgrS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbxIonianMark.MouseEnter
        Dim CHB As CheckBox
        CHB = CType(sender, CheckBox)
        ToolTipFont = LBgrI.Font
        ToolTipCLRB = CHB.BackColor
        ToolTipCLRF = CHB.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBcpts_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBcp00.MouseLeave, RBcp10.MouseLeave, RBcp11.MouseLeave, RBcp01.MouseLeave, RBcp12.MouseLeave, RBcp02.MouseLeave, RBcp13.MouseLeave, RBcp03.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Buttons in this group take their tooltip font from label LBcpt, and their colours from the
    ''' hovered button.
    ''' </summary>
    Private Sub RBcpts_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBcp00.MouseEnter, RBcp10.MouseEnter, RBcp11.MouseEnter, RBcp01.MouseEnter, RBcp12.MouseEnter, RBcp02.MouseEnter, RBcp13.MouseEnter, RBcp03.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBcpt.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub

    Private Sub RBgtgS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgtg0.MouseLeave, RBgtg1.MouseLeave, RBgtg2.MouseLeave, RBgtg3.MouseLeave, RBgtg4.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' This handler does not assign ToolTipFont, ToolTipCLRB or ToolTipCLRF, so the tooltip keeps
    ''' whatever values the previous enter handler left in those fields.
    ''' </summary>
    Private Sub RBgtgS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgtg0.MouseEnter, RBgtg1.MouseEnter, RBgtg2.MouseEnter, RBgtg3.MouseEnter, RBgtg4.MouseEnter
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBggT_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgg00.MouseLeave, RBgg01.MouseLeave, RBggt0.MouseLeave, RBggt1.MouseLeave, RBggt2.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The font is taken from label LBgrg and the colours from the hovered button, in the same
    ''' order as the other groups.
    ''' </summary>
    Private Sub RBggT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgg00.MouseEnter, RBgg01.MouseEnter, RBggt0.MouseEnter, RBggt1.MouseEnter, RBggt2.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBgrg.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBatS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBamt0.MouseLeave, RBamt1.MouseLeave, RBam00.MouseLeave, RBam01.MouseLeave, RBam02.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Buttons in this group use the label LBarm font for the tooltip.
    ''' </summary>
    Private Sub RBatS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBamt0.MouseEnter, RBamt1.MouseEnter, RBam00.MouseEnter, RBam01.MouseEnter, RBam02.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBarm.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBcyS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBc70.MouseLeave, RBc71.MouseLeave, RBc72.MouseLeave, RBc00.MouseLeave, RBc01.MouseLeave, RBc10.MouseLeave, RBc11.MouseLeave, RBc20.MouseLeave, RBc21.MouseLeave, RBc30.MouseLeave, RBc31.MouseLeave, RBc40.MouseLeave, RBc41.MouseLeave, RBc50.MouseLeave, RBc51.MouseLeave, RBc60.MouseLeave, RBc61.MouseLeave, RBc80.MouseLeave, RBc81.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' This one handler serves all nineteen buttons of this group, with the font taken from label
    ''' LBcyr.
    ''' </summary>
    Private Sub RBcyS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBc70.MouseEnter, RBc71.MouseEnter, RBc72.MouseEnter, RBc00.MouseEnter, RBc01.MouseEnter, RBc10.MouseEnter, RBc11.MouseEnter, RBc20.MouseEnter, RBc21.MouseEnter, RBc30.MouseEnter, RBc31.MouseEnter, RBc40.MouseEnter, RBc41.MouseEnter, RBc50.MouseEnter, RBc51.MouseEnter, RBc60.MouseEnter, RBc61.MouseEnter, RBc80.MouseEnter, RBc81.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBcyr.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBglS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgl00.MouseLeave, RBgl01.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The font is taken from label LBgla.
    ''' </summary>
    Private Sub RBglS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgl00.MouseEnter, RBgl01.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBgla.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBgzS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgz0.MouseLeave, RBgz1.MouseLeave, RBgz2.MouseLeave, RBgz3.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Like RBgtgS_MouseEnter, this handler leaves the shared font and colour fields untouched, so
    ''' they carry over from the last hover.
    ''' </summary>
    Private Sub RBgzS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBgz0.MouseEnter, RBgz1.MouseEnter, RBgz2.MouseEnter, RBgz3.MouseEnter
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBhbS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBh00.MouseLeave, RBh01.MouseLeave, RBh10.MouseLeave, RBh11.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The font is taken from label LBheb, which the check-box handler below also uses, so buttons
    ''' and check boxes in this group share one tooltip font.
    ''' </summary>
    Private Sub RBhbS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBh00.MouseEnter, RBh01.MouseEnter, RBh10.MouseEnter, RBh11.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBheb.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub CBhbS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbxHebrewGershaim.MouseLeave, CbxHebrewGeresh.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' This is the check-box counterpart of RBhbS_MouseEnter; it uses the same label font and takes
    ''' its colours from the check box.
    ''' </summary>
    Private Sub CBhbS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbxHebrewGershaim.MouseEnter, CbxHebrewGeresh.MouseEnter
        Dim CHB As CheckBox
        CHB = CType(sender, CheckBox)
        ToolTipFont = LBheb.Font
        ToolTipCLRB = CHB.BackColor
        ToolTipCLRF = CHB.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBabS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBa00.MouseLeave, RBa01.MouseLeave, RBa10.MouseLeave, RBa11.MouseLeave, RBa12.MouseLeave, RBa20.MouseLeave, RBa21.MouseLeave, RBa30.MouseLeave, RBa31.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The font is taken from label LBabj.
    ''' </summary>
    Private Sub RBabS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBa00.MouseEnter, RBa01.MouseEnter, RBa10.MouseEnter, RBa11.MouseEnter, RBa12.MouseEnter, RBa20.MouseEnter, RBa21.MouseEnter, RBa30.MouseEnter, RBa31.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBabj.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBbrS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBbr00.MouseLeave, RBbr01.MouseLeave, RBbr10.MouseLeave, RBbr11.MouseLeave, RBbr12.MouseLeave, RBbr13.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The font is taken from label LBbri.
    ''' </summary>
    Private Sub RBbrS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBbr00.MouseEnter, RBbr01.MouseEnter, RBbr10.MouseEnter, RBbr11.MouseEnter, RBbr12.MouseEnter, RBbr13.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipFont = LBbri.Font
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBhg40_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg40.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Maps option letter A to D to a candidate font list, then returns one name from it. The first
    ''' pass keeps the font LBhie already uses when that font is in the list, which avoids
    ''' enumerating installed fonts. Otherwise it returns the earliest candidate that is installed,
    ''' and otherwise the first candidate. Example: for "A" with LBhie in "Gardiner", it returns
    ''' "Gardiner" at once. For "B" with the same label, it scans for "NewGardiner" and then
    ''' "AegyptusSubset", and returns "NewGardiner" if neither is installed.
    ''' </summary>
    Private Function EgyHieFnm(ByVal ABCD As String) As String
        ' The initializer holds the same list as case "A", so any letter outside A to D behaves
        ' like "A".
        Dim SrcFnms() As String = {"Aegyptus", "JSesh font", "Noto Sans Egyptian Hieroglyphs", "Noto Sans EgyptHiero", "Abydos", "Gardiner", "Nilus"}
        Select Case ABCD
            Case "A"
                ' ReDim without Preserve discards the old array and sizes the new one to exactly
                ' the candidates for this letter. Length below therefore counts only these names.
                ReDim SrcFnms(6)
                SrcFnms(0) = "Aegyptus"
                SrcFnms(1) = "JSesh font"
                SrcFnms(2) = "Noto Sans Egyptian Hieroglyphs"
                SrcFnms(3) = "Noto Sans EgyptHiero"
                SrcFnms(4) = "Abydos"
                SrcFnms(5) = "Gardiner"
                SrcFnms(6) = "Nilus"
            Case "B"
                ReDim SrcFnms(1)
                SrcFnms(0) = "NewGardiner"
                SrcFnms(1) = "AegyptusSubset"
            Case "C"
                ReDim SrcFnms(0)
                SrcFnms(0) = "Aegyptus"
            Case "D"
                ReDim SrcFnms(0)
                SrcFnms(0) = "Abydos"
        End Select

        Dim Fnm As String = ""
        Dim DX As Integer

        ' The first pass compares candidates with the label's current font name and stops at the
        ' first match.
        For DX = 0 To SrcFnms.Length - 1
            If LBhie.Font.Name = SrcFnms(DX) Then
                Fnm = SrcFnms(DX)
                Exit For
            End If
        Next
        ' The second pass runs only when the label's font is not a candidate. The outer loop walks
        ' the candidates, so list order sets the priority rather than the order in which fonts are
        ' installed.
        If Fnm = "" Then
            ' Using disposes the InstalledFontCollection when the block ends; the Families array
            ' is read inside the block.
            Using ifc As New System.Drawing.Text.InstalledFontCollection
            Dim fonts As System.Drawing.FontFamily() = ifc.Families
            Dim cfm As System.Drawing.FontFamily
            For DX = 0 To SrcFnms.Length - 1
                For Each cfm In fonts
                    If cfm.Name = SrcFnms(DX) Then
                        Fnm = SrcFnms(DX)
                        ' This Exit For leaves only the inner For Each loop. The check after it
                        ' ends the outer loop once a name has been found.
                        Exit For
                    End If
                Next
                If Fnm <> "" Then
                    Exit For
                End If
            Next
            End Using
            ' When no candidate is installed, the first name is returned anyway, and the caller
            ' still builds a Font from it.
            If Fnm = "" Then
                Fnm = SrcFnms(0)
            End If
        End If

        Return Fnm
    End Function
    ''' <summary>
    ''' Follows the same three-step choice as EgyHieFnm, but checks label LBmay. Letters A to D use
    ''' one fixed name, and "U" tries two names in order. For "E" and "F" the only candidate is
    ''' ButtonGaijiFont.Tag.ToString, so that Tag must be set or ToString throws. Any other letter
    ''' keeps the initializer's single name.
    ''' </summary>
    Private Function MayaFnm(ByVal ABCDEFU As String) As String
        Dim MayaFnms() As String = {"Maya"}
        Select Case ABCDEFU
            Case "A", "B", "C", "D"
                ReDim MayaFnms(0)
                MayaFnms(0) = "Maya"
            Case "E", "F"
                ReDim MayaFnms(0)
                ' The Tag is read as a font family name at call time, so the result follows any
                ' later change to that Tag.
                MayaFnms(0) = ButtonGaijiFont.Tag.ToString
            Case "U"
                ReDim MayaFnms(1)
                MayaFnms(0) = "Nishiki-teki"
                MayaFnms(1) = "Symbola"
        End Select

        Dim Fnm As String = ""
        Dim DX As Integer

        ' As in EgyHieFnm, a match with the label's current font wins before installed fonts are
        ' enumerated.
        For DX = 0 To MayaFnms.Length - 1
            If LBmay.Font.Name = MayaFnms(DX) Then
                Fnm = MayaFnms(DX)
                Exit For
            End If
        Next
        If Fnm = "" Then
            Using ifc As New System.Drawing.Text.InstalledFontCollection
            Dim fonts As System.Drawing.FontFamily() = ifc.Families
            Dim cfm As System.Drawing.FontFamily
            For DX = 0 To MayaFnms.Length - 1
                For Each cfm In fonts
                    If cfm.Name = MayaFnms(DX) Then
                        Fnm = MayaFnms(DX)
                        Exit For
                    End If
                Next
                If Fnm <> "" Then
                    Exit For
                End If
            Next
            End Using
            ' This fallback returns the first candidate even when it is not installed, which for
            ' "E"/"F" is the Tag string itself.
            If Fnm = "" Then
                Fnm = MayaFnms(0)
            End If
        End If

        Return Fnm
    End Function
    ''' <summary>
    ''' The sample font comes from EgyHieFnm("A") at 9 points. The second text is built here instead
    ''' of read from ToolTip2, so that it can name the font actually chosen.
    ''' </summary>
    Private Sub RBhg40_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg40.MouseEnter
        Dim Fnm As String = EgyHieFnm("A")
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ToolTipFont = New Drawing.Font(Fnm, 9.0, FontStyle.Regular)
        ' Lines are joined with vbCrLf, and Fnm is inserted into the last line. The tooltip
        ' therefore names the same font it is drawn with.
        Dim StrBuffer As String = "Ａ.【Unicode標準】エジプト・ヒエログリフ区画（Unicode 追加多言語面：U+13000～U+1342F）" & vbCrLf & _
                "[Aegyptus], [JSesh font], [Noto Sans EgyptHiero] ([Noto Sans Egyptian Hieroglyphs])" & vbCrLf & "," & " ([Abydos], [Gardiner], [Nilus]) などのフォントで利用可能な" & vbCrLf & _
                "Unicode 定義済みの正式区画の文字を利用します。" & vbCrLf & _
                "（例示は[" & Fnm & "]フォントを使って表示しています）"
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), StrBuffer, sender.tag)
    End Sub
    Private Sub RBhg41_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg41.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RBhg41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg41.MouseEnter
        ' Option B uses the candidate list for "B", so the sample font and the name in the text
        ' follow the same choice as RBhg40 with a different list.
        Dim Fnm As String = EgyHieFnm("B")
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ToolTipFont = New Drawing.Font(Fnm, 9.0, FontStyle.Regular)
        Dim StrBuffer As String = "Ｂ.【ベンダー外字１】（Unicode 第0面・私用領域：U+E000～U+E42F）" & vbCrLf & _
                "[NewGardiner](BMP) や [AegyptusSubset] などのフォントで定義されている" & vbCrLf & _
                "私用領域の文字（ベンダー外字）を利用します。" & vbCrLf & _
                "（例示は[" & Fnm & "]フォントを使って表示しています）"
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), StrBuffer, sender.tag)
    End Sub
    Private Sub RBhg42_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg42.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RBhg42_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg42.MouseEnter
        ' Option C's list has only one name, so Fnm is always that name, whether it is the label's
        ' font, an installed font or the fallback.
        Dim Fnm As String = EgyHieFnm("C")
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ToolTipFont = New Drawing.Font(Fnm, 9.0, FontStyle.Regular)
        Dim StrBuffer As String = "Ｃ.【ベンダー外字２】（Unicode 第15面・私用面Ａ：U+F3000～）" & vbCrLf & _
                "[Aegyptus]フォントにて追加定義されている第15面の私用面Ａの文字（ベンダー外字）も利用します。" & vbCrLf & _
                "いくつかの文字は Unicode標準に見られないバリエーション字形の文字を採用しています。" & vbCrLf & _
                "（例示は[" & Fnm & "]フォントを使って表示しています）"
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), StrBuffer, sender.tag)
    End Sub
    Private Sub RBhg43_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg43.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RBhg43_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg43.MouseEnter
        ' Option D likewise resolves to its single candidate, and the built text replaces the
        ' ToolTip2 text.
        Dim Fnm As String = EgyHieFnm("D")
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ToolTipFont = New Drawing.Font(Fnm, 9.0, FontStyle.Regular)
        Dim StrBuffer As String = "Ｄ.【ベンダー外字３】（Unicode 第15面・私用面Ａ：U+F3000～）" & vbCrLf & _
                "現在は入手困難となっている [Abydos]フォントにて追加定義されていた" & vbCrLf & _
                "第15面の私用面Ａの文字（ベンダー外字）を利用します。" & vbCrLf & _
                "いくつかの文字は Unicode標準に見られないバリエーション字形の文字を採用しています。" & vbCrLf & _
                "（例示は[" & Fnm & "]フォントを使って表示しています）"
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), StrBuffer, sender.tag)
    End Sub
    Private Sub RBhgS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg00.MouseLeave, RBhg01.MouseLeave, RBhg02.MouseLeave, RBhg10.MouseLeave, RBhg11.MouseLeave, RBhg20.MouseLeave, RBhg21.MouseLeave, RBhg22.MouseLeave, RBhg23.MouseLeave, RBhg24.MouseLeave, RBhg25.MouseLeave, RBhg30.MouseLeave, RBhg31.MouseLeave, RBhg32.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The tooltip uses the button's own font rather than a label's. The button's caption is
    ''' written into ToolTip1 just before it is read, so the first text always matches the current
    ''' Text.
    ''' </summary>
    Private Sub RBhgS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhg00.MouseEnter, RBhg01.MouseEnter, RBhg02.MouseEnter, RBhg10.MouseEnter, RBhg11.MouseEnter, RBhg20.MouseEnter, RBhg21.MouseEnter, RBhg22.MouseEnter, RBhg23.MouseEnter, RBhg24.MouseEnter, RBhg25.MouseEnter, RBhg30.MouseEnter, RBhg31.MouseEnter, RBhg32.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ToolTipFont = RDO.Font
        ' This assignment must come before the GetToolTip call below; otherwise the first text
        ' would be whatever was set on an earlier hover or at design time.
        ToolTip1.SetToolTip(RDO, RDO.Text)
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBegS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBeg00.MouseLeave, RBeg01.MouseLeave, RBeg02.MouseLeave, RBeg03.MouseLeave, RBeg10.MouseLeave, RBeg11.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RBegS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBeg00.MouseEnter, RBeg01.MouseEnter, RBeg02.MouseEnter, RBeg03.MouseEnter, RBeg10.MouseEnter, RBeg11.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ' ButtonGaijiFont.Tag must hold a font family name; a Nothing Tag makes ToString throw
        ' before the tooltip is shown.
        ToolTipFont = New Drawing.Font(ButtonGaijiFont.Tag.ToString, 9.0, FontStyle.Regular)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBegU_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBeg04.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RBegU_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBeg04.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ' This button always uses the fixed family "Aegyptus", no matter what EgyHieFnm would
        ' pick.
        ToolTipFont = New Drawing.Font("Aegyptus", 9.0, FontStyle.Regular)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBcptE_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBep02.MouseLeave, RBep03.MouseLeave, RBep00.MouseLeave, RBep01.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The handler finds the hovered button's position in RBep by comparing Name strings. That
    ''' index is handed to CopticEpactRBsTooltipSet before the texts are read, so anything that call
    ''' changes is shown on this same hover.
    ''' </summary>
    Private Sub RBcptE_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBep02.MouseEnter, RBep03.MouseEnter, RBep00.MouseEnter, RBep01.MouseEnter
        Dim RDO As RadioButton
        Dim DX As Integer
        RDO = CType(sender, RadioButton)
        ' The loop has no Exit For, so every element is checked. With unique names there is at
        ' most one call, and with no match there is none and the existing texts are shown.
        For DX = 0 To RBep.Length - 1
            If RBep(DX).Name = RDO.Name Then
                CopticEpactRBsTooltipSet(DX)
            End If
        Next
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ' The colours and the LBcpE font are assigned after the index call, so the style fields
        ' end up as set here.
        ToolTipFont = LBcpE.Font
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBrm00_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBrm00.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' A 9-point font of LBrum's family becomes the tooltip font. Its name and three candidate
    ''' names are then passed to FontCheckL before the tooltip is shown.
    ''' </summary>
    Private Sub RBrm00_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBrm00.MouseEnter
        Dim RDO As RadioButton
        Dim Fnm As String
        Dim FnmChks() As String
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ToolTipFont = New Drawing.Font(LBrum.Font.Name, 9.0, FontStyle.Regular)
        ' Fnm is read back from the new Font object rather than from the label.
        Fnm = ToolTipFont.Name
        ' ReDim sizes the array to three slots, indices 0 to 2, to match the three assignments
        ' that follow.
        ReDim FnmChks(2)
        FnmChks(0) = "花園明朝A"
        FnmChks(1) = "Noto Sans Symbols2"
        FnmChks(2) = "Unifont Upper"
        FontCheckL(Fnm, FnmChks)
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBrm01_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBrm01.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RBrm01_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBrm01.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ' This button always uses the fixed family "Rumi".
        ToolTipFont = New Drawing.Font("Rumi", 9.0, FontStyle.Regular)
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    Private Sub RBrm02_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBrm02.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RBrm02_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBrm02.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        ' Like RBegS_MouseEnter, this reads the family name from ButtonGaijiFont.Tag, which must
        ' be non-Nothing.
        ToolTipFont = New Drawing.Font(ButtonGaijiFont.Tag.ToString, 9.0, FontStyle.Regular)
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub
    ''' <summary>
    ''' The leave handler for the whole RBcf group only hides the tooltip.
    ''' </summary>
    Private Sub RBcfS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBcf00.MouseLeave, RBcf01.MouseLeave, RBcf02.MouseLeave, RBcf03.MouseLeave, RBcf04.MouseLeave, RBcf05.MouseLeave, RBcf21.MouseLeave, RBcf20.MouseLeave, RBcf10.MouseLeave, RBcf11.MouseLeave, RBcf12.MouseLeave, RBcf13.MouseLeave, RBcf22.MouseLeave, RBcf23.MouseLeave, RBcf14.MouseLeave, RBcf15.MouseLeave, RBcf24.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' The check boxes share the same hide behaviour as the radio buttons.
    ''' </summary>
    Private Sub CBcfS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBcf00.MouseLeave, CBcf01.MouseLeave, CBcf02.MouseLeave, CBcf03.MouseLeave, CBcf04.MouseLeave, CBcf05.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Only the first six RBcf buttons use this handler. The font defaults to "Akkadian" and
    ''' switches to LBcun's font only when that font is one of the listed names or equals
    ''' ButtonGaijiFont.Tag. Example: a label in "Santakku" gives "Santakku", and a label in any
    ''' unlisted font gives "Akkadian".
    ''' </summary>
    Private Sub RBcf0S_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBcf00.MouseEnter, RBcf01.MouseEnter, RBcf02.MouseEnter, RBcf03.MouseEnter, RBcf04.MouseEnter, RBcf05.MouseEnter
        Dim RDO As RadioButton
        RDO = CType(sender, RadioButton)
        ToolTipCLRB = RDO.BackColor
        ToolTipCLRF = RDO.ForeColor
        Dim Fnm As String
        Fnm = "Akkadian"
        Select Case LBcun.Font.Name
            ' Case expressions are tested left to right until one matches, so
            ' ButtonGaijiFont.Tag.ToString is evaluated only when none of the fixed names match. A
            ' Nothing Tag then throws.
            Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB", "CuneiformNAOutline", "Santakku", "UllikummiA", "Assurbanipal", "Assyrian", ButtonGaijiFont.Tag.ToString
                Fnm = LBcun.Font.Name
        End Select
        ' A new 9-point regular Font is created on every hover from the chosen family name.
        ToolTipFont = New System.Drawing.Font(Fnm, 9.0, System.Drawing.FontStyle.Regular)
        DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Control)), ToolTip2.GetToolTip(CType(sender, Control)), sender.tag)
    End Sub

End Class
