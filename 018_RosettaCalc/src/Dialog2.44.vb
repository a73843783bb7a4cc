Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Jagged array of cuneiform radio groups: row i is one group, and the position of its checked
    ''' button becomes option slot i in CuneiOPT.
    ''' </summary>
    Dim RBcf()() As RadioButton
    ''' <summary>
    ''' Cuneiform check boxes; box m fills option slot m + RBcf.Length, so the slots follow straight
    ''' after the radio groups.
    ''' </summary>
    Dim CBcf() As CheckBox
    Dim RBrm() As RadioButton
    Dim CBrm() As CheckBox
    ''' <summary>
    ''' Accepted as one more compatible name in every font list below, next to the named cuneiform
    ''' fonts.
    ''' </summary>
    Dim TokuteiGaijiFNM As String 'このプログラム専用の外字フォント名
    ''' <summary>
    ''' Must be allocated with at least six elements before RumiChanged runs, which writes indexes 0
    ''' to 5.
    ''' </summary>
    Public RumiLine() As Integer    'ルミ数字選択ラインのIndexと文字数

    ''' <summary>
    ''' Rebuilds the Rumi preview from the current controls and records the returned position data
    ''' in RumiLine.
    ''' </summary>
    Private Sub RumiChanged()
        Dim tmp As String
        Dim RumiName As String = "Rumi"
        LBrum.Tag = RumiName
        CBrum.Tag = RumiName
        LabelRumi1.Tag = RumiName
        LabelRumi2.Tag = RumiName
        Dim RCrmLine As String
        Dim KanjiSW As Boolean
        RCrmLine = ""
        ' Slots 0 to 2 are on/off flags from CBrm and slot 3 is the index of the chosen RBrm. The
        ' defaults 1,1,1,0 are used until Initialized is set.
        Dim RumiOPT(3) As Integer
        RumiOPT(0) = 1
        RumiOPT(1) = 1
        RumiOPT(2) = 1
        RumiOPT(3) = 0
        Dim n, m As Integer
        If Initialized Then
            ' Check box n writes slot n, so this relies on CBrm having no more than three boxes; a
            ' fourth would overwrite the radio index in slot 3.
            For n = 0 To CBrm.Length - 1
                If CBrm(n).Checked Then
                    RumiOPT(n) = 1
                Else
                    RumiOPT(n) = 0
                End If
            Next
            For m = 0 To RBrm.Length - 1
                If RBrm(m).Checked Then
                    RumiOPT(3) = m
                    ' Setting the loop variable past the end stops the loop at the first checked
                    ' button.
                    m = RBrm.Length
                End If
            Next
        End If
        ' Form1's Rumi counters are reset before the call so that the values read back afterwards
        ' come only from this rendering of "1987".
        Form1.RumiZERO = 0 'ruminit---のコピー（ここから
        Form1.RumiLENG = -2
        Form1.Rumi1000 = -2
        Form1.Rumi1000000 = -2
        Form1.RumiRtoL = 0  'ruminit---のコピー（ここまで
        Form1.MyOwnSW = False '連動しないトリガーなので
        Form1.CalledFromSettei = True
        ' RCrmLine starts empty, and the lines below rely on this call to fill it with the
        ' rendered sample.
        Form1.RumiStyle("1987", RCrmLine, RumiOPT)
        tmp = "[1,987]→　"
        RumiLine(0) = Form1.RumiZERO
        RumiLine(1) = Form1.RumiZERO
        RumiLine(2) = Form1.RumiLENG
        RumiLine(3) = Form1.Rumi1000
        RumiLine(4) = Form1.Rumi1000000
        RumiLine(5) = Form1.RumiRtoL
        RumiLine(0) += tmp.Length
        LBrum.Text = tmp & RCrmLine
        ToolTip1.SetToolTip(LBrum, RCrmLine)
        ToolTip1.SetToolTip(CBrum, RCrmLine)
        ToolTip1.SetToolTip(LabelRumi1, RCrmLine)
        ToolTip1.SetToolTip(LabelRumi2, RCrmLine)
        Dim s As String = "𐹠𐹡𐹢𐹣𐹤𐹥𐹦𐹧𐹨𐹩" '0〜9
        Dim r As String = "5_4_3_2_1_0_/_._-_>" '基本の覚え方Ⅰ
        Dim MysubON, MysubOFF, MysubUP As String
        MysubON = s : MysubOFF = r : MysubUP = "" '水平記号なし
        ToolTip1.SetToolTip(RBrm00, MysubON)
        ToolTip1.SetToolTip(RBrm01, MysubOFF)
        ToolTip1.SetToolTip(RBrm02, MysubUP)
        ' Each test below compares True with a button's Checked state, so the first checked button
        ' among RBrm00 to RBrm02 wins. If none is checked, the ButtonRumi tooltip and RBrum.Tag
        ' stay unchanged.
        KanjiSW = True
        'RumiChanged この辺の判定条件を使えば、ボタンのツールチップも設定できる
        If KanjiSW = RBrm00.Checked Then
            ToolTip1.SetToolTip(ButtonRumi, MysubON)
            RBrum.Tag = "False"
        ElseIf KanjiSW = RBrm01.Checked Then
            ToolTip1.SetToolTip(ButtonRumi, MysubOFF)
            RBrum.Tag = "False"
        ElseIf KanjiSW = RBrm02.Checked Then
            ToolTip1.SetToolTip(ButtonRumi, MysubUP)
            ' RBrum.Tag is "True" only for the third style, the one whose tooltip is the empty
            ' MysubUP.
            RBrum.Tag = "True"
        End If
    End Sub

    Private Sub RBcf0s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBcf02.CheckedChanged, RBcf00.CheckedChanged, RBcf01.CheckedChanged, RBcf03.CheckedChanged, RBcf04.CheckedChanged, RBcf05.CheckedChanged
        'CFString0IGroup
        Dim rb As RadioButton = CType(sender, RadioButton)
        ' CheckedChanged fires for the button being cleared as well as the one being set, so only
        ' the newly checked button triggers a refresh.
        If rb.Checked Then CuneiformChanged()
    End Sub

    ''' <summary>
    ''' Handles the cuneiform type group: it may change the preview font to suit the type, refreshes
    ''' the preview and tooltips, and enables or disables the dependent controls.
    ''' </summary>
    Private Sub RBcf1s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBcf10.CheckedChanged, RBcf11.CheckedChanged,
        RBcf12.CheckedChanged, RBcf13.CheckedChanged, RBcf14.CheckedChanged, RBcf15.CheckedChanged
        'CFString1IGroup
        Dim rb As RadioButton = CType(sender, RadioButton)
        If Not rb.Checked Then Exit Sub
        ' Fallback font, used when the current font is not in the chosen type's list and
        ' FontNameAvailable returns an empty name.
        Dim OpTimeForm As String = "Akkadian" 'Akkadian 推奨フォント設定
        ' Stays empty when the current font already suits the type. In that case only a non-empty
        ' result from FontNameAvailable could replace OpTimeForm.
        Dim SystemCFonts() As String = {}
        Select Case rb.Name
            Case RBcf10.Name
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite",
                    "CuneiformOB", "CuneiformNAOutline", "Santakku",
                    "UllikummiA", "Assurbanipal", "Assyrian", TokuteiGaijiFNM
                        OpTimeForm = LBcun.Font.Name
                    Case Else
                        SystemCFonts = {"Akkadian", "Noto Sans Cuneiform",
                    "CuneiformComposite", "CuneiformOB", "CuneiformNAOutline",
                    "Santakku", "UllikummiA", "Assurbanipal", "Assyrian", TokuteiGaijiFNM}
                End Select
            Case RBcf11.Name
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite",
                    "CuneiformOB", TokuteiGaijiFNM
                        OpTimeForm = LBcun.Font.Name
                    Case Else
                        SystemCFonts = {"Akkadian", "Noto Sans Cuneiform",
                    "CuneiformComposite", "CuneiformOB", TokuteiGaijiFNM}
                End Select
            Case RBcf12.Name
                Select Case LBcun.Font.Name 'Akkadian
                    Case "Akkadian"
                        OpTimeForm = LBcun.Font.Name
                    Case Else
                        SystemCFonts = {"Akkadian"}
                End Select
            Case RBcf13.Name
                Select Case LBcun.Font.Name 'UllikummiA
                    Case "UllikummiA"
                        OpTimeForm = LBcun.Font.Name
                    Case Else
                        SystemCFonts = {"UllikummiA"}
                End Select
            Case RBcf14.Name
                Select Case LBcun.Font.Name
                    Case "Assyrian", "Assurbanipal"
                        OpTimeForm = LBcun.Font.Name
                    Case Else
                        SystemCFonts = {"Assyrian", "Assurbanipal"}
                End Select
            Case RBcf15.Name
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite",
                    "CuneiformOB", TokuteiGaijiFNM
                        OpTimeForm = LBcun.Font.Name
                    Case Else
                        SystemCFonts = {"Akkadian", "Noto Sans Cuneiform",
                    "CuneiformComposite", "CuneiformOB", TokuteiGaijiFNM}
                End Select
        End Select
        ' The candidate list is ordered, and a non-empty result overrides both the kept font and
        ' the "Akkadian" fallback.
        Dim targtFName As String = FontNameAvailable(SystemCFonts)
        If targtFName <> "" Then OpTimeForm = targtFName
        If OpTimeForm <> LBcun.Font.Name Then
            Dim oldfntnm As String = LBcun.Font.Name
            ' The new font is always 9 point, and it is italic only when RBs1 is checked.
            Dim myFontsize As Single = 9
            Dim myFontstyle As FontStyle = FontStyle.Regular
            If RBs1.Checked Then myFontstyle = FontStyle.Italic
            Dim CURfont As New Font(OpTimeForm, myFontsize, myFontstyle)
            LBcun.Font = CURfont 'OpTimeForm, 9, myFontStyleへ変更
            ' ToolTipFont is given the same Font object, so the tooltips use the font the preview
            ' now shows.
            ToolTipFont = CURfont
            LBcun.Refresh()
            ' The notice appears only after initialization, so setting the controls during
            ' start-up changes the font without a message box.
            If Initialized Then
                MessageBox.Show("対応フォントが限定される類型選択の変更により" & vbCrLf &
                                "楔形数字の設定フォントは推奨フォントへ自動的に変更されました。" & vbCrLf & vbCrLf &
                                "前:[" & oldfntnm & "] → 現:[" & OpTimeForm & "]",
                                "選択フォントの自動変更",
                                MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End If
        ' The option refresh runs before the type-specific tooltip pass, and both see the font
        ' chosen above.
        CuneiformChanged()
        CuneiformTypeChanged(rb)
        ' The sixth type (RBcf15) disables the third radio group and check boxes CBcf01 to CBcf03;
        ' every other type enables them again.
        If rb.Name = RBcf15.Name Then
            RBcf20.Enabled = False
            RBcf21.Enabled = False
            RBcf22.Enabled = False
            RBcf23.Enabled = False
            RBcf24.Enabled = False
            CBcf01.Enabled = False
            CBcf02.Enabled = False
            CBcf03.Enabled = False
        Else
            RBcf20.Enabled = True
            RBcf21.Enabled = True
            RBcf22.Enabled = True
            RBcf23.Enabled = True
            RBcf24.Enabled = True
            CBcf01.Enabled = True
            CBcf02.Enabled = True
            CBcf03.Enabled = True
        End If
    End Sub

    Private Sub RBcf2s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBcf20.CheckedChanged, RBcf21.CheckedChanged,
        RBcf22.CheckedChanged, RBcf23.CheckedChanged, RBcf24.CheckedChanged
        'CFString2IGroup
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then CuneiformChanged()
    End Sub

    ''' <summary>
    ''' CBcf02 and CBcf03 are handled by CheckStateChanged below instead. Checked stays True for
    ''' both Checked and Indeterminate, so CheckedChanged would miss that transition.
    ''' </summary>
    Private Sub CBcfS_CheckedChanged(sender As Object, e As System.EventArgs) Handles CBcf00.CheckedChanged, CBcf01.CheckedChanged, CBcf04.CheckedChanged
        'CFString35G
        CuneiformChanged()
    End Sub

    Private Sub CBcfS_CheckstateChanged(sender As Object, e As System.EventArgs) Handles CBcf02.CheckStateChanged, CBcf03.CheckStateChanged
        'CFString35G
        CuneiformChanged()
    End Sub

    ''' <summary>
    ''' Reads all cuneiform options, updates the tooltips that depend on them, and re-renders the
    ''' "1987" preview with the current LBcun font.
    ''' </summary>
    Sub CuneiformChanged()
        Dim tmp As String
        Dim CuneiformName As String = "Cuneiform"
        LBcun.Tag = CuneiformName
        CBcun.Tag = CuneiformName
        LabelCuneiforms1.Tag = CuneiformName
        LabelCuneiforms2.Tag = CuneiformName
        LabelCuneiforms3.Tag = CuneiformName
        LabelCuneiforms4.Tag = CuneiformName
        Dim CRcunLine As String
        CRcunLine = ""
        ' Nine option slots, with the last slot defaulting to 1. For example, three radio groups
        ' would fill slots 0 to 2, and five check boxes slots 3 to 7, which leaves slot 8 at 1.
        Dim CuneiOPT() As Integer = {0, 0, 0, 0, 0, 0, 0, 0, 1}
        Dim i, j, m As Integer
        If Initialized Then
            For i = 0 To RBcf.Length - 1
                For j = 0 To RBcf(i).Length - 1
                    If RBcf(i)(j).Checked Then
                        CuneiOPT(i) = j
                        j = RBcf(i).Length
                    End If
                Next
            Next
            For m = 0 To CBcf.Length - 1
                ' Two-state boxes give 0 or 1. Three-state boxes also give 2 for Indeterminate, so
                ' option values above 1 can only come from a three-state box.
                If Not CBcf(m).ThreeState Then
                    If Not CBcf(m).Checked Then
                        CuneiOPT(m + RBcf.Length) = 0
                    Else
                        CuneiOPT(m + RBcf.Length) = 1
                    End If
                Else
                    Select Case CBcf(m).CheckState
                        Case CheckState.Unchecked
                            CuneiOPT(m + RBcf.Length) = 0
                        Case CheckState.Checked
                            CuneiOPT(m + RBcf.Length) = 1
                        Case CheckState.Indeterminate
                            CuneiOPT(m + RBcf.Length) = 2 'Indeterminate
                    End Select
                End If
            Next
        End If
        ' Six empty entries, shared by both tooltip setters, which receive the same array.
        Dim CCalls(5)() As String 'これに診断ツールチップを設定する
        ' The True argument and the live option array set the tooltips to match the current
        ' selections and font.
        CuneiOnes_SetToolTips(True, CuneiOPT, CCalls, LBcun.Font.Name) '8個分の診断ツールチップの設定
        CuneiOPTn_SetToolTips(True, CuneiOPT, CCalls, LBcun.Font.Name) 'スイッチ？種別ダイナミックツールチップの設定
        Form1.MyOwnSW = False '連動しないトリガーなので
        Form1.CalledFromSettei = True
        Form1.CuneiformStyle("1987", CRcunLine, CuneiOPT, LBcun.Font.Name)
        tmp = "[1,987]→　"
        LBcun.Text = tmp & CRcunLine
        ToolTip1.SetToolTip(LBcun, CRcunLine)
        ToolTip1.SetToolTip(CBcun, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms1, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms2, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms3, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms4, CRcunLine)
        ' Brings the dialog back to the front after Form1 has been updated.
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Like CuneiformChanged, but it also forces the type slot to match rb and picks a tooltip font
    ''' suited to that type. It then shows rb's tooltip text through DialogToolTipShow.
    ''' </summary>
    Sub CuneiformTypeChanged(ByVal rb As RadioButton)
        Dim tmp, t1 As String
        Dim CuneiformName As String = "Cuneiform"
        LBcun.Tag = CuneiformName
        CBcun.Tag = CuneiformName
        LabelCuneiforms1.Tag = CuneiformName
        LabelCuneiforms2.Tag = CuneiformName
        LabelCuneiforms3.Tag = CuneiformName
        LabelCuneiforms4.Tag = CuneiformName
        Dim CRcunLine As String
        Dim i, n, m As Integer
        CRcunLine = ""
        Dim CuneiOPT() As Integer = {0, 0, 0, 0, 0, 0, 0, 0, 1}
        If Initialized Then
            For n = 0 To RBcf.Length - 1
                For m = 0 To RBcf(n).Length - 1
                    If RBcf(n)(m).Checked Then
                        CuneiOPT(n) = m
                        m = RBcf(n).Length
                    End If
                Next
            Next
            For i = 0 To CBcf.Length - 1
                If Not CBcf(i).ThreeState Then
                    If Not CBcf(i).Checked Then
                        CuneiOPT(i + RBcf.Length) = 0
                    Else
                        CuneiOPT(i + RBcf.Length) = 1
                    End If
                Else
                    Select Case CBcf(i).CheckState
                        Case CheckState.Unchecked
                            CuneiOPT(i + RBcf.Length) = 0
                        Case CheckState.Checked
                            CuneiOPT(i + RBcf.Length) = 1
                        Case CheckState.Indeterminate
                            CuneiOPT(i + RBcf.Length) = 2 'Indeterminate
                    End Select
                End If
            Next
        End If
        ' Arrays are reference types, so OPTN is the same array as CuneiOPT. Setting OPTN(1) below
        ' also changes the options passed to CuneiformStyle at the end.
        Dim OPTN() As Integer = CuneiOPT
        Dim CCalls(5)() As String 'これに診断ツールチップを設定する
        t1 = LBcun.Font.Name
        ' Slot 1 is set to the position of rb in RBcf10 to RBcf15 (0 to 5), even before
        ' initialization, when the loop above has not read the buttons.
        Select Case rb.Name
            Case RBcf10.Name
                OPTN(1) = 0
                ' The current font is kept if it suits the type; otherwise the type's default name
                ' is used. Unlike the handler, this does not check whether that font is installed.
                Select Case LBcun.Font.Name 'Akkadian
                    Case "Akkadian", "Noto Sans Cuneiform",
                    "CuneiformComposite", "CuneiformOB", "CuneiformNAOutline",
                    "Santakku", "UllikummiA", "Assurbanipal", "Assyrian", TokuteiGaijiFNM
                        t1 = LBcun.Font.Name
                    Case Else
                        t1 = "Akkadian"
                End Select
            Case RBcf11.Name
                OPTN(1) = 1
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform",
                    "CuneiformComposite", "CuneiformOB", TokuteiGaijiFNM
                        t1 = LBcun.Font.Name
                    Case Else
                        t1 = "Akkadian"
                End Select
            Case RBcf12.Name
                OPTN(1) = 2
                Select Case LBcun.Font.Name 'Akkadian
                    Case "Akkadian"
                        t1 = LBcun.Font.Name
                    Case Else
                        t1 = "Akkadian"
                End Select
            Case RBcf13.Name
                OPTN(1) = 3
                Select Case LBcun.Font.Name 'UllikummiA
                    Case "UllikummiA"
                        t1 = LBcun.Font.Name
                    Case Else
                        t1 = "UllikummiA"
                End Select
            Case RBcf14.Name
                OPTN(1) = 4
                Select Case LBcun.Font.Name 'Assyrian
                    Case "Assurbanipal", "Assyrian"
                        t1 = LBcun.Font.Name
                    Case Else
                        t1 = "Assyrian"
                End Select
            Case RBcf15.Name
                OPTN(1) = 5
                Select Case LBcun.Font.Name
                    Case "Akkadian", "Noto Sans Cuneiform",
                    "CuneiformComposite", "CuneiformOB", TokuteiGaijiFNM
                        t1 = LBcun.Font.Name
                    Case Else
                        t1 = "Akkadian"
                End Select
        End Select
        ' Only the tooltip font changes here; LBcun keeps its own font, and the preview below
        ' still renders with LBcun.Font.Name.
        ToolTipFont = New Font(t1, 9, FontStyle.Regular)
        '選択Fontが直後にOPTN()へ反映されると期間不整合の為反映は次回初期設定からにする
        CuneiOnes_SetToolTips(False, OPTN, CCalls, t1) '8個分の診断ツールチップの設定
        CuneiOPTn_SetToolTips(False, OPTN, CCalls, t1) 'スイッチ？種別ダイナミックツールチップの設定

        ' rb's tooltip texts are read after the two setters have run, so they show whatever those
        ' calls stored.
        DialogToolTipShow(ToolTip1.GetToolTip(rb), ToolTip2.GetToolTip(rb), CuneiformName)
        ' The summary button copies the tooltip of the type just chosen.
        ToolTip1.SetToolTip(ButtonCuneiforms, ToolTip1.GetToolTip(rb))
        'ツールチップの設定完了
        Form1.MyOwnSW = False '連動しないトリガーなので
        Form1.CalledFromSettei = True
        ' The CuneiOPT passed here includes the slot 1 value forced through OPTN above.
        Form1.CuneiformStyle("1987", CRcunLine, CuneiOPT, LBcun.Font.Name)
        tmp = "[1,987]→　"
        LBcun.Text = tmp & CRcunLine
        ToolTip1.SetToolTip(LBcun, CRcunLine)
        ToolTip1.SetToolTip(CBcun, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms1, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms2, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms3, CRcunLine)
        ToolTip1.SetToolTip(LabelCuneiforms4, CRcunLine)
        Me.Activate()
    End Sub

End Class
