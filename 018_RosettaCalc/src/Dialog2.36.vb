' Drives the hover tips and right-click font picking for a set of numeral-system buttons on a
' dialog. On mouse enter, each handler copies the button's colours and a sample font into the
' shared ToolTipCLRB, ToolTipCLRF and ToolTipFont fields. Depending on the checked options, it may
' swap that font through FontCheckG, FontCheckS or a sibling helper, then writes a font note into
' ToolTip2 and passes both tooltip texts to DialogToolTipShow. Mouse leave and mouse down hide the
' tip through DialogToolTipHide. A press without the left button stores the target's name and
' current face in two label Tags, preselects that face in DialogFont's combo box and opens
' DialogFont beside the cursor.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the shared tooltip colour fields from this button before the font work. The sample
    ''' font starts as the label's face and size made italic, and the check helpers keep that style
    ''' when they change the face.
    ''' </summary>
    Private Sub ButtonRumi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRumi.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ToolTipFont = New Font(LBrum.Font.Name, LBrum.Font.Size, FontStyle.Italic)
        ' AP starts as the bare face name and may be extended by reference in the helpers below,
        ' so whatever they append ends up after the current-font label.
        Dim AP As String = ToolTipFont.Name
        Dim FSn As String = "花園明朝A"

        ' Select Case True takes the first checked option in source order. With none checked, AP
        ' stays the plain label face name and the italic label font remains the sample.
        Select Case True
            Case RBrm00.Checked
                ' FontCheckS switches the sample to the fixed face at size 9, keeping italic. It
                ' appends a note to AP only when AP differs from that face name.
                FontCheckS(AP, FSn)

            Case RBrm01.Checked
                FontCheckX(AP, "Rumi")

            Case RBrm02.Checked
                FontCheckG(AP)

        End Select

        ' After the hint text is merged into TTX, the current-font line is added. AP here may
        ' already hold the notes appended by a check helper, so they appear under that line.
        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("ルーミー数字記号のフォントは、ここを右クリックしても変更できます。", TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & AP)

        ' sender.tag is read late-bound from Object. ToolTip1 supplies the main description, and
        ' ToolTip2 supplies the font text just set.
        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    ''' <summary>
    ''' Hides the tip first so it is not left over the font dialog that may open next.
    ''' </summary>
    Private Sub ButtonRumi_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonRumi.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        ' Control.MouseButtons reads the live button state rather than e.Button. Any press without
        ' the left button held, such as a right or middle click, opens the dialog. A press with
        ' left and right held together does not.
        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' The two label Tags record which target and which face this request concerns. They
            ' are set before the dialog becomes visible.
            LabelTagFontIndex.Tag = BFrum.Name
            LabelTagFontName.Tag = LBrum.Font.Name

            ' The dialog's panel takes the target label's background so its look matches the
            ' target.
            DialogFont.TableLayoutPanel1.BackColor = LBrum.BackColor
            ' Scans every item without stopping, so a name listed twice selects the last match.
            ' With no match, the earlier selection is left as it was. Items(i) is compared to the
            ' name late-bound.
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBrum.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            ' Moves the dialog corner 20 pixels up and left of the cursor, so the pointer lands
            ' inside it. For example, a cursor at (300, 200) places the dialog at (280, 180).
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            ' The dialog is shown first and then activated, so focus moves to a window already on
            ' screen.
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonCuneiform_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCuneiforms.MouseLeave
        ' Leaving the button removes the custom tip shown by the enter handler.
        DialogToolTipHide()
    End Sub

    Private Sub ButtonCuneiform_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCuneiforms.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ' The label font itself is the sample here; no substitution helper runs.
        ToolTipFont = LBcun.Font
        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("楔形数字のフォントは、ここを右クリックしても変更できます。", TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf &
                            "現在の設定フォント：" & LBcun.Font.Name)

        ' Copies the ToolTip1 text of the first checked radio in RBcf(1) onto the button, so the
        ' main description follows the current selection. With none checked, CSN stays empty and
        ' empty text is set.
        Dim CSN As String = ""
        For i As Integer = 0 To RBcf(1).Length - 1
            If RBcf(1)(i).Checked Then
                CSN = ToolTip1.GetToolTip(RBcf(1)(i)) : Exit For
            End If
        Next
        ToolTip1.SetToolTip(ButtonCuneiforms, CSN)

        ' Shows the ToolTip1 text that the loop above has just replaced.
        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonCuneiform_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonCuneiforms.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Same right-click flow as the other buttons, aimed at the LBcun label and the BFcun
            ' target.
            LabelTagFontIndex.Tag = BFcun.Name
            LabelTagFontName.Tag = LBcun.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBcun.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBcun.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonOldPercian_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOldPercian.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub ButtonOldPercian_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOldPercian.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ' The label font is used as the sample unchanged, so the current-font line shows the plain
        ' face name.
        ToolTipFont = LBopc.Font
        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("古代ペルシア数字のフォントは、ここを右クリックしても変更できます。",
                                  TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & LBopc.Font.Name)

        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonOldPercian_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonOldPercian.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' BFopc's name tells the dialog which target it is changing.
            LabelTagFontIndex.Tag = BFopc.Name
            LabelTagFontName.Tag = LBopc.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBopc.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBopc.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonOldArabians_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOldArabians.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub ButtonOldArabians_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOldArabians.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ToolTipFont = LBoab.Font

        ' FNC starts as the label face name and may be extended by reference in FontCheckG or
        ' FontCheckS before being shown.
        Dim FNC As String = ToolTipFont.Name
        Dim FSL As String = ""

        ' There are three outcomes. RBoa10 with CbxOldNorthArabian uses the face held in
        ' ButtonGaijiFont.Tag. RBoa10 alone uses the first fixed face. Any other choice uses the
        ' second fixed face.
        If RBoa10.Checked Then
            If CbxOldNorthArabian.Checked Then
                FontCheckG(FNC)
            Else
                FSL = "Unifont Upper"
                FontCheckS(FNC, FSL)
            End If
        Else
            FSL = "Quivira"
            FontCheckS(FNC, FSL)
        End If

        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("古代アラビア系数字のフォントは、ここを右クリックしても変更できます。", TTX)
        ' FNC here carries any substitution note that the check helper added.
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & FNC)

        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonOldArabians_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonOldArabians.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Opens the same font dialog for the LBoab label, recorded through BFoab's name.
            LabelTagFontIndex.Tag = BFoab.Name
            LabelTagFontName.Tag = LBoab.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBoab.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBoab.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonLevantines_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLevantines.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub ButtonLevantines_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLevantines.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ToolTipFont = LBlev.Font

        Dim FNC As String = ToolTipFont.Name
        Dim FSL As String = ""

        ' The checkbox overrides every radio choice and sends the sample to the
        ' ButtonGaijiFont.Tag face.
        If CbxLevantines1.Checked Then
            FontCheckG(FNC)
        Else
            ' The first checked radio wins. RBlv00 and RBlv10 share one face, and Case Else covers
            ' every other radio as well as no radio checked.
            Select Case True
                Case RBlv00.Checked, RBlv10.Checked
                    FSL = "Quivira"

                Case RBlv20.Checked
                    FSL = "Noto Sans Inscriptional Parthia"

                Case RBlv30.Checked
                    FSL = "Noto Sans Inscriptional Pahlavi"

                Case RBlv50.Checked
                    FSL = "Noto Sans Kharoshthi"

                Case Else
                    FSL = "Unifont Upper"

            End Select
            ' For example, with label face "X" and RBlv20 checked, ToolTipFont becomes the RBlv20
            ' face at size 9. FNC becomes "X", two line breaks and a note naming that face.
            FontCheckS(FNC, FSL)
        End If

        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("レバント系数字のフォントは、ここを右クリックしても変更できます。", TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & FNC)

        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonLevantines_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonLevantines.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Right-click target for the LBlev label, identified to the dialog by BFlev's name.
            LabelTagFontIndex.Tag = BFlev.Name
            LabelTagFontName.Tag = LBlev.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBlev.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBlev.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonBrahmi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBrahmis.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub ButtonBrahmi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBrahmis.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ToolTipFont = LBbrh.Font

        Dim FNC As String = ToolTipFont.Name
        Dim FSL As String = ""

        ' The checkbox takes priority over the radio choices, as for the other grouped buttons.
        If CbxBrahmi.Checked Then
            FontCheckG(FNC)
        Else
            ' RBbh00 and RBbh01 share one face. Only these four radios are mapped here, with no
            ' Case Else.
            Select Case True
                Case RBbh00.Checked, RBbh01.Checked
                    FSL = "Noto Sans Brahmi"

                Case RBbh10.Checked
                    FSL = "Unifont Upper"

                Case RBbh11.Checked
                    FSL = "Unifont"

            End Select
            FontCheckS(FNC, FSL)
        End If

        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("ブラーフミー系数字のフォントは、ここを右クリックしても変更できます。", TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & FNC)

        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonBrahmi_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonBrahmis.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Right-click target for the LBbrh label, identified through BFbrh's name.
            LabelTagFontIndex.Tag = BFbrh.Name
            LabelTagFontName.Tag = LBbrh.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBbrh.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBbrh.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonAryabhata_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAryabhata.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub ButtonAryabhata_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAryabhata.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ' No substitution helper runs here, so the label font is the sample as is.
        ToolTipFont = LBary.Font
        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("アリヤバータ数字のフォントは、ここを右クリックしても変更できます。", TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & LBary.Font.Name)

        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonAryabhata_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonAryabhata.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Same dialog opening as the other buttons, for LBary via BFary's name.
            LabelTagFontIndex.Tag = BFary.Name
            LabelTagFontName.Tag = LBary.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBary.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBary.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonKatapayadi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonKatapayadi.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub ButtonKatapayadi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonKatapayadi.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ToolTipFont = LBkpd.Font
        ' TCF is the text shown after the current-font label, so anything FontCheckS_Katapaya
        ' appends to it by reference appears there.
        Dim TCF As String = ToolTipFont.Name
        FontCheckS_Katapaya(TCF)
        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("カタパヤーディ数字のフォントは、ここを右クリックしても変更できます。", TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & TCF)

        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonKatapayadi_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonKatapayadi.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Right-click target for LBkpd, identified through BFkpd's name.
            LabelTagFontIndex.Tag = BFkpd.Name
            LabelTagFontName.Tag = LBkpd.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBkpd.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBkpd.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    Private Sub ButtonDravidian_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDravidians.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub ButtonDravidian_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDravidians.MouseEnter
        Dim bt As Button = DirectCast(sender, Button)

        ToolTipCLRB = bt.BackColor
        ToolTipCLRF = bt.ForeColor

        ' Uses the label font directly, like the plain-sample handlers above.
        ToolTipFont = LBdra.Font
        Dim TTX As String = ToolTip2.GetToolTip(bt)
        FontChangerToolTipMessage("ドラヴィダ系数字のフォントは、ここを右クリックしても変更できます。", TTX)
        ToolTip2.SetToolTip(bt, TTX & vbCrLf & "現在の設定フォント：" & LBdra.Font.Name)

        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.tag)

    End Sub

    Private Sub ButtonDravidian_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonDravidians.MouseDown
        Dim bt As Button = DirectCast(sender, Button)

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Right-click target for LBdra, identified through BFdra's name.
            LabelTagFontIndex.Tag = BFdra.Name
            LabelTagFontName.Tag = LBdra.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBdra.BackColor
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBdra.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim New_Location As Point = Control.MousePosition
            New_Location.X -= 20
            New_Location.Y -= 20
            DialogFont.Location = New_Location
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub

    ''' <summary>
    ''' Points the sample at the face named by ButtonGaijiFont.Tag at size 9, keeping the current
    ''' style, so that Tag must hold a face name. When G differs from it, a note naming the face is
    ''' appended to G, with a second line when FontCheckAvailable returns True. When G already
    ''' equals it, G is unchanged but ToolTipFont is still rebuilt.
    ''' </summary>
    Private Sub FontCheckG(ByRef G As String)
        Dim TFs As FontStyle = ToolTipFont.Style
        ToolTipFont = New Font(ButtonGaijiFont.Tag.ToString, 9, TFs)
        If G <> ButtonGaijiFont.Tag.ToString Then
            G &= vbCrLf & vbCrLf & "※選択により例示には特定外字用フォント[" &
                ButtonGaijiFont.Tag.ToString & "]を適用中"
            If FontCheckAvailable(ToolTipFont.Name) Then
                G &= vbCrLf & "◆この例示のように表示するには設定フォントを変更します。◆"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the sample to face S at size 9 in the current style, so an italic sample stays italic.
    ''' For example, G = "A" with S starting "Unifont" gives the displayable label, and G gains two
    ''' line breaks and a note naming S. If G equals S, nothing is appended, but the font is still
    ''' replaced.
    ''' </summary>
    Private Sub FontCheckS(ByRef G As String, ByVal S As String)
        Dim TFs As FontStyle = ToolTipFont.Style
        ToolTipFont = New Font(S, 9, TFs)
        ' The label depends only on whether S starts with the Unifont prefix. Any other face gets
        ' the recommended label.
        Dim F1 As String = "推奨" : If S.StartsWith("Unifont") Then F1 = "表示可能"
        If G <> S Then
            G &= vbCrLf & vbCrLf & "※選択により例示には" & F1 & "フォント[" & S & "]を適用中"
            ' The extra line is appended only when FontCheckAvailable returns True for the
            ' substituted face name.
            If FontCheckAvailable(ToolTipFont.Name) Then
                G &= vbCrLf & "◆この例示のように表示するには設定フォントを変更します。◆"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts the sample in face G itself and looks G up in L by exact match. If G is listed, one
    ''' note naming G with its label is appended. If not, the first entry that FontCheckAvailable
    ''' accepts becomes the sample and is named in the note. If no entry passes, including when L is
    ''' empty, a not-installed note is added and G stays the sample.
    ''' </summary>
    Private Sub FontCheckL(ByRef G As String, ByVal L() As String)
        Dim F1 As String = G, TFs As FontStyle = ToolTipFont.Style
        ToolTipFont = New Font(F1, 9, TFs)
        ' This label describes the active font; a face picked from L below gets its own label.
        Dim F2 As String = "推奨" : If F1.StartsWith("Unifont") Then F2 = "表示可能"
        ' F stays -1 when G is absent from L; only the first match is recorded.
        Dim F As Integer = -1
        For i As Integer = 0 To L.Length - 1
            If L(i) = F1 Then
                F = i : Exit For
            End If
        Next
        If F = -1 Then
            Dim GF As Boolean = False
            For i As Integer = 0 To L.Length - 1
                If FontCheckAvailable(L(i)) Then
                    ' The label here is worked out per candidate from L(i), not from F2, because
                    ' the candidate's face differs from G.
                    G &= vbCrLf & vbCrLf & "※選択により例示には" & If(L(i).StartsWith("Unifont"), "表示可能", "推奨") & "フォント[" & L(i) & "]を適用中"
                    G &= vbCrLf & "◆この例示のように表示するには設定フォントを変更します。◆"
                    ' Exit For keeps the first available entry in list order as the sample.
                    ToolTipFont = New Font(L(i), 9, TFs) : GF = True : Exit For
                End If
            Next
            ' For example, L = {"P", "Q"} with neither available leaves GF False. G then gets the
            ' not-installed note naming G, and the sample stays G.
            If GF = False Then
                G &= vbCrLf & vbCrLf & "■推奨フォントがインストールされていません。" & vbCrLf & vbCrLf & "※例示には[" & F1 & "]フォントを適用中"
            End If
        Else
            ' G is itself in the list, so it is kept as the sample, and only the note with its
            ' label is added.
            G &= vbCrLf & vbCrLf & "※例示には" & F2 & "フォント[" & F1 & "]を適用中"
        End If
    End Sub

End Class
