' Keeps a settings dialog's font pickers and its number-display preview in step. The font combo
' boxes list installed families that have both Regular and Italic styles, and choosing one sets a
' grid's default cell font. The four fixed bases (B, O, D, H → slots 0 to 3) and five user radixes
' (slots 0 to 4) each keep their options in per-slot arrays (cmk* and rdk*). One shared set of
' controls shows the options of whichever base radio is checked, and each control handler writes
' its value back into that slot and re-renders. Rendering starts from the sample value 92.84375,
' picks a text form from the sign, minus-style and fraction options, and passes it through
' Simul_BOH_KetaEdit and Form1.BOH_DispEdit into labels and tooltips. The radio, trackbar and
' spin-box handlers return early until Initialized is set.
Imports System.Drawing.Text

Partial Public Class Dialog2
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Fills the add-mode font list and preselects UAF, or DataGridView2's current font name when UAF
  ''' is empty. If no listed name matches, nothing is selected. Setting SelectedIndex raises
  ''' ComboBoxUserAddFont_SelectedIndexChanged, which applies that font to DataGridView2.
  ''' </summary>
  Public Sub ComboBoxUserAddFont_Initialize()

    '　ユーザー辞書登録用のComboBoxUserAddFontに一覧を入れて、さらに現在選択されているものを選択
    Dim FontLists As FontFamily() = New InstalledFontCollection().Families
    Dim fnt As FontFamily
    Dim k As Integer

    ComboBoxUserAddFont.Items.Clear()
    ' DropDownList allows only listed names to be chosen, so the change handler only ever sees
    ' names that came from InstalledFontCollection.
    ComboBoxUserAddFont.DropDownStyle = ComboBoxStyle.DropDownList
    For Each fnt In FontLists
      ' And evaluates both checks. A family without an Italic face is left out even when it is the
      ' grid's current font, and the match below then finds nothing.
      If fnt.IsStyleAvailable(System.Drawing.FontStyle.Regular) And fnt.IsStyleAvailable(System.Drawing.FontStyle.Italic) Then
        ComboBoxUserAddFont.Items.Add(fnt.Name)
      End If
    Next

    ' UAF is filled here only when empty, so a name stored earlier wins over the grid's font.
    If UAF = "" Then UAF = DataGridView2.DefaultCellStyle.Font.Name.ToString

    '　フォント名の一覧の中から当欄で選択されているフォント名と同じフォント名を選択する。
    For k = 0 To ComboBoxUserAddFont.Items.Count - 1
      ' This is plain string equality, so the stored name must match the family name exactly,
      ' including case.
      If ComboBoxUserAddFont.Items(k).ToString() = UAF Then
        ComboBoxUserAddFont.SelectedIndex = k
        Exit For
      End If
    Next

  End Sub


  ''' <summary>
  ''' Same steps as ComboBoxUserAddFont_Initialize, but it uses UDF and DataGridView3. Selecting an
  ''' entry applies that font at 18 points through ComboBoxUserDicFont_SelectedIndexChanged.
  ''' </summary>
  Public Sub ComboBoxUserDicFont_Initialize()

    '　ユーザー辞書表示用のComboBoxUserDicFontに一覧を入れて、さらに現在選択されているものを選択
    Dim FontLists As FontFamily() = New InstalledFontCollection().Families
    Dim fnt As FontFamily
    Dim k As Integer

    ComboBoxUserDicFont.Items.Clear()
    ComboBoxUserDicFont.DropDownStyle = ComboBoxStyle.DropDownList
    For Each fnt In FontLists
      If fnt.IsStyleAvailable(System.Drawing.FontStyle.Regular) And fnt.IsStyleAvailable(System.Drawing.FontStyle.Italic) Then
        ComboBoxUserDicFont.Items.Add(fnt.Name)
      End If
    Next

    If UDF = "" Then UDF = DataGridView3.DefaultCellStyle.Font.Name.ToString

    '　フォント名の一覧の中から当欄で選択されているフォント名と同じフォント名を選択する。
    For k = 0 To ComboBoxUserDicFont.Items.Count - 1
      If ComboBoxUserDicFont.Items(k).ToString() = UDF Then
        ComboBoxUserDicFont.SelectedIndex = k
        Exit For
      End If
    Next

  End Sub


  ' ------------------------------------------------------------------------------------------------
  '     CopyValueモード　語源・算用数字等のテーブルのフォントを変更する
  ' ------------------------------------------------------------------------------------------------
  Private Sub ComboBoxSyoGengoFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSyoGengoFont.SelectedIndexChanged

    ' Applies the chosen family at 9 points to DataGridView1. DGVF is shared by all three font
    ' handlers, and each one overwrites it.
    Dim Dgv As DataGridView = DataGridView1
    Dim FName As String = ""

    ' When SelectedIndex is -1, Items(-1) throws, and the catch falls back to the font the grid
    ' already uses.
    Try
      FName = ComboBoxSyoGengoFont.Items(ComboBoxSyoGengoFont.SelectedIndex).ToString
    Catch ex As Exception
      FName = Dgv.DefaultCellStyle.Font.Name.ToString
      For ctr As Integer = 0 To ComboBoxSyoGengoFont.Items.Count - 1
        ' Setting SelectedIndex here raises this handler again, nested inside this call. That
        ' nested run applies the font first; the outer run then applies the same name after the
        ' catch.
        If ComboBoxSyoGengoFont.Items(ctr).ToString = Dgv.DefaultCellStyle.Font.Name.ToString Then ComboBoxSyoGengoFont.SelectedIndex = ctr
      Next
    End Try

    ' The size is fixed at 9 points and the style is always Regular, whatever styles the family
    ' offers.
    DGVF = New System.Drawing.Font(FName, 9, Drawing.FontStyle.Regular)
    Dgv.DefaultCellStyle.Font = DGVF

  End Sub

  ' ------------------------------------------------------------------------------------------------
  '     ユーザー辞書登録モード　語源・算用数字等のテーブルのフォントを変更する
  ' ------------------------------------------------------------------------------------------------
  Private Sub ComboBoxUserAddFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxUserAddFont.SelectedIndexChanged

    ' Same flow as the CopyValue handler, applied to DataGridView2 at 9 points.
    Dim Dgv As DataGridView = DataGridView2
    Dim FName As String = ""

    Try
      FName = ComboBoxUserAddFont.Items(ComboBoxUserAddFont.SelectedIndex).ToString
    Catch ex As Exception
      FName = Dgv.DefaultCellStyle.Font.Name.ToString
      For ctr As Integer = 0 To ComboBoxUserAddFont.Items.Count - 1
        If ComboBoxUserAddFont.Items(ctr).ToString = Dgv.DefaultCellStyle.Font.Name.ToString Then ComboBoxUserAddFont.SelectedIndex = ctr
      Next
    End Try

    DGVF = New System.Drawing.Font(FName, 9, Drawing.FontStyle.Regular)
    Dgv.DefaultCellStyle.Font = DGVF

  End Sub

  ' ------------------------------------------------------------------------------------------------
  '     ユーザー辞書表示モード　ユーザー辞書　ユーザー辞書登録モードのテーブルのフォントを変更する
  ' ------------------------------------------------------------------------------------------------
  Private Sub ComboBoxUserDicFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxUserDicFont.SelectedIndexChanged

    ' Same flow, applied to DataGridView3 at 18 points.
    Dim Dgv As DataGridView = DataGridView3
    Dim FName As String = ""

    Try
      FName = ComboBoxUserDicFont.Items(ComboBoxUserDicFont.SelectedIndex).ToString
    Catch ex As Exception
      FName = Dgv.DefaultCellStyle.Font.Name.ToString
      For ctr As Integer = 0 To ComboBoxUserDicFont.Items.Count - 1
        If ComboBoxUserDicFont.Items(ctr).ToString = Dgv.DefaultCellStyle.Font.Name.ToString Then ComboBoxUserDicFont.SelectedIndex = ctr
      Next
    End Try

    DGVF = New System.Drawing.Font(FName, 18, Drawing.FontStyle.Regular)
    Dgv.DefaultCellStyle.Font = DGVF

  End Sub


  ' ------------------------------------------------------------------------------------------------
  '     方眼紙モード　10～20を超える桁数で文字の大きさを調整する
  ' ------------------------------------------------------------------------------------------------
  Private Sub ComboBoxMaxDecimal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMaxDecimal.SelectedIndexChanged
    Call MaxDecimal()
  End Sub

  ''' <summary>
  ''' Caps the decimal-places spin box at the digit count chosen in ComboBoxMaxDecimal. It needs a
  ''' selected item whose value converts to Integer.
  ''' </summary>
  Private Sub MaxDecimal()
    Dim MAxKeta As Integer = ComboBoxMaxDecimal.Items(ComboBoxMaxDecimal.SelectedIndex)

    ' Value is lowered to the new limit before Maximum is set, so a smaller limit never leaves the
    ' current value above it. For example, value 15 with limit 12 becomes 12.
    If NumUDdecimal.Value > MAxKeta Then
      NumUDdecimal.Value = MAxKeta
    End If
    NumUDdecimal.Maximum = MAxKeta
  End Sub


  ''' <summary>
  ''' Handles the four base radios B, O, D and H. It loads that base's stored options into the
  ''' shared controls.
  ''' </summary>
  Private Sub rbCmplS_CheckedChanged(sender As Object, e As EventArgs) Handles rbCmplH.CheckedChanged, _
              rbCmplB.CheckedChanged, rbCmplD.CheckedChanged, rbCmplO.CheckedChanged

    If Not Initialized Then Exit Sub
    Dim rb As RadioButton = CType(sender, RadioButton)
    ' CheckedChanged fires for the button being cleared as well as for the one being checked. Only
    ' the newly checked one loads options, so the load runs once per switch.
    If rb.Checked = False Then Exit Sub
    Call SelectedCmpl2CTRL(rb)

  End Sub

  ''' <summary>
  ''' Copies the stored options of the selected base into the shared controls. Each assignment
  ''' raises that control's handler, which writes the same value back into the slot and re-renders
  ''' the base.
  ''' </summary>
  Private Sub SelectedCmpl2CTRL(rb As RadioButton)

    Dim n As Integer = rbCmplBODH()

    ' The branch is decided from the stored flag before any control changes. The handler fired by
    ' the first assignment may briefly store the wrong value, but the second assignment writes the
    ' stored flag back.
    If cmkk(n) Then
      rbkCmpl0.Checked = False : rbkCmpl1.Checked = True
    Else
      rbkCmpl0.Checked = True : rbkCmpl1.Checked = False
    End If
    If cmki(n) Then
      rbiCmpl0.Checked = False : rbiCmpl1.Checked = True
    Else
      rbiCmpl0.Checked = True : rbiCmpl1.Checked = False
    End If
    TbkCmpl.Value = cmkt(n)
    NumUpDnCmpl.Value = cmkn(n)

  End Sub

  ''' <summary>
  ''' Select Case True takes the first Case whose Checked is True, giving B=0, O=1, D=2, H=3. With
  ''' no radio checked it returns 0. The slot numbers match the k values used in procBina through
  ''' procHexa.
  ''' </summary>
  Private Function rbCmplBODH() As Integer
    Dim a As Integer = 0
    Dim b As Boolean = True
    Select Case b
      Case rbCmplB.Checked : a = 0
      Case rbCmplO.Checked : a = 1
      Case rbCmplD.Checked : a = 2
      Case rbCmplH.Checked : a = 3
    End Select
    Return a
  End Function

  ''' <summary>
  ''' Loads the chosen radix's options into the shared controls, then renders that radix.
  ''' </summary>
  Private Sub rbRdixS_CheckedChanged(sender As Object, e As EventArgs) Handles rbRadix1.CheckedChanged, _
              rbRadix2.CheckedChanged, rbRadix3.CheckedChanged, rbRadix4.CheckedChanged, rbRadix5.CheckedChanged

    If Not Initialized Then Exit Sub
    Dim rb As RadioButton = CType(sender, RadioButton)
    If rb.Checked = False Then Exit Sub
    Call SelectedRdix2CTRL(rb)

    ' This render is needed even when no loaded value differs from what the controls already
    ' showed, because then no change events fire.
    Dim n As Integer = rbRadix1to5()
    Call procRdix(n)

  End Sub

  ''' <summary>
  ''' Radix counterpart of SelectedCmpl2CTRL. It also restores the rdks flag and the display-format
  ''' (RBdr) and second-choice (RBcr) radio positions.
  ''' </summary>
  Private Sub SelectedRdix2CTRL(rb As RadioButton)

    Dim n As Integer = rbRadix1to5()

    If rdkk(n) Then
      rbkRdix0.Checked = False : rbkRdix1.Checked = True
    Else
      rbkRdix0.Checked = True : rbkRdix1.Checked = False
    End If
    If rdki(n) Then
      rbiRdix0.Checked = False : rbiRdix1.Checked = True
    Else
      rbiRdix0.Checked = True : rbiRdix1.Checked = False
    End If
    TbkRdix.Value = rdkt(n)
    NumUpDnRdix.Value = rdkn(n)
    If rdks(n) Then
      rbsRdix0.Checked = False : rbsRdix1.Checked = True
    Else
      rbsRdix0.Checked = True : rbsRdix1.Checked = False
    End If

    ' rdkd(n) and rdkc(n) are used directly as indexes, so they must lie within RBdr and RBcr.
    ' Checking these radios raises rbdRdixS and rbcRdixS, which store the same index back.
    RBdr(rdkd(n)).Checked = True
    RBcr(rdkc(n)).Checked = True

  End Sub

  ''' <summary>
  ''' Maps rbRadix1 to rbRadix5 onto slots 0 to 4, with the same first-checked rule as rbCmplBODH.
  ''' It returns 0 when none is checked.
  ''' </summary>
  Private Function rbRadix1to5() As Integer
    Dim a As Integer = 0
    Dim b As Boolean = True
    Select Case b
      Case rbRadix1.Checked : a = 0
      Case rbRadix2.Checked : a = 1
      Case rbRadix3.Checked : a = 2
      Case rbRadix4.Checked : a = 3
      Case rbRadix5.Checked : a = 4
    End Select
    Return a
  End Function

  ''' <summary>
  ''' Stores the trackbar value for the selected base only and re-renders that base alone. The other
  ''' three bases keep their own values in cmkt.
  ''' </summary>
  Private Sub TbkCmpl_ValueChanged(sender As Object, e As EventArgs) Handles TbkCmpl.ValueChanged
    If Not Initialized Then Exit Sub

    LbkCmpl.Text = TbkCmpl.Value.ToString
    Dim n As Integer = rbCmplBODH()
    cmkt(n) = TbkCmpl.Value

    Select Case n
      Case 0 : procBina()
      Case 1 : procOcta()
      Case 2 : procDeci()
      Case 3 : procHexa()
    End Select
    CmplALLorNOT()

  End Sub

  ''' <summary>
  ''' Radix counterpart: it stores rdkt for the selected radix, re-renders it, and then calls
  ''' RdixALLorNOT.
  ''' </summary>
  Private Sub TbkRdix_ValueChanged(sender As Object, e As EventArgs) Handles TbkRdix.ValueChanged

    If Not Initialized Then Exit Sub

    LbkRdix.Text = TbkRdix.Value.ToString
    Dim n As Integer = rbRadix1to5()
    rdkt(n) = TbkRdix.Value
    Call procRdix(n)
    RdixALLorNOT()

  End Sub

  ''' <summary>
  ''' Both radios of the pair raise this handler. Whichever fires, cmkk(n) is read from rbkCmpl1, so
  ''' it ends up matching the final state.
  ''' </summary>
  Private Sub rbkCmplS_CheckedChanged(sender As Object, e As EventArgs) Handles rbkCmpl0.CheckedChanged, rbkCmpl1.CheckedChanged

    If Not Initialized Then Exit Sub

    Dim n As Integer = rbCmplBODH()
    cmkk(n) = rbkCmpl1.Checked

    Select Case n
      Case 0 : procBina()
      Case 1 : procOcta()
      Case 2 : procDeci()
      Case 3 : procHexa()
    End Select
    CmplALLorNOT()

  End Sub

  Private Sub rbkRdixS_CheckedChanged(sender As Object, e As EventArgs) Handles rbkRdix0.CheckedChanged, rbkRdix1.CheckedChanged

    If Not Initialized Then Exit Sub

    Dim n As Integer = rbRadix1to5()
    rdkk(n) = rbkRdix1.Checked
    Call procRdix(n)
    RdixALLorNOT()

  End Sub

  ''' <summary>
  ''' The hex letter-case choice is not stored per base. Hexa_TextAndHantei reads rbhxCmpl1
  ''' directly, so only the hex preview needs redrawing.
  ''' </summary>
  Private Sub rbsCmplS_CheckedChanged(sender As Object, e As EventArgs) Handles rbhxCmpl0.CheckedChanged, rbhxCmpl1.CheckedChanged

    If Not Initialized Then Exit Sub

    Call procHexa()

  End Sub

  Private Sub rbsRdixS_CheckedChanged(sender As Object, e As EventArgs) Handles rbsRdix0.CheckedChanged, rbsRdix1.CheckedChanged

    If Not Initialized Then Exit Sub

    Dim n As Integer = rbRadix1to5()
    rdks(n) = rbsRdix1.Checked
    Call procRdix(n)
    RdixALLorNOT()

  End Sub

  Private Sub rbiCmplS_CheckedChanged(sender As Object, e As EventArgs) Handles rbiCmpl0.CheckedChanged, rbiCmpl1.CheckedChanged

    If Not Initialized Then Exit Sub
    Dim n As Integer = rbCmplBODH()
    cmki(n) = rbiCmpl1.Checked

    Select Case n
      Case 0 : procBina()
      Case 1 : procOcta()
      Case 2 : procDeci()
      Case 3 : procHexa()
    End Select
    CmplALLorNOT()

  End Sub

  Private Sub rbiRdixS_CheckedChanged(sender As Object, e As EventArgs) Handles rbiRdix0.CheckedChanged, rbiRdix1.CheckedChanged

    If Not Initialized Then Exit Sub

    Dim n As Integer = rbRadix1to5()
    rdki(n) = rbiRdix1.Checked
    Call procRdix(n)
    RdixALLorNOT()

  End Sub

  Private Sub NumUpDnCmpl_ValueChanged(sender As Object, e As EventArgs) Handles NumUpDnCmpl.ValueChanged

    If Not Initialized Then Exit Sub

    Dim n As Integer = rbCmplBODH()
    cmkn(n) = NumUpDnCmpl.Value
    Select Case n
      Case 0 : procBina()
      Case 1 : procOcta()
      Case 2 : procDeci()
      Case 3 : procHexa()
    End Select
    CmplALLorNOT()

  End Sub

  Private Sub NumUpDnRdix_ValueChanged(sender As Object, e As EventArgs) Handles NumUpDnRdix.ValueChanged

    If Not Initialized Then Exit Sub
    Dim n As Integer = rbRadix1to5()
    rdkn(n) = NumUpDnRdix.Value

    Call procRdix(n)
    RdixALLorNOT()

  End Sub

  ''' <summary>
  ''' Renders the binary preview (slot 0). The sample text and header come from Bina_TextAndHantei,
  ''' then digit editing uses slot 0's count and trackbar value.
  ''' </summary>
  Private Sub procBina()
    Dim k As Integer = 0 : Dim t As String = "" : Dim b1 As Boolean = False : Dim b2 As Boolean = False : Dim hdr As String = ""
    '                                  文字列　　　[Byte]の大きい部分        ０入りで補正　ビット大
    Call Bina_TextAndHantei(t, b1, b2, hdr)
    ' t is both the source text and the last argument, and the following steps use t as the edited
    ' text.
    Call Simul_BOH_KetaEdit(t, b1, b2, cmkn(k), cmkt(k), "B", t)

    ' gRBbd is the format index chosen by the rbdBina radios.
    Call Form1.BOH_DispEdit("Bina", gRBbd, t, t)
    ' MinusFugou runs only for a negative value with minus style rbmnCmpl0. The other styles
    ' already came through the row chosen in Bina_TextAndHantei. k + 53 gives each base its own
    ' argument.
    If rbdpCmplNEGATIVE.Checked Then
      If rbmnCmpl0.Checked Then
        Call MinusFugou(t, k + 53, t)
      End If
    End If

    LbsBina.Text = t & txtAddBin '　右下に表示
    LBn020.Text = hdr & t '　1欄目に二進数を表示
    Call ToolTip1.SetToolTip(rbCmplB, t)

  End Sub

  ''' <summary>
  ''' Octal preview (slot 1), following the same steps as procBina with gRBod and the octal labels.
  ''' </summary>
  Private Sub procOcta()
    Dim k As Integer = 1 : Dim t As String = "" : Dim b1 As Boolean = False : Dim b2 As Boolean = False : Dim hdr As String = ""
    Call Octa_TextAndHantei(t, b1, b2, hdr)
    Call Simul_BOH_KetaEdit(t, b1, b2, cmkn(k), cmkt(k), "O", t)

    Call Form1.BOH_DispEdit("Octa", gRBod, t, t)
    If rbdpCmplNEGATIVE.Checked Then
      If rbmnCmpl0.Checked Then
        Call MinusFugou(t, k + 53, t)
      End If
    End If

    LbsOcta.Text = t & txtAddOct
    LBn080.Text = hdr & t
    Call ToolTip1.SetToolTip(rbCmplO, t)

  End Sub

  ''' <summary>
  ''' Decimal preview (slot 2), following the same steps with gRBjd and the decimal labels.
  ''' </summary>
  Private Sub procDeci()
    Dim k As Integer = 2 : Dim t As String = "" : Dim b1 As Boolean = False : Dim b2 As Boolean = False : Dim hdr As String = ""
    Call Deci_TextAndHantei(t, b1, b2, hdr)
    Call Simul_BOH_KetaEdit(t, b1, b2, cmkn(k), cmkt(k), "D", t)

    Call Form1.BOH_DispEdit("Deci", gRBjd, t, t)
    If rbdpCmplNEGATIVE.Checked Then
      If rbmnCmpl0.Checked Then
        Call MinusFugou(t, k + 53, t)
      End If
    End If

    LbsDeci.Text = t & txtAddDec

    LBn100.Text = hdr & t
    Call ToolTip1.SetToolTip(rbCmplD, t)
  End Sub

  ''' <summary>
  ''' Hex preview (slot 3), following the same steps with gRBhd and the hex labels.
  ''' </summary>
  Private Sub procHexa()
    Dim k As Integer = 3 : Dim t As String = "" : Dim b1 As Boolean = False : Dim b2 As Boolean = False : Dim hdr As String = ""
    Call Hexa_TextAndHantei(t, b1, b2, hdr)
    Call Simul_BOH_KetaEdit(t, b1, b2, cmkn(k), cmkt(k), "H", t)

    Call Form1.BOH_DispEdit("Hexa", gRBhd, t, t)
    If rbdpCmplNEGATIVE.Checked Then
      If rbmnCmpl0.Checked Then
        Call MinusFugou(t, k + 53, t)
      End If
    End If
    LbsHexa.Text = t & txtAddHex

    LBn160.Text = hdr & t   '　ヘッダも付けて表示(改行が入らないので　位置が設定できている）
    Call ToolTip1.SetToolTip(rbCmplH, t)

  End Sub

  ''' <summary>
  ''' Renders radix slot n (0 to 4) whether or not it is the selected one. This lets sign and
  ''' fraction changes redraw all five rows.
  ''' </summary>
  Private Sub procRdix(n As Integer)

    Dim t As String = "" : Dim b1 As Boolean = False : Dim b2 As Boolean = False 'n = 0～4 radix1～5
    Call Rdix_TextAndHantei(t, b1, b2)
    ' Rdix_TextAndHantei returns the flags of the currently selected radix. They are replaced here
    ' with slot n's own flags, so loops over 0 to 4 render each row with its own options.
    b1 = rdki(n) : b2 = rdkk(n)
    Call Simul_BOH_KetaEdit(t, b1, b2, rdkn(n), rdkt(n), n.ToString, t)

    Call Form1.BOH_DispEdit(rdrd(n).ToString, rdkd(n), t, t)
    If rbdpRdixNEGATIVE.Checked Then
      ' Radixes have no minus-style choice, so MinusFugou runs whenever the value is negative,
      ' with n + 48 as its argument.
      Call MinusFugou(t, n + 48, t)
    End If
    Dim n1to5 As Integer = rbRadix1to5()

    ' The shared bottom-right label shows only the selected radix, so rendering other rows does
    ' not overwrite it.
    If n = n1to5 Then LbsRdix.Text = t & txtAddRdx

    Dim LB1to5() As Label = New Label() {LBnN1, LBnN2, LBnN3, LBnN4, LBnN5}
    ' The row label is that radix's spin-box value in full-width text, followed by the rendered
    ' sample.
    LB1to5(n).Text = RadixValueText(n) & t
    Call ToolTip1.SetToolTip(RBRX(n), t)

    Dim LB1to5x() As Label = New Label() {LBsmlRadix1, LBsmlRadix2, LBsmlRadix3, LBsmlRadix4, LBsmlRadix5}
    Call ToolTip1.SetToolTip(LB1to5x(n), t)
    Call ToolTip1.SetToolTip(NmRx(n), t)

  End Sub

  Private Function RadixValueText(ByVal K As Integer) '　K=0～4(Radix1～5）

    Dim v As Integer = 0 : Dim vs As String = "" : Dim t As String = ""
    v = NmRx(K).Value : vs = v.ToString
    t = "（" & StrConv(vs, VbStrConv.Wide, 0) & "進数） 表示形式：　"
    ' The leading full-width space pads one-digit bases to the width of two-digit ones, so the
    ' rows line up.
    If vs.Length = 1 Then t = "　" & t
    Return t

  End Function

  ' 十進が一番簡単な桁寄せ　　　　　小数点以下何桁まで　　　　0:none 1:.1234 2:.12345
  Private Sub Deci_TextAndHantei(ByRef t As String, ByRef b1 As Boolean, ByRef b2 As Boolean, ByRef hdr As String)

    ' Picks the decimal sample form. Slot 2 supplies the ki and kk flags.
    Dim k As Integer = 2
    Dim n As Integer = 0
    hdr = "92.84375" : t = "92.84375" '　ヘッダー設定
    ' Rows 0 to 2 keep the fraction and rows 3 to 5 are integer-only. 907.15625 + 92.84375 = 1000,
    ' and 907.15624 is one less in the last place. Likewise 908 + 92 = 1000 and 907 + 92 = 999.
    Dim ans() As String = {"92.84375",
                           "907.15624", "907.15625",
                           "92", "907", "908"}

    If rbdpCmplPOSITIVE.Checked Then
      n = 0 '　正の数
    Else
      ' rbmnCmpl0 and rbmnCmpl1 both use the plain digits (row 0). rbmnCmpl2 picks row 1 and
      ' rbmnCmpl3 picks row 2.
      Select Case True
        Case rbmnCmpl0.Checked, rbmnCmpl1.Checked : n = 0 '　負の数
        Case rbmnCmpl2.Checked : n = 1
        Case rbmnCmpl3.Checked : n = 2
      End Select
    End If
    '　小数点チェックが無い時は　下の段から選択
    If cbdpCmplSyousu.Checked = False Then
      n = n + 3
      hdr = "92"
    End If

    t = ans(n)
    If rbdpCmplNEGATIVE.Checked Then
      ' The minus sign is added for every negative case, including the rows that hold complement
      ' digits.
      t = "-" & t
      hdr = "-" & hdr
    End If
    hdr = "[" & hdr & "]→　" '　ヘッダーの編集
    ' The decimal suffix is cleared, so procDeci appends nothing to LbsDeci.
    txtAddDec = ""

    b1 = cmki(k) : b2 = cmkk(k)

  End Sub

  Private Sub Bina_TextAndHantei(ByRef t As String, ByRef b1 As Boolean, ByRef b2 As Boolean, ByRef hdr As String)

    Dim k As Integer = 0
    Dim n As Integer = 0
    hdr = "92.84375" : t = "1011100.11011" '　ヘッダー設定
    ' 1011100.11011 is 92.84375 in binary. Adding 10100011.00100 to it gives 11111111.11111, and
    ' 10100011.00101 is one more in the last place. The integer-only rows follow the same pattern:
    ' 10100011 + 1011100 = 11111111.
    Dim ans() As String = {"1011100.11011",
                           "10100011.00100", "10100011.00101",
                           "1011100", "10100011", "10100100"}

    If rbdpCmplPOSITIVE.Checked Then
      n = 0 '　正の数
    Else
      Select Case True
        Case rbmnCmpl0.Checked, rbmnCmpl1.Checked : n = 0 '　負の数
        Case rbmnCmpl2.Checked : n = 1
        Case rbmnCmpl3.Checked : n = 2
      End Select
    End If
    '　小数点チェックが無い時は　下の段から選択
    If cbdpCmplSyousu.Checked = False Then
      n = n + 3
      hdr = "92"
    End If

    t = ans(n)
    If rbdpCmplNEGATIVE.Checked Then
      t = "-" & t
      hdr = "-" & hdr
    End If
    hdr = "[" & hdr & "]→　" '　ヘッダーの編集
    txtAddBin = ""

    b1 = cmki(k)
    b2 = cmkk(k)

  End Sub

  Private Sub Octa_TextAndHantei(ByRef t As String, ByRef b1 As Boolean, ByRef b2 As Boolean, ByRef hdr As String)

    Dim k As Integer = 1
    Dim n As Integer = 0
    hdr = "92.84375" : t = "134.66" '　ヘッダー設定
    ' 134.66 is 92.84375 in octal. 134.66 + 7643.11 = 7777.77 in octal, and 7643.12 is one more in
    ' the last place.
    Dim ans() As String = {"134.66",
                           "7643.11", "7643.12",
                           "134", "7643", "7644"}

    If rbdpCmplPOSITIVE.Checked Then
      n = 0 '　正の数
    Else
      Select Case True
        Case rbmnCmpl0.Checked, rbmnCmpl1.Checked : n = 0 '　負の数
        Case rbmnCmpl2.Checked : n = 1
        Case rbmnCmpl3.Checked : n = 2
      End Select
    End If
    '　小数点チェックが無い時は　下の段から選択
    If cbdpCmplSyousu.Checked = False Then
      n = n + 3
      hdr = "92"
    End If

    t = ans(n)
    If rbdpCmplNEGATIVE.Checked Then
      t = "-" & t
      hdr = "-" & hdr
    End If
    hdr = "[" & hdr & "]→　" '　ヘッダーの編集
    txtAddOct = ""

    b1 = cmki(k)
    b2 = cmkk(k)

  End Sub

  Private Sub Hexa_TextAndHantei(ByRef t As String, ByRef b1 As Boolean, ByRef b2 As Boolean, ByRef hdr As String)

    Dim k As Integer = 3
    Dim n As Integer = 0
    hdr = "92.84375" : t = "5C.D8" '　ヘッダー設定
    ' 5C.D8 is 92.84375 in hexadecimal. 5C.D8 + FA3.27 = FFF.FF, and FA3.28 is one more in the
    ' last place.
    Dim ans() As String = {"5C.D8",
                           "FA3.27", "FA3.28",
                           "5C", "FA3", "FA4"}

    If rbdpCmplPOSITIVE.Checked Then
      n = 0 '　正の数
    Else
      Select Case True
        Case rbmnCmpl0.Checked, rbmnCmpl1.Checked : n = 0 '　負の数
        Case rbmnCmpl2.Checked : n = 1
        Case rbmnCmpl3.Checked : n = 2
      End Select
    End If
    '　小数点チェックが無い時は　下の段から選択
    If cbdpCmplSyousu.Checked = False Then
      n = n + 3
      hdr = "92"
    End If

    t = ans(n)
    If rbdpCmplNEGATIVE.Checked Then
      t = "-" & t
      hdr = "-" & hdr
    End If
    hdr = "[" & hdr & "]→　" '　ヘッダーの編集

    ' Lowercasing happens after the header is built, so only the digits change. For example,
    ' "FA3.27" becomes "fa3.27".
    If rbhxCmpl1.Checked Then t = t.ToLower
    txtAddHex = ""

    b1 = cmki(k)
    b2 = cmkk(k)

  End Sub


  ''' <summary>
  ''' The radix sample ignores the sign-style and complement rows. It has only a fraction form and
  ''' an integer form, and the flags come from the currently selected radix.
  ''' </summary>
  Private Sub Rdix_TextAndHantei(ByRef t As String, ByRef b1 As Boolean, ByRef b2 As Boolean)

    Dim r1to5 As Integer = rbRadix1to5()
    Dim n As Integer = 0

    t = "11011.010101"
    Dim ans() As String = {"11011.010101", "11011"}

    If cbdpRdixSyousu.Checked Then
      n = 0
    Else
      n = 1
    End If

    t = ans(n)
    If rbdpRdixNEGATIVE.Checked Then t = "-" & t
    txtAddRdx = ""

    b1 = rdki(r1to5)
    b2 = rdkk(r1to5)

  End Sub

  '--------------------------------------------------
  ' Commonモード　表示変換形式　～05、～10、～16 を選択するイベントメソッド
  Private Sub rbdDeciS_CheckedChanged(sender As Object, e As EventArgs) Handles rbdDeci00.CheckedChanged, rbdDeci01.CheckedChanged, rbdDeci02.CheckedChanged, rbdDeci03.CheckedChanged, rbdDeci04.CheckedChanged, rbdDeci05.CheckedChanged, rbdDeci06.CheckedChanged, _
              rbdDeci07.CheckedChanged, rbdDeci08.CheckedChanged, rbdDeci09.CheckedChanged, rbdDeci10.CheckedChanged, rbdDeci11.CheckedChanged, rbdDeci12.CheckedChanged, rbdDeci13.CheckedChanged, rbdDeci14.CheckedChanged

    If Not Initialized Then Exit Sub
    Dim rbC As RadioButton = CType(sender, RadioButton)
    If rbC.Checked = False Then Exit Sub

    Dim i As Integer = 0
    ' The first checked radio in RBdj sets gRBjd. It is one value for decimal, not stored per
    ' slot, and procDeci passes it to BOH_DispEdit.
    For i = 0 To RBdj.Length - 1
      If RBdj(i).Checked Then gRBjd = i : Exit For
    Next

    Call procDeci()

  End Sub

  Private Sub rbdBinaS_CheckedChanged(sender As Object, e As EventArgs) Handles rbdBina00.CheckedChanged, rbdBina01.CheckedChanged, rbdBina02.CheckedChanged, rbdBina03.CheckedChanged, rbdBina04.CheckedChanged, rbdBina05.CheckedChanged, rbdBina06.CheckedChanged, _
              rbdBina07.CheckedChanged, rbdBina08.CheckedChanged, rbdBina09.CheckedChanged, rbdBina10.CheckedChanged, rbdBina11.CheckedChanged, rbdBina12.CheckedChanged, rbdBina13.CheckedChanged, rbdBina14.CheckedChanged
    If Not Initialized Then Exit Sub
    Dim rbC As RadioButton = CType(sender, RadioButton)
    If rbC.Checked = False Then Exit Sub

    Dim i As Integer = 0
    For i = 0 To RBdb.Length - 1
      If RBdb(i).Checked Then gRBbd = i : Exit For
    Next

    Call procBina()

  End Sub

  Private Sub rbdOctaS_CheckedChanged(sender As Object, e As EventArgs) Handles rbdOcta00.CheckedChanged, rbdOcta01.CheckedChanged, rbdOcta02.CheckedChanged, rbdOcta03.CheckedChanged, rbdOcta04.CheckedChanged, rbdOcta05.CheckedChanged, rbdOcta06.CheckedChanged, _
              rbdOcta07.CheckedChanged, rbdOcta08.CheckedChanged, rbdOcta09.CheckedChanged, rbdOcta10.CheckedChanged, rbdOcta11.CheckedChanged, rbdOcta12.CheckedChanged, rbdOcta13.CheckedChanged, rbdOcta14.CheckedChanged
    If Not Initialized Then Exit Sub
    Dim rbC As RadioButton = CType(sender, RadioButton)
    If rbC.Checked = False Then Exit Sub

    Dim i As Integer = 0
    For i = 0 To RBdo.Length - 1
      If RBdo(i).Checked Then gRBod = i : Exit For
    Next

    Call procOcta()

  End Sub

  Private Sub rbdHexaS_CheckedChanged(sender As Object, e As EventArgs) Handles rbdHexa00.CheckedChanged, rbdHexa01.CheckedChanged, rbdHexa02.CheckedChanged, rbdHexa03.CheckedChanged, rbdHexa04.CheckedChanged, rbdHexa05.CheckedChanged, rbdHexa06.CheckedChanged, _
              rbdHexa07.CheckedChanged, rbdHexa08.CheckedChanged, rbdHexa09.CheckedChanged, rbdHexa10.CheckedChanged, rbdHexa11.CheckedChanged, rbdHexa12.CheckedChanged, rbdHexa13.CheckedChanged, rbdHexa14.CheckedChanged
    If Not Initialized Then Exit Sub
    Dim rbC As RadioButton = CType(sender, RadioButton)
    If rbC.Checked = False Then Exit Sub

    Dim i As Integer = 0
    For i = 0 To RBdh.Length - 1
      If RBdh(i).Checked Then gRBhd = i : Exit For
    Next

    Call procHexa()

  End Sub

  Private Sub rbdRdixS_CheckedChanged(sender As Object, e As EventArgs) Handles rbdRadix0.CheckedChanged, rbdRadix1.CheckedChanged, rbdRadix2.CheckedChanged, rbdRadix3.CheckedChanged, _
              rbdRadix4.CheckedChanged, rbdRadix5.CheckedChanged, rbdRadix6.CheckedChanged

    If Not Initialized Then Exit Sub
    Dim rbC As RadioButton = CType(sender, RadioButton)
    If rbC.Checked = False Then Exit Sub

    Dim i As Integer = 0
    For i = 0 To RBdr.Length - 1
      ' The chosen format index is copied into rdkd(n), so each radix remembers its own format.
      If RBdr(i).Checked Then gRBrd = i : Exit For
    Next

    Dim n As Integer = rbRadix1to5()
    rdkd(n) = gRBrd
    Call procRdix(n)
    RdixALLorNOT()

  End Sub

  Private Sub rbcRdixS_CheckedChanged(sender As Object, e As EventArgs) Handles rbcRdix0.CheckedChanged, rbcRdix1.CheckedChanged, rbcRdix2.CheckedChanged, rbcRdix3.CheckedChanged

    If Not Initialized Then Exit Sub
    Dim rbC As RadioButton = CType(sender, RadioButton)
    If rbC.Checked = False Then Exit Sub

    Dim i As Integer = 0 : Dim k As Integer = 0
    For i = 0 To RBcr.Length - 1
      ' k stays 0 if no radio in RBcr is checked.
      If RBcr(i).Checked Then k = i : Exit For
    Next
    Dim n As Integer = rbRadix1to5()
    rdkc(n) = k
    Call procRdix(n)
    RdixALLorNOT()

  End Sub

  '　入力数値マイナス表示
  Private Sub rbdpCmplS_CheckedChanged(sender As Object, e As EventArgs) Handles rbdpCmplPOSITIVE.CheckedChanged, rbdpCmplNEGATIVE.CheckedChanged

    If Not Initialized Then Exit Sub
    ' The sign choice is passed to Form1, and all four bases are redrawn because the sample row
    ' and the minus sign depend on it. With no Checked filter, a switch can run this once for each
    ' of the two radios.
    Form1.CmplNEGA = rbdpCmplNEGATIVE.Checked
    Call procBina() : Call procOcta() : Call procDeci() : Call procHexa()

  End Sub

  Private Sub rbdpRdixS_CheckedChanged(sender As Object, e As EventArgs) Handles rbdpRdixPOSITIVE.CheckedChanged, rbdpRdixNEGATIVE.CheckedChanged

    If Not Initialized Then Exit Sub
    ' The sign applies to every radix, so all five rows are redrawn. RdixALLorNOT is not called
    ' here.
    Form1.RdixNEGA = rbdpRdixNEGATIVE.Checked
    For i = 0 To 4
      Call procRdix(i)
    Next

  End Sub

  '　隠し小数点表示
  Private Sub cbdpCmplSyousu_CheckedChanged(sender As Object, e As EventArgs) Handles cbdpCmplSyousu.CheckedChanged

    If Not Initialized Then Exit Sub
    ' The fraction choice moves every base between rows 0 to 2 and rows 3 to 5, so all four bases
    ' are redrawn.
    Form1.CmplSYOSU = cbdpCmplSyousu.Checked
    Call procBina() : Call procOcta() : Call procDeci() : Call procHexa()

  End Sub

  Private Sub cbdpRdixSyousu_CheckedChanged(sender As Object, e As EventArgs) Handles cbdpRdixSyousu.CheckedChanged

    If Not Initialized Then Exit Sub
    Form1.RdixSYOSU = cbdpRdixSyousu.Checked
    For i = 0 To 4
      Call procRdix(i)
    Next

  End Sub

  '　マイナスの表示　変更
  Private Sub rbmnCmpl_CheckedChanged(sender As Object, e As EventArgs) Handles rbmnCmpl0.CheckedChanged, rbmnCmpl1.CheckedChanged, rbmnCmpl2.CheckedChanged, rbmnCmpl3.CheckedChanged

    If Not Initialized Then Exit Sub
    Dim rb As RadioButton = CType(sender, RadioButton)
    If rb.Checked Then
      Dim c As Integer = 0
      ' The sender's position in RBmn gives the minus-style index stored in Form1.CmplMINUS. There
      ' is no Exit For, so if names repeated, the last match would win. c stays 0 when nothing
      ' matches.
      For i = 0 To RBmn.Length - 1
        If rb.Name = RBmn(i).Name Then c = i
      Next
      Form1.CmplMINUS = c
      Call procBina() : Call procOcta() : Call procDeci() : Call procHexa()
    End If

  End Sub

End Class
