' Inserts fixed Unicode characters into the string editor dialog: each character button writes one
' code point into both RichTextBox1 and TextBox1, replacing whatever is selected in each. The LRO
' and RLO buttons first ask for confirmation in a warning box whose default button is Cancel. The
' Resize handler calls Refresh, which raises Paint. The Paint handler switches TabControl1 to
' another tab and back so its page redraws, and a static flag guards against re-entry. Button1
' opens the help PDF through ClassPDF and passes along whether Shift was held.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports RosettaCalc.ClassPDF

Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bundles a selection length, a selection start and a text string. The fields are Long while
    ''' the WinForms selection properties are Integer, so reading into them widens without loss.
    ''' Assigning back narrows, which Option Strict Off lets pass implicitly.
    ''' </summary>
    Private Structure UnDn
        Public uSellength As Long
        Public uSelstart As Long
        Public uText As String
    End Structure

    ''' <summary>
    ''' Setting SelectedText replaces the current selection, or inserts at the caret when nothing is
    ''' selected, and leaves the caret after the new text. Both boxes get the same string, so each
    ''' receives the character at its own caret, and a second click inserts a second copy. Most
    ''' handlers below repeat this pattern with a different code point.
    ''' </summary>
    Private Sub ButtonEx_2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2014.Click
        ' ChrW takes the code point as a hex literal, here 0x2014 = 8212 decimal. Every code point
        ' in this file is at most 0xFF5E, so one UTF-16 char holds it and no surrogate pair is
        ' needed.
        Dim ch As String = ChrW(&H2014)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2015.Click
        Dim ch As String = ChrW(&H2015)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2043_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2043.Click
        Dim ch As String = ChrW(&H2043)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2E3A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2E3A.Click
        Dim ch As String = ChrW(&H2E3A)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2E3B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2E3B.Click
        Dim ch As String = ChrW(&H2E3B)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_30FC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_30FC.Click
        Dim ch As String = ChrW(&H30FC)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' The handler name pads to four hex digits while the literal drops the leading zeros. &amp;H7E
    ''' and &amp;H007E are the same value, 126.
    ''' </summary>
    Private Sub ButtonEx_007E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_007E.Click
        Dim ch As String = ChrW(&H7E)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_02DC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_02DC.Click
        Dim ch As String = ChrW(&H2DC)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_301C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_301C.Click
        Dim ch As String = ChrW(&H301C)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_FF5E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_FF5E.Click
        Dim ch As String = ChrW(&HFF5E)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_002E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_002E.Click
        Dim ch As String = ChrW(&H2E)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2022_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2022.Click
        Dim ch As String = ChrW(&H2022)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2023_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2023.Click
        Dim ch As String = ChrW(&H2023)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2027_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2027.Click
        Dim ch As String = ChrW(&H2027)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2024_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2024.Click
        Dim ch As String = ChrW(&H2024)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2025.Click
        Dim ch As String = ChrW(&H2025)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2026_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2026.Click
        Dim ch As String = ChrW(&H2026)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_30FB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_30FB.Click
        Dim ch As String = ChrW(&H30FB)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2058_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2058.Click
        Dim ch As String = ChrW(&H2058)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2059_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2059.Click
        Dim ch As String = ChrW(&H2059)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_205A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_205A.Click
        Dim ch As String = ChrW(&H205A)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_2056_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_2056.Click
        Dim ch As String = ChrW(&H2056)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_205B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_205B.Click
        Dim ch As String = ChrW(&H205B)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_205C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_205C.Click
        Dim ch As String = ChrW(&H205C)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_205D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_205D.Click
        Dim ch As String = ChrW(&H205D)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_205E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_205E.Click
        Dim ch As String = ChrW(&H205E)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' From here through ButtonEx_0333, the code points lie in Unicode combining ranges
    ''' (U+0300–U+036F, U+20E5, U+3099–U+309A). The inserted mark therefore attaches to the
    ''' character before the caret. At the very start of the text it has no base character to
    ''' combine with.
    ''' </summary>
    Private Sub ButtonEx_0302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0302.Click
        Dim ch As String = ChrW(&H302)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0307_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0307.Click
        Dim ch As String = ChrW(&H307)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0304_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0304.Click
        Dim ch As String = ChrW(&H304)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0331_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0331.Click
        Dim ch As String = ChrW(&H331)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0306_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0306.Click
        Dim ch As String = ChrW(&H306)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0308_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0308.Click
        Dim ch As String = ChrW(&H308)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_035E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_035E.Click
        Dim ch As String = ChrW(&H35E)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_035F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_035F.Click
        Dim ch As String = ChrW(&H35F)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0338_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0338.Click
        Dim ch As String = ChrW(&H338)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_20E5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_20E5.Click
        Dim ch As String = ChrW(&H20E5)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0305_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0305.Click
        Dim ch As String = ChrW(&H305)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0332_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0332.Click
        Dim ch As String = ChrW(&H332)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_3099_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_3099.Click
        Dim ch As String = ChrW(&H3099)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_309A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_309A.Click
        Dim ch As String = ChrW(&H309A)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_033F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_033F.Click
        Dim ch As String = ChrW(&H33F)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_0333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_0333.Click
        Dim ch As String = ChrW(&H333)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' ZWNJ, ZWJ and the directional marks after them are invisible format characters, so no glyph
    ''' appears. The character is still in the text and counts toward its length.
    ''' </summary>
    Private Sub ButtonEx_ZWNJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_ZWNJ.Click
        Dim ch As String = ChrW(&H200C)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_ZWJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_ZWJ.Click
        Dim ch As String = ChrW(&H200D)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' ALM (U+061C) lies outside the General Punctuation block that holds the other marks, but it
    ''' is inserted the same way.
    ''' </summary>
    Private Sub ButtonEx_ALM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_ALM.Click
        Dim ch As String = ChrW(&H61C)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_LRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_LRM.Click
        Dim ch As String = ChrW(&H200E)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_RLM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_RLM.Click
        Dim ch As String = ChrW(&H200F)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' LRE and RLE open an embedding that the PDF button (U+202C) closes. Each button inserts a
    ''' single character with no check for a matching pair, so an unmatched opener stays in the text
    ''' as typed.
    ''' </summary>
    Private Sub ButtonEx_LRE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_LRE.Click
        Dim ch As String = ChrW(&H202A)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_RLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_RLE.Click
        Dim ch As String = ChrW(&H202B)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_LRO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_LRO.Click
        ' The Japanese warning says the override is deprecated for security reasons and asks
        ' whether to use it anyway. Button2, which is Cancel, is the default, so pressing Enter
        ' declines.
        Dim res As DialogResult = MessageBox.Show("LRO の使用はセキュリティ上の問題から" + vbCrLf + "現在【非推奨】となっています。" + vbCrLf + vbCrLf + "それでも使いますか？", "ご注意ください", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        ' For an OKCancel box, closing with Escape or the close box also returns Cancel, so only
        ' an explicit OK reaches the insertion below.
        If res = Windows.Forms.DialogResult.Cancel Then
            Return
        End If

        Dim ch As String = ChrW(&H202D)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_RLO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_RLO.Click
        ' Same confirmation as LRO, differing only in the name shown and the code point inserted.
        Dim res As DialogResult = MessageBox.Show("RLO の使用はセキュリティ上の問題から" + vbCrLf + "現在【非推奨】となっています。" + vbCrLf + vbCrLf + "それでも使いますか？", "ご注意ください", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If res = Windows.Forms.DialogResult.Cancel Then
            Return
        End If

        Dim ch As String = ChrW(&H202E)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' Despite the name, this handler only inserts U+202C and never calls ClassPDF, which only
    ''' Button1 uses.
    ''' </summary>
    Private Sub ButtonEx_PDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_PDF.Click
        Dim ch As String = ChrW(&H202C)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' LRI, RLI and FSI open an isolate that PDI (U+2069) closes. As with embeddings, each button
    ''' inserts one character and nothing checks that openers and closers balance.
    ''' </summary>
    Private Sub ButtonEx_LRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_LRI.Click
        Dim ch As String = ChrW(&H2066)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_RLI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_RLI.Click
        Dim ch As String = ChrW(&H2067)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_FSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_FSI.Click
        Dim ch As String = ChrW(&H2068)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    Private Sub ButtonEx_PDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx_PDI.Click
        Dim ch As String = ChrW(&H2069)
        RichTextBox1.SelectedText = ch
        TextBox1.SelectedText = ch
    End Sub

    ''' <summary>
    ''' Switching SelectedIndex to another tab and back makes TabControl1 redraw its page even when
    ''' the selected tab itself has not changed.
    ''' </summary>
    Private Sub Dialog10_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Under Mono, Refresh paints at once, so the tab switch below would paint again and again.
        Static painting As Boolean
        ' Because the flag is Static it survives between calls. A Paint raised while this handler
        ' is still running returns here at once instead of recursing.
        If painting Then Exit Sub
        painting = True
        ' Hiding the control during the switch keeps the intermediate tab from being shown.
        TabControl1.Hide()
        Dim tabNo As Integer = TabControl1.SelectedIndex
        ' Example: index 0 switches to 1, while any other index, such as 2 or −1 with no
        ' selection, switches to 0. The original index is restored afterwards either way.
        If tabNo = 0 Then
            TabControl1.SelectedIndex = 1
        Else
            TabControl1.SelectedIndex = 0
        End If
        TabControl1.Show()
        ' tabNo was read before the switch, so the user's selection comes back unchanged.
        TabControl1.SelectedIndex = tabNo
        ' Refresh repaints TabControl1 immediately. The flag is still True at this point, so any
        ' form Paint this triggers is ignored.
        TabControl1.Refresh()
        ' The flag is cleared last so that later paints, such as those from resizing, run the tab
        ' switch again.
        painting = False
    End Sub

    Private Sub Dialog10_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Refresh repaints the form immediately, which raises Paint and runs the tab switch on
        ' every size change, not only when the window is uncovered.
        Me.Refresh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MasterSwitch As Boolean = False

        ' ModifierKeys reads the keyboard state when the handler runs, so Shift must still be down
        ' as the click is processed. A click with Shift passes True, any other click False.
        If (ModifierKeys And Keys.Shift) = Keys.Shift Then
            MasterSwitch = True
        End If

        Call MyPDF_proc(MasterSwitch)
    End Sub

    ''' <summary>
    ''' MSW is passed through unchanged, so its meaning is decided entirely inside
    ''' ClassPDF.PDF_class.
    ''' </summary>
    Private Sub MyPDF_proc(ByVal MSW As Boolean)
        ' A bare file name with no folder, so where the file is looked for is left to
        ' ClassPDF.PDF_class.
        Dim HelpPDF As String = "RosettaDoc010_EditingTool.pdf"
        Call ClassPDF.PDF_class(HelpPDF, MSW)
    End Sub
End Class
