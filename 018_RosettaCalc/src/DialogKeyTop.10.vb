' Drives the hover tooltips and font selection of a key-top settings form. Hundreds of labels
' share a few MouseEnter handlers. Each one copies the label's colours and text into two ToolTip
' components and passes both texts, plus the label's Tag, to DialogToolTipShow; the matching
' MouseLeave handlers on labels and radio buttons call DialogToolTipHide. A font list box is
' filled with installed families and owner-drawn so each name appears in its own typeface, and a
' selection goes either to EXbL, RBdp and one grid, or, when CheckBoxBaseFont is ticked, to EXxL,
' RBbs, RBcl and RBac. Two grids, DataGridViewSC and DataGridViewNB, get hover highlighting, key
' shortcuts and font tooltips, and edits in row 0 of DataGridViewNB are copied into TKNM before
' RePresent is called. Most handlers return at once until the shared Initialized flag is True, so
' events raised while the form is being filled change nothing.
Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button array that OtherButtonsFontSet walks to restyle. It is declared here with no
    ''' initializer, so it must hold an array before that method runs: reading Length of an
    ''' unassigned array reference throws NullReferenceException.
    ''' </summary>
    Private EXxL() As Button

    ''' <summary>
    ''' Shared MouseEnter handler for the labels LBxx310 to LBxx389. It builds two tooltip texts for
    ''' the hovered label and forwards them. The Handles clause decides which labels take part, so a
    ''' new label joins only by adding its MouseEnter event to this list. The body relies on the
    ''' sender being a Label: CType throws InvalidCastException for any other control wired in here.
    ''' </summary>
    Private Sub LBxx3_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        LBxx389.MouseEnter, LBxx388.MouseEnter, LBxx387.MouseEnter, LBxx386.MouseEnter, LBxx385.MouseEnter, LBxx384.MouseEnter, LBxx383.MouseEnter, LBxx382.MouseEnter, LBxx381.MouseEnter, LBxx380.MouseEnter, _
        LBxx379.MouseEnter, LBxx378.MouseEnter, LBxx377.MouseEnter, LBxx376.MouseEnter, LBxx375.MouseEnter, LBxx374.MouseEnter, LBxx373.MouseEnter, LBxx372.MouseEnter, LBxx371.MouseEnter, LBxx370.MouseEnter, _
        LBxx369.MouseEnter, LBxx368.MouseEnter, LBxx367.MouseEnter, LBxx366.MouseEnter, LBxx365.MouseEnter, LBxx364.MouseEnter, LBxx363.MouseEnter, LBxx362.MouseEnter, LBxx361.MouseEnter, LBxx360.MouseEnter, _
        LBxx359.MouseEnter, LBxx358.MouseEnter, LBxx357.MouseEnter, LBxx356.MouseEnter, LBxx355.MouseEnter, LBxx354.MouseEnter, LBxx353.MouseEnter, LBxx352.MouseEnter, LBxx351.MouseEnter, LBxx350.MouseEnter, _
        LBxx349.MouseEnter, LBxx348.MouseEnter, LBxx347.MouseEnter, LBxx346.MouseEnter, LBxx345.MouseEnter, LBxx344.MouseEnter, LBxx343.MouseEnter, LBxx342.MouseEnter, LBxx341.MouseEnter, LBxx339.MouseEnter, _
        LBxx338.MouseEnter, LBxx337.MouseEnter, LBxx336.MouseEnter, LBxx335.MouseEnter, LBxx334.MouseEnter, LBxx333.MouseEnter, LBxx332.MouseEnter, LBxx331.MouseEnter, LBxx329.MouseEnter, LBxx328.MouseEnter, _
        LBxx327.MouseEnter, LBxx326.MouseEnter, LBxx325.MouseEnter, LBxx324.MouseEnter, LBxx323.MouseEnter, LBxx322.MouseEnter, LBxx321.MouseEnter, LBxx340.MouseEnter, LBxx330.MouseEnter, LBxx320.MouseEnter, _
        LBxx319.MouseEnter, LBxx318.MouseEnter, LBxx317.MouseEnter, LBxx316.MouseEnter, LBxx315.MouseEnter, LBxx314.MouseEnter, LBxx313.MouseEnter, LBxx312.MouseEnter, LBxx311.MouseEnter, LBxx310.MouseEnter
        Dim LBxx As Label
        ' The cast is needed because sender arrives as Object, and the Font, colour and Name
        ' members used below belong to Label.
        LBxx = CType(sender, Label)
        ' ToolTipFont is set to the label's own font before either tooltip is configured. Anything
        ' that reads it during the show call below therefore sees the font of the label now under
        ' the mouse, not that of the label hovered before.
        ToolTipFont = LBxx.Font
        ' ツールチップのフォント色を指定
        ToolTip1.BackColor = LBxx.BackColor
        ' ToolTip1 takes the label's back and fore colours, so the primary tip is coloured like
        ' the key it describes. These are properties of the ToolTip component, so they apply to
        ' every control ToolTip1 serves until the next hover changes them.
        ToolTip1.ForeColor = LBxx.ForeColor
        ' ホバーしたコントロールにツールチップを表示
        ToolTip1.SetToolTip(LBxx, LBxx.Text)

        ' ツールチップにテキストをセット
        Dim tips As String
        tips = LBxx.Name.Substring(6, 1) & "　( sample font: " & LBxx.Font.Name & ")"
        ' Registering the text with SetToolTip is what lets GetToolTip return it in the call
        ' below, so these two steps must stay in this order.
        ToolTip2.SetToolTip(LBxx, tips)

        Panel2.Focus()      ' フォーカスをMainPanelに移す
        ' Both texts are read back from the ToolTip components rather than taken from LBxx.Text
        ' and tips, so DialogToolTipShow receives exactly what the components now hold. sender.tag
        ' is resolved by late binding on an Object, which compiles only with Option Strict Off.
        ' For a Label the Tag is passed through as it stands, which may be Nothing.
        Call DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Label)), ToolTip2.GetToolTip(CType(sender, Label)), sender.tag)
    End Sub

    ''' <summary>
    ''' Hover handler for LBxx390 through LBxx499. Its body is line for line the same as
    ''' LBxx3_MouseEnter, so any change to the tooltip logic has to be repeated in every group for
    ''' hovering to behave the same across all keys.
    ''' </summary>
    Private Sub LBxx4_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        LBxx399.MouseEnter, LBxx398.MouseEnter, LBxx397.MouseEnter, LBxx396.MouseEnter, LBxx395.MouseEnter, LBxx394.MouseEnter, LBxx393.MouseEnter, LBxx392.MouseEnter, LBxx391.MouseEnter, LBxx390.MouseEnter, _
        LBxx419.MouseEnter, LBxx418.MouseEnter, LBxx417.MouseEnter, LBxx416.MouseEnter, LBxx415.MouseEnter, LBxx414.MouseEnter, LBxx413.MouseEnter, LBxx412.MouseEnter, LBxx411.MouseEnter, LBxx410.MouseEnter, _
        LBxx409.MouseEnter, LBxx408.MouseEnter, LBxx407.MouseEnter, LBxx406.MouseEnter, LBxx405.MouseEnter, LBxx404.MouseEnter, LBxx403.MouseEnter, LBxx402.MouseEnter, LBxx401.MouseEnter, LBxx400.MouseEnter, _
        LBxx429.MouseEnter, LBxx428.MouseEnter, LBxx427.MouseEnter, LBxx426.MouseEnter, LBxx425.MouseEnter, LBxx424.MouseEnter, LBxx423.MouseEnter, LBxx422.MouseEnter, LBxx421.MouseEnter, LBxx420.MouseEnter, _
        LBxx440.MouseEnter, LBxx439.MouseEnter, LBxx438.MouseEnter, LBxx437.MouseEnter, LBxx436.MouseEnter, LBxx435.MouseEnter, LBxx434.MouseEnter, LBxx433.MouseEnter, LBxx432.MouseEnter, LBxx431.MouseEnter, LBxx430.MouseEnter, _
        LBxx450.MouseEnter, LBxx449.MouseEnter, LBxx448.MouseEnter, LBxx447.MouseEnter, LBxx446.MouseEnter, LBxx445.MouseEnter, LBxx444.MouseEnter, LBxx443.MouseEnter, LBxx442.MouseEnter, LBxx441.MouseEnter, _
        LBxx460.MouseEnter, LBxx459.MouseEnter, LBxx458.MouseEnter, LBxx457.MouseEnter, LBxx456.MouseEnter, LBxx455.MouseEnter, LBxx454.MouseEnter, LBxx453.MouseEnter, LBxx452.MouseEnter, LBxx451.MouseEnter, _
        LBxx470.MouseEnter, LBxx469.MouseEnter, LBxx468.MouseEnter, LBxx467.MouseEnter, LBxx466.MouseEnter, LBxx465.MouseEnter, LBxx464.MouseEnter, LBxx463.MouseEnter, LBxx462.MouseEnter, LBxx461.MouseEnter, _
        LBxx480.MouseEnter, LBxx479.MouseEnter, LBxx478.MouseEnter, LBxx477.MouseEnter, LBxx476.MouseEnter, LBxx475.MouseEnter, LBxx474.MouseEnter, LBxx473.MouseEnter, LBxx472.MouseEnter, LBxx471.MouseEnter, _
        LBxx490.MouseEnter, LBxx489.MouseEnter, LBxx488.MouseEnter, LBxx487.MouseEnter, LBxx486.MouseEnter, LBxx485.MouseEnter, LBxx484.MouseEnter, LBxx483.MouseEnter, LBxx482.MouseEnter, LBxx481.MouseEnter, _
        LBxx499.MouseEnter, LBxx498.MouseEnter, LBxx497.MouseEnter, LBxx496.MouseEnter, LBxx495.MouseEnter, LBxx494.MouseEnter, LBxx493.MouseEnter, LBxx492.MouseEnter, LBxx491.MouseEnter
        Dim LBxx As Label
        ' A control of another type added to this Handles list would fail at this cast, before
        ' ToolTipFont or either tooltip is touched.
        LBxx = CType(sender, Label)
        ToolTipFont = LBxx.Font
        ' ツールチップのフォント色を指定
        ToolTip1.BackColor = LBxx.BackColor
        ' Each hover registers the label's current Text again under the same label and replaces
        ' the earlier registration. A caption changed since the last hover is therefore picked up
        ' on the next one.
        ToolTip1.ForeColor = LBxx.ForeColor
        ' ホバーしたコントロールにツールチップを表示
        ToolTip1.SetToolTip(LBxx, LBxx.Text)

        ' ツールチップにテキストをセット
        Dim tips As String
        tips = LBxx.Name.Substring(6, 1) & "　( sample font: " & LBxx.Font.Name & ")"
        ' Both ToolTip components now hold text for this label, so while they are Active each can
        ' also show its own pop-up for it, separately from DialogToolTipShow.
        ' CheckBoxSetteiToolTip can switch both off.
        ToolTip2.SetToolTip(LBxx, tips)

        Panel2.Focus()      ' フォーカスをMainPanelに移す
        ' The arguments go in a fixed order: the key's caption from ToolTip1, the digit-and-font
        ' line from ToolTip2, and then the Tag.
        Call DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Label)), ToolTip2.GetToolTip(CType(sender, Label)), sender.tag)
    End Sub

    ''' <summary>
    ''' Hover handler for LBxx500 to LBxx530, LBxx536 to LBxx541 and LBxx581 to LBxx599. No other
    ''' number in the 500s appears in this clause.
    ''' </summary>
    Private Sub LBxx5_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        LBxx500.MouseEnter, LBxx510.MouseEnter, LBxx509.MouseEnter, LBxx508.MouseEnter, LBxx507.MouseEnter, LBxx506.MouseEnter, LBxx505.MouseEnter, LBxx504.MouseEnter, LBxx503.MouseEnter, LBxx502.MouseEnter, LBxx501.MouseEnter, _
        LBxx530.MouseEnter, LBxx529.MouseEnter, LBxx528.MouseEnter, LBxx527.MouseEnter, LBxx526.MouseEnter, LBxx525.MouseEnter, LBxx524.MouseEnter, LBxx523.MouseEnter, LBxx522.MouseEnter, LBxx521.MouseEnter, _
        LBxx520.MouseEnter, LBxx519.MouseEnter, LBxx518.MouseEnter, LBxx517.MouseEnter, LBxx516.MouseEnter, LBxx515.MouseEnter, LBxx514.MouseEnter, LBxx513.MouseEnter, LBxx512.MouseEnter, LBxx511.MouseEnter, _
        LBxx540.MouseEnter, LBxx539.MouseEnter, LBxx538.MouseEnter, LBxx537.MouseEnter, LBxx536.MouseEnter, LBxx541.MouseEnter, _
        LBxx599.MouseEnter, LBxx598.MouseEnter, LBxx597.MouseEnter, LBxx596.MouseEnter, LBxx595.MouseEnter, LBxx594.MouseEnter, LBxx593.MouseEnter, LBxx592.MouseEnter, LBxx591.MouseEnter, LBxx590.MouseEnter, _
        LBxx589.MouseEnter, LBxx588.MouseEnter, LBxx587.MouseEnter, LBxx586.MouseEnter, LBxx585.MouseEnter, LBxx584.MouseEnter, LBxx583.MouseEnter, LBxx582.MouseEnter, LBxx581.MouseEnter
        ' This group sets both tooltips and then calls DialogToolTipShow.
        Dim LBxx As Label
        ' The cast comes before any member access, so a wrongly wired control throws here and
        ' leaves the earlier tooltip state untouched.
        LBxx = CType(sender, Label)
        ToolTipFont = LBxx.Font
        ' ツールチップのフォント色を指定
        ToolTip1.BackColor = LBxx.BackColor
        ToolTip1.ForeColor = LBxx.ForeColor
        ' ホバーしたコントロールにツールチップを表示
        ToolTip1.SetToolTip(LBxx, LBxx.Text)

        ' ツールチップにテキストをセット
        Dim tips As String
        ' LBxx536 gives "6" and LBxx500 gives "0". With seven-character names, index 6 is always
        ' the last character, the units digit of the label number.
        tips = LBxx.Name.Substring(6, 1) & "　( sample font: " & LBxx.Font.Name & ")"
        ToolTip2.SetToolTip(LBxx, tips)

        Panel2.Focus()      ' フォーカスをMainPanelに移す
        Call DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Label)), ToolTip2.GetToolTip(CType(sender, Label)), sender.tag)
    End Sub
    ''' <summary>
    ''' Hover handler for the whole hundred LBxx600 to LBxx699, with the same steps as the other
    ''' MouseEnter groups.
    ''' </summary>
    Private Sub LBxx6_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        LBxx620.MouseEnter, LBxx619.MouseEnter, LBxx618.MouseEnter, LBxx617.MouseEnter, LBxx616.MouseEnter, LBxx615.MouseEnter, LBxx614.MouseEnter, LBxx613.MouseEnter, LBxx612.MouseEnter, LBxx611.MouseEnter, _
        LBxx610.MouseEnter, LBxx609.MouseEnter, LBxx608.MouseEnter, LBxx607.MouseEnter, LBxx606.MouseEnter, LBxx605.MouseEnter, LBxx604.MouseEnter, LBxx603.MouseEnter, LBxx602.MouseEnter, LBxx601.MouseEnter, LBxx600.MouseEnter, _
        LBxx640.MouseEnter, LBxx639.MouseEnter, LBxx638.MouseEnter, LBxx637.MouseEnter, LBxx636.MouseEnter, LBxx635.MouseEnter, LBxx634.MouseEnter, LBxx633.MouseEnter, LBxx632.MouseEnter, LBxx631.MouseEnter, _
        LBxx630.MouseEnter, LBxx629.MouseEnter, LBxx628.MouseEnter, LBxx627.MouseEnter, LBxx626.MouseEnter, LBxx625.MouseEnter, LBxx624.MouseEnter, LBxx623.MouseEnter, LBxx622.MouseEnter, LBxx621.MouseEnter, _
        LBxx650.MouseEnter, LBxx649.MouseEnter, LBxx648.MouseEnter, LBxx647.MouseEnter, LBxx646.MouseEnter, LBxx645.MouseEnter, LBxx644.MouseEnter, LBxx643.MouseEnter, LBxx642.MouseEnter, LBxx641.MouseEnter, _
        LBxx680.MouseEnter, LBxx679.MouseEnter, LBxx678.MouseEnter, LBxx677.MouseEnter, LBxx676.MouseEnter, LBxx675.MouseEnter, LBxx674.MouseEnter, LBxx673.MouseEnter, LBxx672.MouseEnter, LBxx671.MouseEnter, _
        LBxx670.MouseEnter, LBxx669.MouseEnter, LBxx668.MouseEnter, LBxx667.MouseEnter, LBxx666.MouseEnter, LBxx665.MouseEnter, LBxx664.MouseEnter, LBxx663.MouseEnter, LBxx662.MouseEnter, LBxx661.MouseEnter, _
        LBxx660.MouseEnter, LBxx659.MouseEnter, LBxx658.MouseEnter, LBxx657.MouseEnter, LBxx656.MouseEnter, LBxx655.MouseEnter, LBxx654.MouseEnter, LBxx653.MouseEnter, LBxx652.MouseEnter, LBxx651.MouseEnter, _
        LBxx690.MouseEnter, LBxx689.MouseEnter, LBxx688.MouseEnter, LBxx687.MouseEnter, LBxx686.MouseEnter, LBxx685.MouseEnter, LBxx684.MouseEnter, LBxx683.MouseEnter, LBxx682.MouseEnter, LBxx681.MouseEnter, _
        LBxx699.MouseEnter, LBxx698.MouseEnter, LBxx697.MouseEnter, LBxx696.MouseEnter, LBxx695.MouseEnter, LBxx694.MouseEnter, LBxx693.MouseEnter, LBxx692.MouseEnter, LBxx691.MouseEnter
        Dim LBxx As Label
        LBxx = CType(sender, Label)
        ' ToolTipFont changes on every hover, even while CheckBoxSetteiToolTip is unchecked. Only
        ' the Active flag of the two ToolTip components depends on that box.
        ToolTipFont = LBxx.Font
        ' ツールチップのフォント色を指定
        ToolTip1.BackColor = LBxx.BackColor
        ' Nothing here or in the MouseLeave handlers puts the earlier colours back. The tip keeps
        ' this label's colours until another hover replaces them.
        ToolTip1.ForeColor = LBxx.ForeColor
        ' ホバーしたコントロールにツールチップを表示
        ToolTip1.SetToolTip(LBxx, LBxx.Text)

        ' ツールチップにテキストをセット
        Dim tips As String
        tips = LBxx.Name.Substring(6, 1) & "　( sample font: " & LBxx.Font.Name & ")"
        ' SetToolTip replaces any text ToolTip2 held for this label, so repeated hovers never
        ' append to it. The stored text is always the one built just above.
        ToolTip2.SetToolTip(LBxx, tips)

        Panel2.Focus()      ' フォーカスをMainPanelに移す
        Call DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Label)), ToolTip2.GetToolTip(CType(sender, Label)), sender.tag)
    End Sub
    ''' <summary>
    ''' Hover handler for LBxx700 through LBxx799. Its body matches the other groups, so the
    ''' ToolTip2 line again starts with the units digit of the label number.
    ''' </summary>
    Private Sub LBxx7_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        LBxx700.MouseEnter, LBxx710.MouseEnter, LBxx709.MouseEnter, LBxx708.MouseEnter, LBxx707.MouseEnter, LBxx706.MouseEnter, LBxx705.MouseEnter, LBxx704.MouseEnter, LBxx703.MouseEnter, LBxx702.MouseEnter, LBxx701.MouseEnter, _
        LBxx719.MouseEnter, LBxx718.MouseEnter, LBxx717.MouseEnter, LBxx716.MouseEnter, LBxx715.MouseEnter, LBxx714.MouseEnter, LBxx713.MouseEnter, LBxx712.MouseEnter, LBxx711.MouseEnter, _
        LBxx739.MouseEnter, LBxx738.MouseEnter, LBxx737.MouseEnter, LBxx736.MouseEnter, LBxx735.MouseEnter, LBxx734.MouseEnter, LBxx733.MouseEnter, LBxx732.MouseEnter, LBxx731.MouseEnter, LBxx730.MouseEnter, _
        LBxx729.MouseEnter, LBxx728.MouseEnter, LBxx727.MouseEnter, LBxx726.MouseEnter, LBxx725.MouseEnter, LBxx724.MouseEnter, LBxx723.MouseEnter, LBxx722.MouseEnter, LBxx721.MouseEnter, LBxx720.MouseEnter, _
        LBxx759.MouseEnter, LBxx758.MouseEnter, LBxx757.MouseEnter, LBxx756.MouseEnter, LBxx755.MouseEnter, LBxx754.MouseEnter, LBxx753.MouseEnter, LBxx752.MouseEnter, LBxx751.MouseEnter, LBxx750.MouseEnter, _
        LBxx749.MouseEnter, LBxx748.MouseEnter, LBxx747.MouseEnter, LBxx746.MouseEnter, LBxx745.MouseEnter, LBxx744.MouseEnter, LBxx743.MouseEnter, LBxx742.MouseEnter, LBxx741.MouseEnter, LBxx740.MouseEnter, _
        LBxx779.MouseEnter, LBxx778.MouseEnter, LBxx777.MouseEnter, LBxx776.MouseEnter, LBxx775.MouseEnter, LBxx774.MouseEnter, LBxx773.MouseEnter, LBxx772.MouseEnter, LBxx771.MouseEnter, LBxx770.MouseEnter, _
        LBxx769.MouseEnter, LBxx768.MouseEnter, LBxx767.MouseEnter, LBxx766.MouseEnter, LBxx765.MouseEnter, LBxx764.MouseEnter, LBxx763.MouseEnter, LBxx762.MouseEnter, LBxx761.MouseEnter, LBxx760.MouseEnter, _
        LBxx789.MouseEnter, LBxx788.MouseEnter, LBxx787.MouseEnter, LBxx786.MouseEnter, LBxx785.MouseEnter, LBxx784.MouseEnter, LBxx783.MouseEnter, LBxx782.MouseEnter, LBxx781.MouseEnter, LBxx780.MouseEnter, _
        LBxx790.MouseEnter, LBxx799.MouseEnter, LBxx798.MouseEnter, LBxx797.MouseEnter, LBxx796.MouseEnter, LBxx795.MouseEnter, LBxx794.MouseEnter, LBxx793.MouseEnter, LBxx792.MouseEnter, LBxx791.MouseEnter
        Dim LBxx As Label
        LBxx = CType(sender, Label)
        ToolTipFont = LBxx.Font
        ' ツールチップのフォント色を指定
        ToolTip1.BackColor = LBxx.BackColor
        ToolTip1.ForeColor = LBxx.ForeColor
        ' ホバーしたコントロールにツールチップを表示
        ToolTip1.SetToolTip(LBxx, LBxx.Text)

        ' ツールチップにテキストをセット
        Dim tips As String
        ' LBxx790 yields "0" and LBxx799 yields "9". The same family name appears after either one
        ' whenever both labels share a font.
        tips = LBxx.Name.Substring(6, 1) & "　( sample font: " & LBxx.Font.Name & ")"
        ToolTip2.SetToolTip(LBxx, tips)

        Panel2.Focus()      ' フォーカスをMainPanelに移す
        Call DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Label)), ToolTip2.GetToolTip(CType(sender, Label)), sender.tag)
    End Sub
    ''' <summary>
    ''' Hover handler for LBxx800 through LBxx899, listed out of numeric order in the clause but
    ''' covering every number in that hundred.
    ''' </summary>
    Private Sub LBxx8_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        LBxx800.MouseEnter, LBxx809.MouseEnter, LBxx808.MouseEnter, LBxx807.MouseEnter, LBxx806.MouseEnter, LBxx805.MouseEnter, LBxx804.MouseEnter, LBxx803.MouseEnter, LBxx802.MouseEnter, LBxx801.MouseEnter, _
        LBxx849.MouseEnter, LBxx848.MouseEnter, LBxx847.MouseEnter, LBxx846.MouseEnter, LBxx845.MouseEnter, LBxx844.MouseEnter, LBxx843.MouseEnter, LBxx842.MouseEnter, LBxx841.MouseEnter, LBxx840.MouseEnter, _
        LBxx839.MouseEnter, LBxx838.MouseEnter, LBxx837.MouseEnter, LBxx836.MouseEnter, LBxx835.MouseEnter, LBxx834.MouseEnter, LBxx833.MouseEnter, LBxx832.MouseEnter, LBxx831.MouseEnter, LBxx830.MouseEnter, _
        LBxx829.MouseEnter, LBxx828.MouseEnter, LBxx827.MouseEnter, LBxx826.MouseEnter, LBxx825.MouseEnter, LBxx824.MouseEnter, LBxx823.MouseEnter, LBxx822.MouseEnter, LBxx821.MouseEnter, LBxx820.MouseEnter, _
        LBxx819.MouseEnter, LBxx818.MouseEnter, LBxx817.MouseEnter, LBxx816.MouseEnter, LBxx815.MouseEnter, LBxx814.MouseEnter, LBxx813.MouseEnter, LBxx812.MouseEnter, LBxx811.MouseEnter, LBxx810.MouseEnter, _
        LBxx859.MouseEnter, LBxx858.MouseEnter, LBxx857.MouseEnter, LBxx856.MouseEnter, LBxx855.MouseEnter, LBxx854.MouseEnter, LBxx853.MouseEnter, LBxx852.MouseEnter, LBxx851.MouseEnter, LBxx850.MouseEnter, _
        LBxx860.MouseEnter, LBxx869.MouseEnter, LBxx868.MouseEnter, LBxx867.MouseEnter, LBxx866.MouseEnter, LBxx865.MouseEnter, LBxx864.MouseEnter, LBxx863.MouseEnter, LBxx862.MouseEnter, LBxx861.MouseEnter, _
        LBxx870.MouseEnter, LBxx899.MouseEnter, LBxx898.MouseEnter, LBxx897.MouseEnter, LBxx896.MouseEnter, LBxx895.MouseEnter, LBxx894.MouseEnter, LBxx893.MouseEnter, LBxx892.MouseEnter, LBxx891.MouseEnter, _
        LBxx890.MouseEnter, LBxx889.MouseEnter, LBxx888.MouseEnter, LBxx887.MouseEnter, LBxx886.MouseEnter, LBxx885.MouseEnter, LBxx884.MouseEnter, LBxx883.MouseEnter, LBxx882.MouseEnter, LBxx881.MouseEnter, _
        LBxx880.MouseEnter, LBxx879.MouseEnter, LBxx878.MouseEnter, LBxx877.MouseEnter, LBxx876.MouseEnter, LBxx875.MouseEnter, LBxx874.MouseEnter, LBxx873.MouseEnter, LBxx872.MouseEnter, LBxx871.MouseEnter
        Dim LBxx As Label
        LBxx = CType(sender, Label)
        ToolTipFont = LBxx.Font
        ' ツールチップのフォント色を指定
        ToolTip1.BackColor = LBxx.BackColor
        ToolTip1.ForeColor = LBxx.ForeColor
        ' ホバーしたコントロールにツールチップを表示
        ToolTip1.SetToolTip(LBxx, LBxx.Text)

        ' ツールチップにテキストをセット
        Dim tips As String
        tips = LBxx.Name.Substring(6, 1) & "　( sample font: " & LBxx.Font.Name & ")"
        ToolTip2.SetToolTip(LBxx, tips)

        Panel2.Focus()      ' フォーカスをMainPanelに移す
        Call DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Label)), ToolTip2.GetToolTip(CType(sender, Label)), sender.tag)
    End Sub
    ''' <summary>
    ''' Hover handler for LBxx900 to LBxx919 and LBxy000 to LBxy089. Labels with both prefixes share
    ''' one body, because only index 6 of the name is read.
    ''' </summary>
    Private Sub LBxx9_MouseEnter(sender As Object, e As System.EventArgs) Handles _
        LBxy009.MouseEnter, LBxy008.MouseEnter, LBxy007.MouseEnter, LBxy006.MouseEnter, LBxy005.MouseEnter, LBxy004.MouseEnter, LBxy003.MouseEnter, LBxy002.MouseEnter, LBxy001.MouseEnter, LBxy000.MouseEnter, _
        LBxx910.MouseEnter, LBxx919.MouseEnter, LBxx918.MouseEnter, LBxx917.MouseEnter, LBxx916.MouseEnter, LBxx915.MouseEnter, LBxx914.MouseEnter, LBxx913.MouseEnter, LBxx912.MouseEnter, LBxx911.MouseEnter, _
        LBxy029.MouseEnter, LBxy028.MouseEnter, LBxy027.MouseEnter, LBxy026.MouseEnter, LBxy025.MouseEnter, LBxy024.MouseEnter, LBxy023.MouseEnter, LBxy022.MouseEnter, LBxy021.MouseEnter, LBxy020.MouseEnter, _
        LBxy019.MouseEnter, LBxy018.MouseEnter, LBxy017.MouseEnter, LBxy016.MouseEnter, LBxy015.MouseEnter, LBxy014.MouseEnter, LBxy013.MouseEnter, LBxy012.MouseEnter, LBxy011.MouseEnter, LBxy010.MouseEnter, _
        LBxy036.MouseEnter, LBxy039.MouseEnter, LBxy038.MouseEnter, LBxy037.MouseEnter, LBxy035.MouseEnter, LBxy034.MouseEnter, LBxy033.MouseEnter, LBxy032.MouseEnter, LBxy031.MouseEnter, LBxy030.MouseEnter, _
        LBxy049.MouseEnter, LBxy048.MouseEnter, LBxy047.MouseEnter, LBxy046.MouseEnter, LBxy045.MouseEnter, LBxy044.MouseEnter, LBxy043.MouseEnter, LBxy042.MouseEnter, LBxy041.MouseEnter, LBxy040.MouseEnter, _
        LBxy059.MouseEnter, LBxy058.MouseEnter, LBxy057.MouseEnter, LBxy056.MouseEnter, LBxy055.MouseEnter, LBxy054.MouseEnter, LBxy053.MouseEnter, LBxy052.MouseEnter, LBxy051.MouseEnter, LBxy050.MouseEnter, _
        LBxy069.MouseEnter, LBxy068.MouseEnter, LBxy067.MouseEnter, LBxy066.MouseEnter, LBxy065.MouseEnter, LBxy064.MouseEnter, LBxy062.MouseEnter, LBxy063.MouseEnter, LBxy061.MouseEnter, LBxy060.MouseEnter, _
        LBxy079.MouseEnter, LBxy078.MouseEnter, LBxy077.MouseEnter, LBxy076.MouseEnter, LBxy075.MouseEnter, LBxy074.MouseEnter, LBxy073.MouseEnter, LBxy072.MouseEnter, LBxy071.MouseEnter, LBxy070.MouseEnter, _
        LBxy089.MouseEnter, LBxy088.MouseEnter, LBxy087.MouseEnter, LBxy086.MouseEnter, LBxy085.MouseEnter, LBxy084.MouseEnter, LBxy083.MouseEnter, LBxy082.MouseEnter, LBxy081.MouseEnter, LBxy080.MouseEnter, _
        LBxx909.MouseEnter, LBxx908.MouseEnter, LBxx907.MouseEnter, LBxx906.MouseEnter, LBxx905.MouseEnter, LBxx904.MouseEnter, LBxx903.MouseEnter, LBxx902.MouseEnter, LBxx901.MouseEnter, LBxx900.MouseEnter
        Dim LBxx As Label
        LBxx = CType(sender, Label)
        ToolTipFont = LBxx.Font
        ' ツールチップのフォント色を指定
        ToolTip1.BackColor = LBxx.BackColor
        ToolTip1.ForeColor = LBxx.ForeColor
        ' ホバーしたコントロールにツールチップを表示
        ToolTip1.SetToolTip(LBxx, LBxx.Text)

        ' ツールチップにテキストをセット
        Dim tips As String
        tips = LBxx.Name.Substring(6, 1) & "　( sample font: " & LBxx.Font.Name & ")"
        ToolTip2.SetToolTip(LBxx, tips)

        Panel2.Focus()      ' フォーカスをMainPanelに移す
        ' Tag is passed as it stands, so labels in this group can pass other values than the LBxx
        ' labels do while using the same show routine.
        Call DialogToolTipShow(ToolTip1.GetToolTip(CType(sender, Label)), ToolTip2.GetToolTip(CType(sender, Label)), sender.tag)
    End Sub
    ''' <summary>
    ''' MouseLeave handler for RBxL00 to RBxL56, except RBxL50, which is in RBxLx_MouseLeave.
    ''' Together the two lists cover RBxL00 to RBxL65.
    ''' </summary>
    Private Sub RBxL_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        RBxL56.MouseLeave, RBxL55.MouseLeave, RBxL54.MouseLeave, RBxL52.MouseLeave, RBxL51.MouseLeave, RBxL53.MouseLeave, RBxL47.MouseLeave, RBxL49.MouseLeave, RBxL40.MouseLeave, RBxL41.MouseLeave, _
        RBxL45.MouseLeave, RBxL48.MouseLeave, RBxL39.MouseLeave, RBxL38.MouseLeave, RBxL46.MouseLeave, RBxL44.MouseLeave, RBxL42.MouseLeave, RBxL43.MouseLeave, RBxL37.MouseLeave, RBxL33.MouseLeave, _
        RBxL32.MouseLeave, RBxL35.MouseLeave, RBxL34.MouseLeave, RBxL36.MouseLeave, RBxL26.MouseLeave, RBxL25.MouseLeave, RBxL02.MouseLeave, RBxL19.MouseLeave, RBxL00.MouseLeave, RBxL01.MouseLeave, _
        RBxL03.MouseLeave, RBxL04.MouseLeave, RBxL05.MouseLeave, RBxL06.MouseLeave, RBxL07.MouseLeave, RBxL28.MouseLeave, RBxL08.MouseLeave, RBxL09.MouseLeave, RBxL10.MouseLeave, RBxL11.MouseLeave, _
        RBxL12.MouseLeave, RBxL29.MouseLeave, RBxL30.MouseLeave, RBxL13.MouseLeave, RBxL18.MouseLeave, RBxL27.MouseLeave, RBxL31.MouseLeave, RBxL17.MouseLeave, RBxL16.MouseLeave, RBxL15.MouseLeave, _
        RBxL14.MouseLeave, RBxL20.MouseLeave, RBxL21.MouseLeave, RBxL22.MouseLeave, RBxL23.MouseLeave, RBxL24.MouseLeave
        ' DialogToolTipHide takes no arguments and the sender is never read, so leaving any of
        ' these buttons has the same effect.
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Covers RBxL50 and RBxL57 to RBxL65, with the same single hide call as RBxL_MouseLeave.
    ''' </summary>
    Private Sub RBxLx_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        RBxL50.MouseLeave, RBxL64.MouseLeave, RBxL63.MouseLeave, RBxL62.MouseLeave, RBxL61.MouseLeave, RBxL60.MouseLeave, RBxL59.MouseLeave, RBxL58.MouseLeave, RBxL57.MouseLeave, RBxL65.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' MouseLeave handler for RBxx01 to RBxx91, except RBxx40, plus RBxy00 to RBxy08. The order in
    ''' the Handles list has no effect on behaviour.
    ''' </summary>
    Private Sub RBxx_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        RBxx38.MouseLeave, RBxx37.MouseLeave, RBxx36.MouseLeave, RBxx35.MouseLeave, RBxx34.MouseLeave, RBxx33.MouseLeave, RBxx32.MouseLeave, RBxx31.MouseLeave, RBxx30.MouseLeave, RBxx29.MouseLeave, _
        RBxx28.MouseLeave, RBxx27.MouseLeave, RBxx26.MouseLeave, RBxx25.MouseLeave, RBxx24.MouseLeave, RBxx23.MouseLeave, RBxx22.MouseLeave, RBxx21.MouseLeave, RBxx20.MouseLeave, RBxx19.MouseLeave, _
        RBxx18.MouseLeave, RBxx17.MouseLeave, RBxx16.MouseLeave, RBxx15.MouseLeave, RBxx14.MouseLeave, RBxx13.MouseLeave, RBxx12.MouseLeave, RBxx11.MouseLeave, RBxx10.MouseLeave, RBxx09.MouseLeave, _
        RBxx08.MouseLeave, RBxx07.MouseLeave, RBxx06.MouseLeave, RBxx05.MouseLeave, RBxx04.MouseLeave, RBxx03.MouseLeave, RBxx02.MouseLeave, RBxx01.MouseLeave, RBxx39.MouseLeave, RBxx41.MouseLeave, _
        RBxx42.MouseLeave, RBxx43.MouseLeave, RBxx47.MouseLeave, RBxx46.MouseLeave, RBxx45.MouseLeave, RBxx44.MouseLeave, RBxx48.MouseLeave, RBxx54.MouseLeave, RBxx53.MouseLeave, RBxx52.MouseLeave, _
        RBxx51.MouseLeave, RBxx50.MouseLeave, RBxx49.MouseLeave, RBxx58.MouseLeave, RBxx57.MouseLeave, RBxx56.MouseLeave, RBxx55.MouseLeave, RBxx64.MouseLeave, RBxx63.MouseLeave, RBxx62.MouseLeave, _
        RBxx61.MouseLeave, RBxx60.MouseLeave, RBxx59.MouseLeave, RBxx65.MouseLeave, RBxx67.MouseLeave, RBxx66.MouseLeave, RBxx71.MouseLeave, RBxx70.MouseLeave, RBxx69.MouseLeave, RBxx68.MouseLeave, _
        RBxx73.MouseLeave, RBxx72.MouseLeave, RBxx75.MouseLeave, RBxx74.MouseLeave, RBxx77.MouseLeave, RBxx76.MouseLeave, RBxx78.MouseLeave, RBxx80.MouseLeave, RBxx79.MouseLeave, RBxx81.MouseLeave, _
        RBxx82.MouseLeave, RBxx83.MouseLeave, RBxx84.MouseLeave, RBxx86.MouseLeave, RBxx85.MouseLeave, RBxx87.MouseLeave, RBxx88.MouseLeave, RBxx89.MouseLeave, RBxy00.MouseLeave, RBxx91.MouseLeave, _
        RBxy03.MouseLeave, RBxy04.MouseLeave, RBxy02.MouseLeave, RBxy01.MouseLeave, RBxy08.MouseLeave, RBxy07.MouseLeave, RBxy06.MouseLeave, RBxy05.MouseLeave, RBxx90.MouseLeave
        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' MouseLeave for the labels LBxL000 to LBxL099. Leaving any of them only calls
    ''' DialogToolTipHide; the ToolTip components keep their text and colours.
    ''' </summary>
    Private Sub LBxL0_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxL090.MouseLeave, LBxL091.MouseLeave, LBxL092.MouseLeave, LBxL093.MouseLeave, LBxL094.MouseLeave, LBxL095.MouseLeave, LBxL096.MouseLeave, LBxL097.MouseLeave, LBxL098.MouseLeave, LBxL099.MouseLeave, _
        LBxL080.MouseLeave, LBxL081.MouseLeave, LBxL082.MouseLeave, LBxL083.MouseLeave, LBxL084.MouseLeave, LBxL085.MouseLeave, LBxL086.MouseLeave, LBxL087.MouseLeave, LBxL088.MouseLeave, LBxL089.MouseLeave, _
        LBxL070.MouseLeave, LBxL071.MouseLeave, LBxL072.MouseLeave, LBxL073.MouseLeave, LBxL074.MouseLeave, LBxL075.MouseLeave, LBxL076.MouseLeave, LBxL077.MouseLeave, LBxL078.MouseLeave, LBxL079.MouseLeave, _
        LBxL060.MouseLeave, LBxL061.MouseLeave, LBxL062.MouseLeave, LBxL063.MouseLeave, LBxL064.MouseLeave, LBxL065.MouseLeave, LBxL066.MouseLeave, LBxL067.MouseLeave, LBxL068.MouseLeave, LBxL069.MouseLeave, _
        LBxL050.MouseLeave, LBxL051.MouseLeave, LBxL052.MouseLeave, LBxL053.MouseLeave, LBxL054.MouseLeave, LBxL055.MouseLeave, LBxL056.MouseLeave, LBxL057.MouseLeave, LBxL058.MouseLeave, LBxL059.MouseLeave, _
        LBxL040.MouseLeave, LBxL041.MouseLeave, LBxL042.MouseLeave, LBxL043.MouseLeave, LBxL044.MouseLeave, LBxL045.MouseLeave, LBxL046.MouseLeave, LBxL047.MouseLeave, LBxL048.MouseLeave, LBxL049.MouseLeave, _
        LBxL030.MouseLeave, LBxL031.MouseLeave, LBxL032.MouseLeave, LBxL033.MouseLeave, LBxL034.MouseLeave, LBxL035.MouseLeave, LBxL036.MouseLeave, LBxL037.MouseLeave, LBxL038.MouseLeave, LBxL039.MouseLeave, _
        LBxL010.MouseLeave, LBxL011.MouseLeave, LBxL012.MouseLeave, LBxL013.MouseLeave, LBxL014.MouseLeave, LBxL015.MouseLeave, LBxL016.MouseLeave, LBxL017.MouseLeave, LBxL018.MouseLeave, LBxL019.MouseLeave, _
        LBxL009.MouseLeave, LBxL008.MouseLeave, LBxL007.MouseLeave, LBxL006.MouseLeave, LBxL005.MouseLeave, LBxL004.MouseLeave, LBxL003.MouseLeave, LBxL002.MouseLeave, LBxL001.MouseLeave, LBxL000.MouseLeave, _
        LBxL029.MouseLeave, LBxL028.MouseLeave, LBxL027.MouseLeave, LBxL026.MouseLeave, LBxL025.MouseLeave, LBxL024.MouseLeave, LBxL023.MouseLeave, LBxL022.MouseLeave, LBxL021.MouseLeave, LBxL020.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip when the pointer leaves LBxL100 to LBxL199. LBxL195 to LBxL199 are listed
    ''' last, apart from the rest of their decade.
    ''' </summary>
    Private Sub LBxL1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxL190.MouseLeave, LBxL191.MouseLeave, LBxL192.MouseLeave, LBxL193.MouseLeave, LBxL194.MouseLeave, _
        LBxL180.MouseLeave, LBxL181.MouseLeave, LBxL182.MouseLeave, LBxL183.MouseLeave, LBxL184.MouseLeave, LBxL185.MouseLeave, LBxL186.MouseLeave, LBxL187.MouseLeave, LBxL188.MouseLeave, LBxL189.MouseLeave, _
        LBxL170.MouseLeave, LBxL171.MouseLeave, LBxL172.MouseLeave, LBxL173.MouseLeave, LBxL174.MouseLeave, LBxL175.MouseLeave, LBxL176.MouseLeave, LBxL177.MouseLeave, LBxL178.MouseLeave, LBxL179.MouseLeave, _
        LBxL160.MouseLeave, LBxL161.MouseLeave, LBxL162.MouseLeave, LBxL163.MouseLeave, LBxL164.MouseLeave, LBxL165.MouseLeave, LBxL166.MouseLeave, LBxL167.MouseLeave, LBxL168.MouseLeave, LBxL169.MouseLeave, _
        LBxL150.MouseLeave, LBxL151.MouseLeave, LBxL152.MouseLeave, LBxL153.MouseLeave, LBxL154.MouseLeave, LBxL155.MouseLeave, LBxL156.MouseLeave, LBxL157.MouseLeave, LBxL158.MouseLeave, LBxL159.MouseLeave, _
        LBxL140.MouseLeave, LBxL141.MouseLeave, LBxL142.MouseLeave, LBxL143.MouseLeave, LBxL144.MouseLeave, LBxL145.MouseLeave, LBxL146.MouseLeave, LBxL147.MouseLeave, LBxL148.MouseLeave, LBxL149.MouseLeave, _
        LBxL130.MouseLeave, LBxL131.MouseLeave, LBxL132.MouseLeave, LBxL133.MouseLeave, LBxL134.MouseLeave, LBxL135.MouseLeave, LBxL136.MouseLeave, LBxL137.MouseLeave, LBxL138.MouseLeave, LBxL139.MouseLeave, _
        LBxL120.MouseLeave, LBxL121.MouseLeave, LBxL122.MouseLeave, LBxL123.MouseLeave, LBxL124.MouseLeave, LBxL125.MouseLeave, LBxL126.MouseLeave, LBxL127.MouseLeave, LBxL128.MouseLeave, LBxL129.MouseLeave, _
        LBxL110.MouseLeave, LBxL111.MouseLeave, LBxL112.MouseLeave, LBxL113.MouseLeave, LBxL114.MouseLeave, LBxL115.MouseLeave, LBxL116.MouseLeave, LBxL117.MouseLeave, LBxL118.MouseLeave, LBxL119.MouseLeave, _
        LBxL100.MouseLeave, LBxL101.MouseLeave, LBxL102.MouseLeave, LBxL103.MouseLeave, LBxL104.MouseLeave, LBxL105.MouseLeave, LBxL106.MouseLeave, LBxL107.MouseLeave, LBxL108.MouseLeave, LBxL109.MouseLeave, _
        LBxL195.MouseLeave, LBxL196.MouseLeave, LBxL197.MouseLeave, LBxL198.MouseLeave, LBxL199.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip for LBxL200 through LBxL299; the decades are listed out of order but none
    ''' is left out.
    ''' </summary>
    Private Sub LBxL2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxL269.MouseLeave, LBxL268.MouseLeave, LBxL267.MouseLeave, LBxL266.MouseLeave, LBxL265.MouseLeave, LBxL264.MouseLeave, LBxL263.MouseLeave, LBxL262.MouseLeave, LBxL261.MouseLeave, LBxL260.MouseLeave, _
        LBxL259.MouseLeave, LBxL258.MouseLeave, LBxL257.MouseLeave, LBxL256.MouseLeave, LBxL255.MouseLeave, LBxL254.MouseLeave, LBxL253.MouseLeave, LBxL252.MouseLeave, LBxL251.MouseLeave, LBxL250.MouseLeave, _
        LBxL270.MouseLeave, LBxL271.MouseLeave, LBxL272.MouseLeave, LBxL273.MouseLeave, LBxL274.MouseLeave, LBxL275.MouseLeave, LBxL276.MouseLeave, LBxL277.MouseLeave, LBxL278.MouseLeave, LBxL279.MouseLeave, _
        LBxL290.MouseLeave, LBxL291.MouseLeave, LBxL292.MouseLeave, LBxL293.MouseLeave, LBxL294.MouseLeave, LBxL295.MouseLeave, LBxL296.MouseLeave, LBxL297.MouseLeave, LBxL298.MouseLeave, LBxL299.MouseLeave, _
        LBxL280.MouseLeave, LBxL281.MouseLeave, LBxL282.MouseLeave, LBxL283.MouseLeave, LBxL284.MouseLeave, LBxL285.MouseLeave, LBxL286.MouseLeave, LBxL287.MouseLeave, LBxL288.MouseLeave, LBxL289.MouseLeave, _
        LBxL209.MouseLeave, LBxL208.MouseLeave, LBxL207.MouseLeave, LBxL206.MouseLeave, LBxL205.MouseLeave, LBxL204.MouseLeave, LBxL203.MouseLeave, LBxL202.MouseLeave, LBxL201.MouseLeave, LBxL200.MouseLeave, _
        LBxL219.MouseLeave, LBxL218.MouseLeave, LBxL217.MouseLeave, LBxL216.MouseLeave, LBxL210.MouseLeave, LBxL211.MouseLeave, LBxL215.MouseLeave, LBxL212.MouseLeave, LBxL213.MouseLeave, LBxL214.MouseLeave, _
        LBxL229.MouseLeave, LBxL228.MouseLeave, LBxL227.MouseLeave, LBxL226.MouseLeave, LBxL225.MouseLeave, LBxL224.MouseLeave, LBxL223.MouseLeave, LBxL222.MouseLeave, LBxL221.MouseLeave, LBxL220.MouseLeave, _
        LBxL230.MouseLeave, LBxL231.MouseLeave, LBxL232.MouseLeave, LBxL233.MouseLeave, LBxL234.MouseLeave, LBxL235.MouseLeave, LBxL236.MouseLeave, LBxL237.MouseLeave, LBxL238.MouseLeave, LBxL239.MouseLeave, _
        LBxL240.MouseLeave, LBxL241.MouseLeave, LBxL242.MouseLeave, LBxL244.MouseLeave, LBxL243.MouseLeave, LBxL245.MouseLeave, LBxL246.MouseLeave, LBxL249.MouseLeave, LBxL248.MouseLeave, LBxL247.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip for LBxL300 through LBxL399. LBxL369 sits on a line of its own, split from
    ''' LBxL360 to LBxL368 at the end.
    ''' </summary>
    Private Sub LBxL3_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxL399.MouseLeave, LBxL398.MouseLeave, LBxL397.MouseLeave, LBxL396.MouseLeave, LBxL395.MouseLeave, LBxL394.MouseLeave, LBxL393.MouseLeave, LBxL392.MouseLeave, LBxL391.MouseLeave, LBxL390.MouseLeave, _
        LBxL389.MouseLeave, LBxL388.MouseLeave, LBxL387.MouseLeave, LBxL386.MouseLeave, LBxL385.MouseLeave, LBxL384.MouseLeave, LBxL383.MouseLeave, LBxL382.MouseLeave, LBxL381.MouseLeave, LBxL380.MouseLeave, _
        LBxL379.MouseLeave, LBxL378.MouseLeave, LBxL377.MouseLeave, LBxL376.MouseLeave, LBxL375.MouseLeave, LBxL374.MouseLeave, LBxL373.MouseLeave, LBxL372.MouseLeave, LBxL371.MouseLeave, LBxL370.MouseLeave, _
        LBxL369.MouseLeave, _
        LBxL310.MouseLeave, LBxL311.MouseLeave, LBxL312.MouseLeave, LBxL313.MouseLeave, LBxL314.MouseLeave, LBxL315.MouseLeave, LBxL316.MouseLeave, LBxL317.MouseLeave, LBxL318.MouseLeave, LBxL319.MouseLeave, _
        LBxL300.MouseLeave, LBxL301.MouseLeave, LBxL302.MouseLeave, LBxL303.MouseLeave, LBxL304.MouseLeave, LBxL305.MouseLeave, LBxL306.MouseLeave, LBxL307.MouseLeave, LBxL308.MouseLeave, LBxL309.MouseLeave, _
        LBxL320.MouseLeave, LBxL321.MouseLeave, LBxL322.MouseLeave, LBxL323.MouseLeave, LBxL324.MouseLeave, LBxL325.MouseLeave, LBxL326.MouseLeave, LBxL327.MouseLeave, LBxL328.MouseLeave, LBxL329.MouseLeave, _
        LBxL330.MouseLeave, LBxL331.MouseLeave, LBxL332.MouseLeave, LBxL333.MouseLeave, LBxL334.MouseLeave, LBxL335.MouseLeave, LBxL336.MouseLeave, LBxL337.MouseLeave, LBxL338.MouseLeave, LBxL339.MouseLeave, _
        LBxL340.MouseLeave, LBxL341.MouseLeave, LBxL342.MouseLeave, LBxL343.MouseLeave, LBxL344.MouseLeave, LBxL345.MouseLeave, LBxL346.MouseLeave, LBxL347.MouseLeave, LBxL348.MouseLeave, LBxL349.MouseLeave, _
        LBxL350.MouseLeave, LBxL351.MouseLeave, LBxL352.MouseLeave, LBxL353.MouseLeave, LBxL354.MouseLeave, LBxL355.MouseLeave, LBxL356.MouseLeave, LBxL357.MouseLeave, LBxL358.MouseLeave, LBxL359.MouseLeave, _
        LBxL360.MouseLeave, LBxL361.MouseLeave, LBxL362.MouseLeave, LBxL363.MouseLeave, LBxL364.MouseLeave, LBxL365.MouseLeave, LBxL366.MouseLeave, LBxL367.MouseLeave, LBxL368.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip for LBxL400 through LBxL499.
    ''' </summary>
    Private Sub LBxL4_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxL479.MouseLeave, LBxL478.MouseLeave, LBxL477.MouseLeave, LBxL476.MouseLeave, LBxL475.MouseLeave, LBxL474.MouseLeave, LBxL473.MouseLeave, LBxL472.MouseLeave, LBxL471.MouseLeave, LBxL470.MouseLeave, _
        LBxL499.MouseLeave, LBxL498.MouseLeave, LBxL497.MouseLeave, LBxL496.MouseLeave, LBxL495.MouseLeave, LBxL494.MouseLeave, LBxL493.MouseLeave, LBxL492.MouseLeave, LBxL491.MouseLeave, LBxL490.MouseLeave, _
        LBxL409.MouseLeave, LBxL408.MouseLeave, LBxL407.MouseLeave, LBxL406.MouseLeave, LBxL405.MouseLeave, LBxL404.MouseLeave, LBxL403.MouseLeave, LBxL402.MouseLeave, LBxL401.MouseLeave, LBxL400.MouseLeave, _
        LBxL419.MouseLeave, LBxL418.MouseLeave, LBxL417.MouseLeave, LBxL416.MouseLeave, LBxL415.MouseLeave, LBxL414.MouseLeave, LBxL413.MouseLeave, LBxL412.MouseLeave, LBxL411.MouseLeave, LBxL410.MouseLeave, _
        LBxL459.MouseLeave, LBxL458.MouseLeave, LBxL457.MouseLeave, LBxL456.MouseLeave, LBxL455.MouseLeave, LBxL454.MouseLeave, LBxL453.MouseLeave, LBxL452.MouseLeave, LBxL451.MouseLeave, LBxL450.MouseLeave, _
        LBxL489.MouseLeave, LBxL488.MouseLeave, LBxL487.MouseLeave, LBxL486.MouseLeave, LBxL485.MouseLeave, LBxL484.MouseLeave, LBxL483.MouseLeave, LBxL482.MouseLeave, LBxL481.MouseLeave, LBxL480.MouseLeave, _
        LBxL469.MouseLeave, LBxL468.MouseLeave, LBxL467.MouseLeave, LBxL466.MouseLeave, LBxL465.MouseLeave, LBxL464.MouseLeave, LBxL463.MouseLeave, LBxL462.MouseLeave, LBxL461.MouseLeave, LBxL460.MouseLeave, _
        LBxL449.MouseLeave, LBxL448.MouseLeave, LBxL447.MouseLeave, LBxL446.MouseLeave, LBxL445.MouseLeave, LBxL444.MouseLeave, LBxL443.MouseLeave, LBxL442.MouseLeave, LBxL441.MouseLeave, LBxL440.MouseLeave, _
        LBxL429.MouseLeave, LBxL428.MouseLeave, LBxL427.MouseLeave, LBxL426.MouseLeave, LBxL425.MouseLeave, LBxL424.MouseLeave, LBxL423.MouseLeave, LBxL422.MouseLeave, LBxL421.MouseLeave, LBxL420.MouseLeave, _
        LBxL439.MouseLeave, LBxL438.MouseLeave, LBxL437.MouseLeave, LBxL436.MouseLeave, LBxL435.MouseLeave, LBxL434.MouseLeave, LBxL433.MouseLeave, LBxL432.MouseLeave, LBxL431.MouseLeave, LBxL430.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip for LBxL510 to LBxL569. The rest of the 500s and the 600s up to LBxL659
    ''' are handled by LBxLx_MouseLeave.
    ''' </summary>
    Private Sub LBxL5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxL569.MouseLeave, LBxL568.MouseLeave, LBxL567.MouseLeave, LBxL566.MouseLeave, LBxL565.MouseLeave, LBxL564.MouseLeave, LBxL563.MouseLeave, LBxL562.MouseLeave, LBxL561.MouseLeave, LBxL560.MouseLeave, _
        LBxL559.MouseLeave, LBxL558.MouseLeave, LBxL557.MouseLeave, LBxL556.MouseLeave, LBxL555.MouseLeave, LBxL554.MouseLeave, LBxL553.MouseLeave, LBxL552.MouseLeave, LBxL551.MouseLeave, LBxL550.MouseLeave, _
        LBxL549.MouseLeave, LBxL548.MouseLeave, LBxL547.MouseLeave, LBxL546.MouseLeave, LBxL545.MouseLeave, LBxL544.MouseLeave, LBxL543.MouseLeave, LBxL542.MouseLeave, LBxL541.MouseLeave, LBxL540.MouseLeave, _
        LBxL529.MouseLeave, LBxL528.MouseLeave, LBxL527.MouseLeave, LBxL526.MouseLeave, LBxL525.MouseLeave, LBxL524.MouseLeave, LBxL523.MouseLeave, LBxL522.MouseLeave, LBxL521.MouseLeave, LBxL520.MouseLeave, _
        LBxL519.MouseLeave, LBxL518.MouseLeave, LBxL517.MouseLeave, LBxL516.MouseLeave, LBxL515.MouseLeave, LBxL514.MouseLeave, LBxL513.MouseLeave, LBxL512.MouseLeave, LBxL511.MouseLeave, LBxL510.MouseLeave, _
        LBxL539.MouseLeave, LBxL538.MouseLeave, LBxL537.MouseLeave, LBxL536.MouseLeave, LBxL535.MouseLeave, LBxL534.MouseLeave, LBxL533.MouseLeave, LBxL532.MouseLeave, LBxL531.MouseLeave, LBxL530.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip for LBxL500 to LBxL509 and LBxL570 to LBxL659. Together with
    ''' LBxL5_MouseLeave it completes LBxL500 to LBxL659.
    ''' </summary>
    Private Sub LBxLx_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxL509.MouseLeave, LBxL508.MouseLeave, LBxL507.MouseLeave, LBxL506.MouseLeave, LBxL505.MouseLeave, LBxL504.MouseLeave, LBxL503.MouseLeave, LBxL502.MouseLeave, LBxL501.MouseLeave, LBxL500.MouseLeave, _
        LBxL579.MouseLeave, LBxL578.MouseLeave, LBxL577.MouseLeave, LBxL576.MouseLeave, LBxL575.MouseLeave, LBxL574.MouseLeave, LBxL573.MouseLeave, LBxL572.MouseLeave, LBxL571.MouseLeave, LBxL570.MouseLeave, _
        LBxL609.MouseLeave, LBxL608.MouseLeave, LBxL607.MouseLeave, LBxL606.MouseLeave, LBxL605.MouseLeave, LBxL604.MouseLeave, LBxL603.MouseLeave, LBxL602.MouseLeave, LBxL601.MouseLeave, LBxL600.MouseLeave, _
        LBxL599.MouseLeave, LBxL598.MouseLeave, LBxL597.MouseLeave, LBxL596.MouseLeave, LBxL595.MouseLeave, LBxL594.MouseLeave, LBxL593.MouseLeave, LBxL592.MouseLeave, LBxL591.MouseLeave, LBxL590.MouseLeave, _
        LBxL589.MouseLeave, LBxL588.MouseLeave, LBxL587.MouseLeave, LBxL586.MouseLeave, LBxL585.MouseLeave, LBxL584.MouseLeave, LBxL583.MouseLeave, LBxL582.MouseLeave, LBxL581.MouseLeave, LBxL580.MouseLeave, _
        LBxL629.MouseLeave, LBxL628.MouseLeave, LBxL627.MouseLeave, LBxL626.MouseLeave, LBxL625.MouseLeave, LBxL624.MouseLeave, LBxL623.MouseLeave, LBxL622.MouseLeave, LBxL621.MouseLeave, LBxL620.MouseLeave, _
        LBxL619.MouseLeave, LBxL618.MouseLeave, LBxL617.MouseLeave, LBxL616.MouseLeave, LBxL615.MouseLeave, LBxL614.MouseLeave, LBxL613.MouseLeave, LBxL612.MouseLeave, LBxL611.MouseLeave, LBxL610.MouseLeave, _
        LBxL649.MouseLeave, LBxL648.MouseLeave, LBxL647.MouseLeave, LBxL646.MouseLeave, LBxL645.MouseLeave, LBxL644.MouseLeave, LBxL643.MouseLeave, LBxL642.MouseLeave, LBxL641.MouseLeave, LBxL640.MouseLeave, _
        LBxL639.MouseLeave, LBxL638.MouseLeave, LBxL637.MouseLeave, LBxL636.MouseLeave, LBxL635.MouseLeave, LBxL634.MouseLeave, LBxL633.MouseLeave, LBxL632.MouseLeave, LBxL631.MouseLeave, LBxL630.MouseLeave, _
        LBxL659.MouseLeave, LBxL658.MouseLeave, LBxL657.MouseLeave, LBxL656.MouseLeave, LBxL655.MouseLeave, LBxL654.MouseLeave, LBxL653.MouseLeave, LBxL652.MouseLeave, LBxL651.MouseLeave, LBxL650.MouseLeave
        Call DialogToolTipHide()
    End Sub


    ''' <summary>
    ''' Hides the tooltip when the pointer leaves LBxx010 through LBxx109. The leave groups are
    ''' split ten numbers off the hundreds, unlike the enter groups.
    ''' </summary>
    Private Sub LBxx0_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx109.MouseLeave, LBxx108.MouseLeave, LBxx107.MouseLeave, LBxx106.MouseLeave, LBxx105.MouseLeave, LBxx104.MouseLeave, LBxx103.MouseLeave, LBxx102.MouseLeave, LBxx101.MouseLeave, LBxx100.MouseLeave, _
        LBxx099.MouseLeave, LBxx098.MouseLeave, LBxx097.MouseLeave, LBxx096.MouseLeave, LBxx095.MouseLeave, LBxx094.MouseLeave, LBxx093.MouseLeave, LBxx092.MouseLeave, LBxx091.MouseLeave, LBxx090.MouseLeave, _
        LBxx089.MouseLeave, LBxx088.MouseLeave, LBxx087.MouseLeave, LBxx086.MouseLeave, LBxx085.MouseLeave, LBxx084.MouseLeave, LBxx083.MouseLeave, LBxx082.MouseLeave, LBxx081.MouseLeave, LBxx080.MouseLeave, _
        LBxx079.MouseLeave, LBxx078.MouseLeave, LBxx077.MouseLeave, LBxx076.MouseLeave, LBxx075.MouseLeave, LBxx074.MouseLeave, LBxx073.MouseLeave, LBxx072.MouseLeave, LBxx071.MouseLeave, LBxx070.MouseLeave, _
        LBxx069.MouseLeave, LBxx068.MouseLeave, LBxx067.MouseLeave, LBxx066.MouseLeave, LBxx065.MouseLeave, LBxx064.MouseLeave, LBxx063.MouseLeave, LBxx062.MouseLeave, LBxx061.MouseLeave, LBxx060.MouseLeave, _
        LBxx059.MouseLeave, LBxx058.MouseLeave, LBxx057.MouseLeave, LBxx056.MouseLeave, LBxx055.MouseLeave, LBxx054.MouseLeave, LBxx053.MouseLeave, LBxx052.MouseLeave, LBxx051.MouseLeave, LBxx050.MouseLeave, _
        LBxx049.MouseLeave, LBxx048.MouseLeave, LBxx047.MouseLeave, LBxx046.MouseLeave, LBxx045.MouseLeave, LBxx044.MouseLeave, LBxx043.MouseLeave, LBxx042.MouseLeave, LBxx041.MouseLeave, LBxx040.MouseLeave, _
        LBxx039.MouseLeave, LBxx038.MouseLeave, LBxx037.MouseLeave, LBxx036.MouseLeave, LBxx035.MouseLeave, LBxx034.MouseLeave, LBxx033.MouseLeave, LBxx032.MouseLeave, LBxx031.MouseLeave, LBxx030.MouseLeave, _
        LBxx029.MouseLeave, LBxx028.MouseLeave, LBxx027.MouseLeave, LBxx026.MouseLeave, LBxx025.MouseLeave, LBxx024.MouseLeave, LBxx023.MouseLeave, LBxx022.MouseLeave, LBxx021.MouseLeave, LBxx020.MouseLeave, _
        LBxx019.MouseLeave, LBxx018.MouseLeave, LBxx017.MouseLeave, LBxx016.MouseLeave, LBxx015.MouseLeave, LBxx014.MouseLeave, LBxx013.MouseLeave, LBxx012.MouseLeave, LBxx011.MouseLeave, LBxx010.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip for LBxx110 through LBxx209.
    ''' </summary>
    Private Sub LBxx1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx209.MouseLeave, LBxx208.MouseLeave, LBxx207.MouseLeave, LBxx206.MouseLeave, LBxx205.MouseLeave, LBxx204.MouseLeave, LBxx203.MouseLeave, LBxx202.MouseLeave, LBxx201.MouseLeave, LBxx200.MouseLeave, _
        LBxx199.MouseLeave, LBxx198.MouseLeave, LBxx197.MouseLeave, LBxx196.MouseLeave, LBxx195.MouseLeave, LBxx194.MouseLeave, LBxx193.MouseLeave, LBxx192.MouseLeave, LBxx191.MouseLeave, LBxx190.MouseLeave, _
        LBxx189.MouseLeave, LBxx188.MouseLeave, LBxx187.MouseLeave, LBxx186.MouseLeave, LBxx185.MouseLeave, LBxx184.MouseLeave, LBxx183.MouseLeave, LBxx182.MouseLeave, LBxx181.MouseLeave, LBxx180.MouseLeave, _
        LBxx179.MouseLeave, LBxx178.MouseLeave, LBxx177.MouseLeave, LBxx176.MouseLeave, LBxx175.MouseLeave, LBxx174.MouseLeave, LBxx173.MouseLeave, LBxx172.MouseLeave, LBxx171.MouseLeave, LBxx170.MouseLeave, _
        LBxx169.MouseLeave, LBxx168.MouseLeave, LBxx167.MouseLeave, LBxx166.MouseLeave, LBxx165.MouseLeave, LBxx164.MouseLeave, LBxx163.MouseLeave, LBxx162.MouseLeave, LBxx161.MouseLeave, LBxx160.MouseLeave, _
        LBxx159.MouseLeave, LBxx158.MouseLeave, LBxx157.MouseLeave, LBxx156.MouseLeave, LBxx155.MouseLeave, LBxx154.MouseLeave, LBxx153.MouseLeave, LBxx152.MouseLeave, LBxx151.MouseLeave, LBxx150.MouseLeave, _
        LBxx149.MouseLeave, LBxx148.MouseLeave, LBxx147.MouseLeave, LBxx146.MouseLeave, LBxx145.MouseLeave, LBxx144.MouseLeave, LBxx143.MouseLeave, LBxx142.MouseLeave, LBxx141.MouseLeave, LBxx140.MouseLeave, _
        LBxx139.MouseLeave, LBxx138.MouseLeave, LBxx137.MouseLeave, LBxx136.MouseLeave, LBxx135.MouseLeave, LBxx134.MouseLeave, LBxx133.MouseLeave, LBxx132.MouseLeave, LBxx131.MouseLeave, LBxx130.MouseLeave, _
        LBxx129.MouseLeave, LBxx128.MouseLeave, LBxx127.MouseLeave, LBxx126.MouseLeave, LBxx125.MouseLeave, LBxx124.MouseLeave, LBxx123.MouseLeave, LBxx122.MouseLeave, LBxx121.MouseLeave, LBxx120.MouseLeave, _
        LBxx119.MouseLeave, LBxx118.MouseLeave, LBxx117.MouseLeave, LBxx116.MouseLeave, LBxx115.MouseLeave, LBxx114.MouseLeave, LBxx113.MouseLeave, LBxx112.MouseLeave, LBxx111.MouseLeave, LBxx110.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hides the tooltip for LBxx210 through LBxx309. LBxx260 and LBxx240 are listed at the end of
    ''' the lines for their decades.
    ''' </summary>
    Private Sub LBxx2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx309.MouseLeave, LBxx308.MouseLeave, LBxx307.MouseLeave, LBxx306.MouseLeave, LBxx305.MouseLeave, LBxx304.MouseLeave, LBxx303.MouseLeave, LBxx302.MouseLeave, LBxx301.MouseLeave, LBxx300.MouseLeave, _
        LBxx299.MouseLeave, LBxx298.MouseLeave, LBxx297.MouseLeave, LBxx296.MouseLeave, LBxx295.MouseLeave, LBxx294.MouseLeave, LBxx293.MouseLeave, LBxx292.MouseLeave, LBxx291.MouseLeave, LBxx290.MouseLeave, _
        LBxx289.MouseLeave, LBxx288.MouseLeave, LBxx287.MouseLeave, LBxx286.MouseLeave, LBxx285.MouseLeave, LBxx284.MouseLeave, LBxx283.MouseLeave, LBxx282.MouseLeave, LBxx281.MouseLeave, LBxx280.MouseLeave, _
        LBxx279.MouseLeave, LBxx278.MouseLeave, LBxx277.MouseLeave, LBxx276.MouseLeave, LBxx275.MouseLeave, LBxx274.MouseLeave, LBxx273.MouseLeave, LBxx272.MouseLeave, LBxx271.MouseLeave, LBxx270.MouseLeave, _
        LBxx269.MouseLeave, LBxx268.MouseLeave, LBxx267.MouseLeave, LBxx266.MouseLeave, LBxx265.MouseLeave, LBxx264.MouseLeave, LBxx263.MouseLeave, LBxx262.MouseLeave, LBxx261.MouseLeave, _
        LBxx259.MouseLeave, LBxx258.MouseLeave, LBxx257.MouseLeave, LBxx256.MouseLeave, LBxx255.MouseLeave, LBxx254.MouseLeave, LBxx253.MouseLeave, LBxx252.MouseLeave, LBxx251.MouseLeave, LBxx260.MouseLeave, _
        LBxx250.MouseLeave, LBxx249.MouseLeave, LBxx248.MouseLeave, LBxx247.MouseLeave, LBxx246.MouseLeave, LBxx245.MouseLeave, LBxx244.MouseLeave, LBxx243.MouseLeave, LBxx242.MouseLeave, LBxx241.MouseLeave, _
        LBxx239.MouseLeave, LBxx238.MouseLeave, LBxx237.MouseLeave, LBxx236.MouseLeave, LBxx235.MouseLeave, LBxx234.MouseLeave, LBxx233.MouseLeave, LBxx232.MouseLeave, LBxx231.MouseLeave, LBxx240.MouseLeave, _
        LBxx230.MouseLeave, LBxx229.MouseLeave, LBxx228.MouseLeave, LBxx227.MouseLeave, LBxx226.MouseLeave, LBxx225.MouseLeave, LBxx224.MouseLeave, LBxx223.MouseLeave, LBxx222.MouseLeave, LBxx221.MouseLeave, _
        LBxx220.MouseLeave, LBxx219.MouseLeave, LBxx218.MouseLeave, LBxx217.MouseLeave, LBxx216.MouseLeave, LBxx215.MouseLeave, LBxx214.MouseLeave, LBxx213.MouseLeave, LBxx212.MouseLeave, LBxx211.MouseLeave, LBxx210.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Its list matches LBxx3_MouseEnter label for label, so every label there that shows the
    ''' tooltip pair on entry hides it again on exit.
    ''' </summary>
    Private Sub LBxx3_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx389.MouseLeave, LBxx388.MouseLeave, LBxx387.MouseLeave, LBxx386.MouseLeave, LBxx385.MouseLeave, LBxx384.MouseLeave, LBxx383.MouseLeave, LBxx382.MouseLeave, LBxx381.MouseLeave, LBxx380.MouseLeave, _
        LBxx379.MouseLeave, LBxx378.MouseLeave, LBxx377.MouseLeave, LBxx376.MouseLeave, LBxx375.MouseLeave, LBxx374.MouseLeave, LBxx373.MouseLeave, LBxx372.MouseLeave, LBxx371.MouseLeave, LBxx370.MouseLeave, _
        LBxx369.MouseLeave, LBxx368.MouseLeave, LBxx367.MouseLeave, LBxx366.MouseLeave, LBxx365.MouseLeave, LBxx364.MouseLeave, LBxx363.MouseLeave, LBxx362.MouseLeave, LBxx361.MouseLeave, LBxx360.MouseLeave, _
        LBxx359.MouseLeave, LBxx358.MouseLeave, LBxx357.MouseLeave, LBxx356.MouseLeave, LBxx355.MouseLeave, LBxx354.MouseLeave, LBxx353.MouseLeave, LBxx352.MouseLeave, LBxx351.MouseLeave, LBxx350.MouseLeave, _
        LBxx349.MouseLeave, LBxx348.MouseLeave, LBxx347.MouseLeave, LBxx346.MouseLeave, LBxx345.MouseLeave, LBxx344.MouseLeave, LBxx343.MouseLeave, LBxx342.MouseLeave, LBxx341.MouseLeave, LBxx339.MouseLeave, _
        LBxx338.MouseLeave, LBxx337.MouseLeave, LBxx336.MouseLeave, LBxx335.MouseLeave, LBxx334.MouseLeave, LBxx333.MouseLeave, LBxx332.MouseLeave, LBxx331.MouseLeave, LBxx329.MouseLeave, LBxx328.MouseLeave, _
        LBxx327.MouseLeave, LBxx326.MouseLeave, LBxx325.MouseLeave, LBxx324.MouseLeave, LBxx323.MouseLeave, LBxx322.MouseLeave, LBxx321.MouseLeave, LBxx340.MouseLeave, LBxx330.MouseLeave, LBxx320.MouseLeave, _
        LBxx319.MouseLeave, LBxx318.MouseLeave, LBxx317.MouseLeave, LBxx316.MouseLeave, LBxx315.MouseLeave, LBxx314.MouseLeave, LBxx313.MouseLeave, LBxx312.MouseLeave, LBxx311.MouseLeave, LBxx310.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hide counterpart for LBxx390 to LBxx499, the labels of LBxx4_MouseEnter.
    ''' </summary>
    Private Sub LBxx4_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx399.MouseLeave, LBxx398.MouseLeave, LBxx397.MouseLeave, LBxx396.MouseLeave, LBxx395.MouseLeave, LBxx394.MouseLeave, LBxx393.MouseLeave, LBxx392.MouseLeave, LBxx391.MouseLeave, LBxx390.MouseLeave, _
        LBxx419.MouseLeave, LBxx418.MouseLeave, LBxx417.MouseLeave, LBxx416.MouseLeave, LBxx415.MouseLeave, LBxx414.MouseLeave, LBxx413.MouseLeave, LBxx412.MouseLeave, LBxx411.MouseLeave, LBxx410.MouseLeave, _
        LBxx409.MouseLeave, LBxx408.MouseLeave, LBxx407.MouseLeave, LBxx406.MouseLeave, LBxx405.MouseLeave, LBxx404.MouseLeave, LBxx403.MouseLeave, LBxx402.MouseLeave, LBxx401.MouseLeave, LBxx400.MouseLeave, _
        LBxx429.MouseLeave, LBxx428.MouseLeave, LBxx427.MouseLeave, LBxx426.MouseLeave, LBxx425.MouseLeave, LBxx424.MouseLeave, LBxx423.MouseLeave, LBxx422.MouseLeave, LBxx421.MouseLeave, LBxx420.MouseLeave, _
        LBxx440.MouseLeave, LBxx439.MouseLeave, LBxx438.MouseLeave, LBxx437.MouseLeave, LBxx436.MouseLeave, LBxx435.MouseLeave, LBxx434.MouseLeave, LBxx433.MouseLeave, LBxx432.MouseLeave, LBxx431.MouseLeave, LBxx430.MouseLeave, _
        LBxx450.MouseLeave, LBxx449.MouseLeave, LBxx448.MouseLeave, LBxx447.MouseLeave, LBxx446.MouseLeave, LBxx445.MouseLeave, LBxx444.MouseLeave, LBxx443.MouseLeave, LBxx442.MouseLeave, LBxx441.MouseLeave, _
        LBxx460.MouseLeave, LBxx459.MouseLeave, LBxx458.MouseLeave, LBxx457.MouseLeave, LBxx456.MouseLeave, LBxx455.MouseLeave, LBxx454.MouseLeave, LBxx453.MouseLeave, LBxx452.MouseLeave, LBxx451.MouseLeave, _
        LBxx470.MouseLeave, LBxx469.MouseLeave, LBxx468.MouseLeave, LBxx467.MouseLeave, LBxx466.MouseLeave, LBxx465.MouseLeave, LBxx464.MouseLeave, LBxx463.MouseLeave, LBxx462.MouseLeave, LBxx461.MouseLeave, _
        LBxx480.MouseLeave, LBxx479.MouseLeave, LBxx478.MouseLeave, LBxx477.MouseLeave, LBxx476.MouseLeave, LBxx475.MouseLeave, LBxx474.MouseLeave, LBxx473.MouseLeave, LBxx472.MouseLeave, LBxx471.MouseLeave, _
        LBxx490.MouseLeave, LBxx489.MouseLeave, LBxx488.MouseLeave, LBxx487.MouseLeave, LBxx486.MouseLeave, LBxx485.MouseLeave, LBxx484.MouseLeave, LBxx483.MouseLeave, LBxx482.MouseLeave, LBxx481.MouseLeave, _
        LBxx499.MouseLeave, LBxx498.MouseLeave, LBxx497.MouseLeave, LBxx496.MouseLeave, LBxx495.MouseLeave, LBxx494.MouseLeave, LBxx493.MouseLeave, LBxx492.MouseLeave, LBxx491.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hide counterpart for LBxx5_MouseEnter, with the same gaps in the 500s.
    ''' </summary>
    Private Sub LBxx5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx500.MouseLeave, LBxx510.MouseLeave, LBxx509.MouseLeave, LBxx508.MouseLeave, LBxx507.MouseLeave, LBxx506.MouseLeave, LBxx505.MouseLeave, LBxx504.MouseLeave, LBxx503.MouseLeave, LBxx502.MouseLeave, LBxx501.MouseLeave, _
        LBxx530.MouseLeave, LBxx529.MouseLeave, LBxx528.MouseLeave, LBxx527.MouseLeave, LBxx526.MouseLeave, LBxx525.MouseLeave, LBxx524.MouseLeave, LBxx523.MouseLeave, LBxx522.MouseLeave, LBxx521.MouseLeave, _
        LBxx520.MouseLeave, LBxx519.MouseLeave, LBxx518.MouseLeave, LBxx517.MouseLeave, LBxx516.MouseLeave, LBxx515.MouseLeave, LBxx514.MouseLeave, LBxx513.MouseLeave, LBxx512.MouseLeave, LBxx511.MouseLeave, _
        LBxx540.MouseLeave, LBxx539.MouseLeave, LBxx538.MouseLeave, LBxx537.MouseLeave, LBxx536.MouseLeave, LBxx541.MouseLeave, _
        LBxx599.MouseLeave, LBxx598.MouseLeave, LBxx597.MouseLeave, LBxx596.MouseLeave, LBxx595.MouseLeave, LBxx594.MouseLeave, LBxx593.MouseLeave, LBxx592.MouseLeave, LBxx591.MouseLeave, LBxx590.MouseLeave, _
        LBxx589.MouseLeave, LBxx588.MouseLeave, LBxx587.MouseLeave, LBxx586.MouseLeave, LBxx585.MouseLeave, LBxx584.MouseLeave, LBxx583.MouseLeave, LBxx582.MouseLeave, LBxx581.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hide counterpart for LBxx600 to LBxx699.
    ''' </summary>
    Private Sub LBxx6_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx620.MouseLeave, LBxx619.MouseLeave, LBxx618.MouseLeave, LBxx617.MouseLeave, LBxx616.MouseLeave, LBxx615.MouseLeave, LBxx614.MouseLeave, LBxx613.MouseLeave, LBxx612.MouseLeave, LBxx611.MouseLeave, _
        LBxx610.MouseLeave, LBxx609.MouseLeave, LBxx608.MouseLeave, LBxx607.MouseLeave, LBxx606.MouseLeave, LBxx605.MouseLeave, LBxx604.MouseLeave, LBxx603.MouseLeave, LBxx602.MouseLeave, LBxx601.MouseLeave, LBxx600.MouseLeave, _
        LBxx640.MouseLeave, LBxx639.MouseLeave, LBxx638.MouseLeave, LBxx637.MouseLeave, LBxx636.MouseLeave, LBxx635.MouseLeave, LBxx634.MouseLeave, LBxx633.MouseLeave, LBxx632.MouseLeave, LBxx631.MouseLeave, _
        LBxx630.MouseLeave, LBxx629.MouseLeave, LBxx628.MouseLeave, LBxx627.MouseLeave, LBxx626.MouseLeave, LBxx625.MouseLeave, LBxx624.MouseLeave, LBxx623.MouseLeave, LBxx622.MouseLeave, LBxx621.MouseLeave, _
        LBxx650.MouseLeave, LBxx649.MouseLeave, LBxx648.MouseLeave, LBxx647.MouseLeave, LBxx646.MouseLeave, LBxx645.MouseLeave, LBxx644.MouseLeave, LBxx643.MouseLeave, LBxx642.MouseLeave, LBxx641.MouseLeave, _
        LBxx680.MouseLeave, LBxx679.MouseLeave, LBxx678.MouseLeave, LBxx677.MouseLeave, LBxx676.MouseLeave, LBxx675.MouseLeave, LBxx674.MouseLeave, LBxx673.MouseLeave, LBxx672.MouseLeave, LBxx671.MouseLeave, _
        LBxx670.MouseLeave, LBxx669.MouseLeave, LBxx668.MouseLeave, LBxx667.MouseLeave, LBxx666.MouseLeave, LBxx665.MouseLeave, LBxx664.MouseLeave, LBxx663.MouseLeave, LBxx662.MouseLeave, LBxx661.MouseLeave, _
        LBxx660.MouseLeave, LBxx659.MouseLeave, LBxx658.MouseLeave, LBxx657.MouseLeave, LBxx656.MouseLeave, LBxx655.MouseLeave, LBxx654.MouseLeave, LBxx653.MouseLeave, LBxx652.MouseLeave, LBxx651.MouseLeave, _
        LBxx690.MouseLeave, LBxx689.MouseLeave, LBxx688.MouseLeave, LBxx687.MouseLeave, LBxx686.MouseLeave, LBxx685.MouseLeave, LBxx684.MouseLeave, LBxx683.MouseLeave, LBxx682.MouseLeave, LBxx681.MouseLeave, _
        LBxx699.MouseLeave, LBxx698.MouseLeave, LBxx697.MouseLeave, LBxx696.MouseLeave, LBxx695.MouseLeave, LBxx694.MouseLeave, LBxx693.MouseLeave, LBxx692.MouseLeave, LBxx691.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hide counterpart for LBxx700 to LBxx799.
    ''' </summary>
    Private Sub LBxx7_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx700.MouseLeave, LBxx710.MouseLeave, LBxx709.MouseLeave, LBxx708.MouseLeave, LBxx707.MouseLeave, LBxx706.MouseLeave, LBxx705.MouseLeave, LBxx704.MouseLeave, LBxx703.MouseLeave, LBxx702.MouseLeave, LBxx701.MouseLeave, _
        LBxx719.MouseLeave, LBxx718.MouseLeave, LBxx717.MouseLeave, LBxx716.MouseLeave, LBxx715.MouseLeave, LBxx714.MouseLeave, LBxx713.MouseLeave, LBxx712.MouseLeave, LBxx711.MouseLeave, _
        LBxx739.MouseLeave, LBxx738.MouseLeave, LBxx737.MouseLeave, LBxx736.MouseLeave, LBxx735.MouseLeave, LBxx734.MouseLeave, LBxx733.MouseLeave, LBxx732.MouseLeave, LBxx731.MouseLeave, LBxx730.MouseLeave, _
        LBxx729.MouseLeave, LBxx728.MouseLeave, LBxx727.MouseLeave, LBxx726.MouseLeave, LBxx725.MouseLeave, LBxx724.MouseLeave, LBxx723.MouseLeave, LBxx722.MouseLeave, LBxx721.MouseLeave, LBxx720.MouseLeave, _
        LBxx759.MouseLeave, LBxx758.MouseLeave, LBxx757.MouseLeave, LBxx756.MouseLeave, LBxx755.MouseLeave, LBxx754.MouseLeave, LBxx753.MouseLeave, LBxx752.MouseLeave, LBxx751.MouseLeave, LBxx750.MouseLeave, _
        LBxx749.MouseLeave, LBxx748.MouseLeave, LBxx747.MouseLeave, LBxx746.MouseLeave, LBxx745.MouseLeave, LBxx744.MouseLeave, LBxx743.MouseLeave, LBxx742.MouseLeave, LBxx741.MouseLeave, LBxx740.MouseLeave, _
        LBxx779.MouseLeave, LBxx778.MouseLeave, LBxx777.MouseLeave, LBxx776.MouseLeave, LBxx775.MouseLeave, LBxx774.MouseLeave, LBxx773.MouseLeave, LBxx772.MouseLeave, LBxx771.MouseLeave, LBxx770.MouseLeave, _
        LBxx769.MouseLeave, LBxx768.MouseLeave, LBxx767.MouseLeave, LBxx766.MouseLeave, LBxx765.MouseLeave, LBxx764.MouseLeave, LBxx763.MouseLeave, LBxx762.MouseLeave, LBxx761.MouseLeave, LBxx760.MouseLeave, _
        LBxx789.MouseLeave, LBxx788.MouseLeave, LBxx787.MouseLeave, LBxx786.MouseLeave, LBxx785.MouseLeave, LBxx784.MouseLeave, LBxx783.MouseLeave, LBxx782.MouseLeave, LBxx781.MouseLeave, LBxx780.MouseLeave, _
        LBxx790.MouseLeave, LBxx799.MouseLeave, LBxx798.MouseLeave, LBxx797.MouseLeave, LBxx796.MouseLeave, LBxx795.MouseLeave, LBxx794.MouseLeave, LBxx793.MouseLeave, LBxx792.MouseLeave, LBxx791.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hide counterpart for LBxx800 to LBxx899.
    ''' </summary>
    Private Sub LBxx8_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxx800.MouseLeave, LBxx809.MouseLeave, LBxx808.MouseLeave, LBxx807.MouseLeave, LBxx806.MouseLeave, LBxx805.MouseLeave, LBxx804.MouseLeave, LBxx803.MouseLeave, LBxx802.MouseLeave, LBxx801.MouseLeave, _
        LBxx849.MouseLeave, LBxx848.MouseLeave, LBxx847.MouseLeave, LBxx846.MouseLeave, LBxx845.MouseLeave, LBxx844.MouseLeave, LBxx843.MouseLeave, LBxx842.MouseLeave, LBxx841.MouseLeave, LBxx840.MouseLeave, _
        LBxx839.MouseLeave, LBxx838.MouseLeave, LBxx837.MouseLeave, LBxx836.MouseLeave, LBxx835.MouseLeave, LBxx834.MouseLeave, LBxx833.MouseLeave, LBxx832.MouseLeave, LBxx831.MouseLeave, LBxx830.MouseLeave, _
        LBxx829.MouseLeave, LBxx828.MouseLeave, LBxx827.MouseLeave, LBxx826.MouseLeave, LBxx825.MouseLeave, LBxx824.MouseLeave, LBxx823.MouseLeave, LBxx822.MouseLeave, LBxx821.MouseLeave, LBxx820.MouseLeave, _
        LBxx819.MouseLeave, LBxx818.MouseLeave, LBxx817.MouseLeave, LBxx816.MouseLeave, LBxx815.MouseLeave, LBxx814.MouseLeave, LBxx813.MouseLeave, LBxx812.MouseLeave, LBxx811.MouseLeave, LBxx810.MouseLeave, _
        LBxx859.MouseLeave, LBxx858.MouseLeave, LBxx857.MouseLeave, LBxx856.MouseLeave, LBxx855.MouseLeave, LBxx854.MouseLeave, LBxx853.MouseLeave, LBxx852.MouseLeave, LBxx851.MouseLeave, LBxx850.MouseLeave, _
        LBxx860.MouseLeave, LBxx869.MouseLeave, LBxx868.MouseLeave, LBxx867.MouseLeave, LBxx866.MouseLeave, LBxx865.MouseLeave, LBxx864.MouseLeave, LBxx863.MouseLeave, LBxx862.MouseLeave, LBxx861.MouseLeave, _
        LBxx870.MouseLeave, LBxx899.MouseLeave, LBxx898.MouseLeave, LBxx897.MouseLeave, LBxx896.MouseLeave, LBxx895.MouseLeave, LBxx894.MouseLeave, LBxx893.MouseLeave, LBxx892.MouseLeave, LBxx891.MouseLeave, _
        LBxx890.MouseLeave, LBxx889.MouseLeave, LBxx888.MouseLeave, LBxx887.MouseLeave, LBxx886.MouseLeave, LBxx885.MouseLeave, LBxx884.MouseLeave, LBxx883.MouseLeave, LBxx882.MouseLeave, LBxx881.MouseLeave, _
        LBxx880.MouseLeave, LBxx879.MouseLeave, LBxx878.MouseLeave, LBxx877.MouseLeave, LBxx876.MouseLeave, LBxx875.MouseLeave, LBxx874.MouseLeave, LBxx873.MouseLeave, LBxx872.MouseLeave, LBxx871.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Hide counterpart for LBxx900 to LBxx919 and LBxy000 to LBxy089, the labels of
    ''' LBxx9_MouseEnter.
    ''' </summary>
    Private Sub LBxx9_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
        LBxy009.MouseLeave, LBxy008.MouseLeave, LBxy007.MouseLeave, LBxy006.MouseLeave, LBxy005.MouseLeave, LBxy004.MouseLeave, LBxy003.MouseLeave, LBxy002.MouseLeave, LBxy001.MouseLeave, LBxy000.MouseLeave, _
        LBxx910.MouseLeave, LBxx919.MouseLeave, LBxx918.MouseLeave, LBxx917.MouseLeave, LBxx916.MouseLeave, LBxx915.MouseLeave, LBxx914.MouseLeave, LBxx913.MouseLeave, LBxx912.MouseLeave, LBxx911.MouseLeave, _
        LBxy029.MouseLeave, LBxy028.MouseLeave, LBxy027.MouseLeave, LBxy026.MouseLeave, LBxy025.MouseLeave, LBxy024.MouseLeave, LBxy023.MouseLeave, LBxy022.MouseLeave, LBxy021.MouseLeave, LBxy020.MouseLeave, _
        LBxy019.MouseLeave, LBxy018.MouseLeave, LBxy017.MouseLeave, LBxy016.MouseLeave, LBxy015.MouseLeave, LBxy014.MouseLeave, LBxy013.MouseLeave, LBxy012.MouseLeave, LBxy011.MouseLeave, LBxy010.MouseLeave, _
        LBxy036.MouseLeave, LBxy039.MouseLeave, LBxy038.MouseLeave, LBxy037.MouseLeave, LBxy035.MouseLeave, LBxy034.MouseLeave, LBxy033.MouseLeave, LBxy032.MouseLeave, LBxy031.MouseLeave, LBxy030.MouseLeave, _
        LBxy049.MouseLeave, LBxy048.MouseLeave, LBxy047.MouseLeave, LBxy046.MouseLeave, LBxy045.MouseLeave, LBxy044.MouseLeave, LBxy043.MouseLeave, LBxy042.MouseLeave, LBxy041.MouseLeave, LBxy040.MouseLeave, _
        LBxy059.MouseLeave, LBxy058.MouseLeave, LBxy057.MouseLeave, LBxy056.MouseLeave, LBxy055.MouseLeave, LBxy054.MouseLeave, LBxy053.MouseLeave, LBxy052.MouseLeave, LBxy051.MouseLeave, LBxy050.MouseLeave, _
        LBxy069.MouseLeave, LBxy068.MouseLeave, LBxy067.MouseLeave, LBxy066.MouseLeave, LBxy065.MouseLeave, LBxy064.MouseLeave, LBxy062.MouseLeave, LBxy063.MouseLeave, LBxy061.MouseLeave, LBxy060.MouseLeave, _
        LBxy079.MouseLeave, LBxy078.MouseLeave, LBxy077.MouseLeave, LBxy076.MouseLeave, LBxy075.MouseLeave, LBxy074.MouseLeave, LBxy073.MouseLeave, LBxy072.MouseLeave, LBxy071.MouseLeave, LBxy070.MouseLeave, _
        LBxy089.MouseLeave, LBxy088.MouseLeave, LBxy087.MouseLeave, LBxy086.MouseLeave, LBxy085.MouseLeave, LBxy084.MouseLeave, LBxy083.MouseLeave, LBxy082.MouseLeave, LBxy081.MouseLeave, LBxy080.MouseLeave, _
        LBxx909.MouseLeave, LBxx908.MouseLeave, LBxx907.MouseLeave, LBxx906.MouseLeave, LBxx905.MouseLeave, LBxx904.MouseLeave, LBxx903.MouseLeave, LBxx902.MouseLeave, LBxx901.MouseLeave, LBxx900.MouseLeave
        Call DialogToolTipHide()
    End Sub

    ' フォントリストボックスの初期化
    Private Sub ListBox1_Initialize()
        ' The list is cleared and refilled from the installed families on each call, so calling it
        ' again does not leave stale or repeated names.
        ListBox1.Items.Clear()

        ' ListBoxの描画を自分で行うようにする。
        ListBox1.DrawMode = DrawMode.OwnerDrawVariable
        ' 項目の高さを指定する。
        ListBox1.ItemHeight = 20

        ' DrawItemイベントハンドラを追加する。
        AddHandler ListBox1.DrawItem, AddressOf ListBoxFont_DrawItem
        ' MeasureItemイベントハンドラを追加する。
        AddHandler ListBox1.MeasureItem, AddressOf ListBoxFont_MeasureItem

        Dim ff As FontFamily
        Dim fm() As FontFamily
        ' InstalledFontCollection lists the families installed on the machine. Families hands them
        ' back as an array, which is walked once below.
        Dim fcol As New System.Drawing.Text.InstalledFontCollection()
        fm = fcol.Families
        For Each ff In fm
            ' A family is listed only when it offers both Regular and Italic. The Regular
            ' condition matters because the draw and measure handlers build each name's font with
            ' FontStyle.Regular, and GDI+ refuses a Font in a style the family lacks. A family
            ' offering only Bold, for example, never reaches those handlers. And evaluates both
            ' calls every time.
            If ff.IsStyleAvailable(FontStyle.Regular) And ff.IsStyleAvailable(FontStyle.Italic) Then
                ListBox1.Items.Add(ff.Name)
            End If
        Next ff
        ' 保存値がない場合、現在のボタンのフォントをデフォルト選択する
        If Dialog2.TenKeyTops = "" Then
            Dim cc As Integer
            ' The loop stops at the first family whose name equals the font of ExButtonL_0zero; if
            ' none matches, nothing is selected. Items(cc) is an Object and is compared with =
            ' through late binding. Setting SelectedIndex raises SelectedIndexChanged, which calls
            ' FontChange, but FontChange returns at once while Initialized is False, so this
            ' preselection restyles no control during start-up.
            For cc = 0 To ListBox1.Items.Count - 1
                If ExButtonL_0zero.Font.Name = ListBox1.Items(cc) Then
                    ListBox1.SelectedIndex = cc
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Owner-draw callback. Each entry is a family name and is drawn in that family at the list
    ''' box's own point size, so the list previews every typeface. It works with
    ''' ListBoxFont_MeasureItem, which sizes the row from the same text and font, so the centring
    ''' computed here fits the height measured there.
    ''' </summary>
    Private Sub ListBoxFont_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        ' 背景を描画する。
        e.DrawBackground()
        ' 描画するフォントオブジェクト
        Dim lbFont As Font
        ' 描画するブラシオブジェクト
        Dim sb As SolidBrush
        ' 描画する文字列
        Dim txt As String

        ' ListBoxコントロールを取得
        Dim lb As ListBox = CType(sender, ListBox)

        ' Index is -1 when there is no item to draw, for instance in an empty list. The list's
        ' Text then supplies the string, so a font can still be built.
        If e.Index > -1 Then
            ' 描画される項目の文字列を取得
            txt = lb.Items(e.Index).ToString()
        Else
            ' e.Indexの値が負の数の場合、
            ' txtを未選択項目を表す文字列に変更する。
            txt = lb.Text
        End If

        ' ListBoxのフォントを表す新しいフォントオブジェクトを作成する。
        Dim fs As FontStyle
        fs = FontStyle.Regular
        ' The font is rebuilt on every paint from the item text as family name, lb.Font.Size as
        ' size and Regular as style. The Regular filter in ListBox1_Initialize keeps this
        ' constructor working for every listed family.
        lbFont = New Font(txt, lb.Font.Size, fs)

        ' ブラシオブジェクトを作成する。
        ' 前景色でブラシを作成する
        sb = New SolidBrush(e.ForeColor)

        ' テキストの描画位置を計算する。
        ' X座標は、項目の境界 (e.Bounds) と同じにする。
        ' Y座標は、項目の境界内の中央にする。
        Dim y As Single

        ' Vertical centring puts half of the spare height above the text. With a 30-pixel row and
        ' text measuring 22 pixels, (30 - 22) / 2 = 4, so the text is drawn 4 pixels below the
        ' row's top. Text taller than the row gives a negative offset and starts above the top
        ' edge.
        y = CSng((e.Bounds.Height - e.Graphics.MeasureString(txt, lbFont).Height) / 2)
        e.Graphics.DrawString(txt, lbFont, sb, e.Bounds.X, e.Bounds.Y + y)

        ' Font and brush are created for each item and released right after drawing, so repeated
        ' repaints do not pile up GDI objects. Releasing them before DrawString would leave the
        ' call using disposed objects.
        lbFont.Dispose()
        sb.Dispose()

        ' フォーカスを示す四角を描画する。
        e.DrawFocusRectangle()
    End Sub

    ' リストが作成された時点でのサイズを取得する。リストの項目の高さは、この値が使用される
    Private Sub ListBoxFont_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs)

        ' ListBoxコントロールを取得
        Dim lb As ListBox = CType(sender, ListBox)
        ' 描画するフォントオブジェクト
        Dim lbFont As Font

        Dim txt As String
        ' The text is chosen the same way as in ListBoxFont_DrawItem, so each row is measured with
        ' exactly the string and font that will later be drawn in it.
        If e.Index > -1 Then
            ' 描画される項目の文字列を取得
            txt = lb.Items(e.Index).ToString()
        Else
            ' e.Indexの値が負の数の場合、
            ' txtを未選択項目を表す文字列に変更する。
            txt = lb.Text
        End If

        ' ListBoxのフォントを表す新しいフォントオブジェクトを作成する。
        Dim fs As FontStyle
        fs = FontStyle.Regular
        lbFont = New Font(txt, lb.Font.Size, fs)

        ' The row height is the measured text height rounded by CInt to the nearest whole number,
        ' with ties going to the even neighbour. A name measuring 18.6 pixels gets a 19-pixel row.
        ' Under OwnerDrawVariable each family can get its own height.
        e.ItemHeight = CInt(e.Graphics.MeasureString(txt, lbFont).Height)
        ' Only the font is created here, so it is the only object to release. The Graphics belongs
        ' to the event arguments and is left alone.
        lbFont.Dispose()
    End Sub
    ''' <summary>
    ''' Any change of the selected family, whether by mouse, keyboard or code such as the
    ''' preselection in ListBox1_Initialize, goes through FontChange.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Call FontChange()
    End Sub
    ''' <summary>
    ''' Applies the selected family to one of two control sets, chosen by CheckBoxBaseFont, and
    ''' keeps each control's own size and style. It returns at once until Initialized is True. It
    ''' reads Items(SelectedIndex), so it needs a selection: with SelectedIndex at -1 the indexer
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub FontChange()
        If Initialized = False Then Exit Sub
        Dim fnm As String = ListBox1.Items(ListBox1.SelectedIndex).ToString
        Dim p As Single = 0
        Dim fs As FontStyle
        If CheckBoxBaseFont.Checked = False Then        ' フォント選択の反映
            Dim cc As Integer
            ' Only the family changes. A button at 12 points Bold, given family F, becomes F at 12
            ' points Bold. Refresh repaints the control at once, so the new face shows before the
            ' handler returns.
            For cc = 0 To EXbL.Length - 1
                p = EXbL(cc).Font.Size
                fs = EXbL(cc).Font.Style
                Dim fa As Font = New Font(fnm, p, fs)
                EXbL(cc).Font = fa
                EXbL(cc).Refresh()
            Next
            ' The same family swap for the RBdp radio buttons, the array whose checked index
            ' RadioButtonDP_CheckedChanged uses to pick the separator character.
            For cc = 0 To RBdp.Length - 1
                p = RBdp(cc).Font.Size
                fs = RBdp(cc).Font.Style
                Dim fa As Font = New Font(fnm, p, fs)
                RBdp(cc).Font = fa
                RBdp(cc).Refresh()
            Next
            ' The grid font ignores the previous size and is always 18 points Regular, and only
            ' one grid changes: DataGridViewSC when RadioButtonSelect is checked, DataGridViewNB
            ' otherwise. The fa used here is not the loop's local fa, whose scope ends with each
            ' loop; it is the same fa that ButtonSelectionFontCopy_Click assigns.
            If RadioButtonSelect.Checked Then
                fa = New Font(ListBox1.SelectedItem.ToString, 18)
                DataGridViewSC.RowsDefaultCellStyle.Font = fa
            Else
                fa = New Font(ListBox1.SelectedItem.ToString, 18)
                DataGridViewNB.RowsDefaultCellStyle.Font = fa
            End If
        Else
            ' With CheckBoxBaseFont ticked, EXbL, RBdp and both grids keep their fonts, and the
            ' family goes only to OtherButtonsFontSet.
            Call OtherButtonsFontSet(ListBox1.Items(ListBox1.SelectedIndex).ToString)    ' 選択フォントの反映
        End If
    End Sub
    ''' <summary>
    ''' The same family swap as the first branch of FontChange, applied in turn to EXxL, RBbs, RBcl
    ''' and RBac. Each array must be assigned before this runs. An empty array just skips its loop,
    ''' because For 0 To -1 runs no iterations.
    ''' </summary>
    Private Sub OtherButtonsFontSet(fnm As String)
        Dim p As Single = 0
        Dim fs As FontStyle
        Dim cc As Integer
        For cc = 0 To EXxL.Length - 1
            p = EXxL(cc).Font.Size
            fs = EXxL(cc).Font.Style
            ' A new Font is built for each control, keeping that control's point size and style.
            ' The control's old Font object is replaced, not altered, because Font is immutable.
            Dim fa As Font = New Font(fnm, p, fs)
            EXxL(cc).Font = fa
            EXxL(cc).Refresh()
        Next
        For cc = 0 To RBbs.Length - 1
            p = RBbs(cc).Font.Size
            fs = RBbs(cc).Font.Style
            Dim fa As Font = New Font(fnm, p, fs)
            RBbs(cc).Font = fa
            RBbs(cc).Refresh()
        Next
        For cc = 0 To RBcl.Length - 1
            p = RBcl(cc).Font.Size
            fs = RBcl(cc).Font.Style
            Dim fa As Font = New Font(fnm, p, fs)
            RBcl(cc).Font = fa
            RBcl(cc).Refresh()
        Next
        For cc = 0 To RBac.Length - 1
            p = RBac(cc).Font.Size
            fs = RBac(cc).Font.Style
            Dim fa As Font = New Font(fnm, p, fs)
            RBac(cc).Font = fa
            RBac(cc).Refresh()
        Next
    End Sub
    ''' <summary>
    ''' Sets the caption of ExButtonL_period from whichever RBdp radio button is checked, using the
    ''' fixed table p: index 0 gives "・", 1 ".", 2 ",", 3 ";", 4 "/", 5 "٫", 6 "-" and 7 "•".
    ''' Switching between two buttons raises CheckedChanged on both. Each call scans the whole
    ''' array, so both calls produce the same final caption.
    ''' </summary>
    Private Sub RadioButtonDP_CheckedChanged(sender As Object, e As System.EventArgs) Handles _
        Rbtn4.CheckedChanged, Rbtn3.CheckedChanged, Rbtn2.CheckedChanged, Rbtn1.CheckedChanged, Rbtn8.CheckedChanged, Rbtn7.CheckedChanged, Rbtn6.CheckedChanged, Rbtn5.CheckedChanged
        Dim cc As Integer
        Dim btn As RadioButton
        If Initialized = False Then Exit Sub
        Dim p As String() = {"・", ".", ",", ";", "/", "٫", "-", "•"}
        btn = CType(sender, RadioButton)
        cc = 0
        ' The first checked entry wins. Setting n to RBdp.Length ends the loop, because Next then
        ' steps n past the bound. If no entry is checked, cc stays 0 and the caption becomes "・".
        ' Example: with RBdp(2) checked, cc is 2 and the button shows ",". A checked index of 8 or
        ' more would read past the end of p.
        For n As Integer = 0 To RBdp.Length - 1
            If RBdp(n).Checked = True Then
                cc = n
                n = RBdp.Length
            End If
        Next
        ExButtonL_period.Text = p(cc)
    End Sub
    ''' <summary>
    ''' Hovering the list gives it focus, so keys such as the arrows go to it without a click.
    ''' </summary>
    Private Sub ListBox1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles ListBox1.MouseEnter
        ListBox1.Select()
    End Sub
    ''' <summary>
    ''' Disposes the form as soon as it has closed and releases its controls and components; this
    ''' instance cannot be shown again afterwards.
    ''' </summary>
    Private Sub DialogKeyTop_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies SCNM(0) to SCNM(9) into TKNM and into row 0, columns 0 to 9, of DataGridViewNB, then
    ''' calls RePresent. CheckBoxBaseFont is cleared first, so a later font change takes the first
    ''' branch of FontChange. The grid needs at least ten columns and one row, and both arrays at
    ''' least ten elements, or the loop throws.
    ''' </summary>
    Private Sub ButtonSelectionCharsCopy_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSelectionCharsCopy.Click
        CheckBoxBaseFont.Checked = False
        Dim xx As Integer
        For xx = 0 To 9
            TKNM(xx) = SCNM(xx)
            DataGridViewNB(xx, 0).Value = SCNM(xx)
        Next
        Call RePresent()
    End Sub

    ''' <summary>
    ''' Copies only the family of DataGridViewSC's row font to DataGridViewNB, always at 18 points
    ''' Regular whatever the source size. The font is stored in the shared fa before it is assigned.
    ''' </summary>
    Private Sub ButtonSelectionFontCopy_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSelectionFontCopy.Click
        CheckBoxBaseFont.Checked = False
        fa = New Font(DataGridViewSC.RowsDefaultCellStyle.Font.Name.ToString, 18)    ' defaultでフォントは変化
        DataGridViewNB.RowsDefaultCellStyle.Font = fa
        Call RePresent()
    End Sub
    ''' <summary>
    ''' Wired to both radio buttons, so one switch fires it twice, and RePresent runs on each call
    ''' before the colours change. The checked button turns RoyalBlue and the other takes the system
    ''' ScrollBar colour. Choosing the input side also selects DataGridViewNB, so typing goes
    ''' straight into it.
    ''' </summary>
    Private Sub RadioButtonSelect_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonInput.CheckedChanged, RadioButtonSelect.CheckedChanged
        Call RePresent()
        If RadioButtonSelect.Checked = True Then
            RadioButtonSelect.BackColor = Color.RoyalBlue
            RadioButtonInput.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
        Else
            RadioButtonSelect.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
            RadioButtonInput.BackColor = Color.RoyalBlue
            DataGridViewNB.Select()
        End If
    End Sub
    ''' <summary>
    ''' RePresent runs after every key release in DataGridViewNB, navigation keys included, not only
    ''' after an edit is committed.
    ''' </summary>
    Private Sub DataGridViewNB_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewNB.KeyUp
        Call RePresent()
    End Sub
    ''' <summary>
    ''' Indeterminate is treated like Checked: only Unchecked turns both tooltip components off. The
    ''' grid CellToolTipTextNeeded handlers test for Unchecked the same way, so the three-state box
    ''' has two effective states.
    ''' </summary>
    Private Sub CheckBoxSetteiToolTip_CheckStateChanged(sender As Object, e As System.EventArgs) Handles CheckBoxSetteiToolTip.CheckStateChanged
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Indeterminate
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Unchecked
                ToolTip1.Active = False
                ToolTip2.Active = False
        End Select
    End Sub
    ''' <summary>
    ''' Highlights the cell under the mouse in DataGridViewSC in red on white and keeps its earlier
    ''' colours for CellMouseLeave. It focuses the grid first, then exits when the grid has no
    ''' current cell, whose address is then -1, -1. Header cells report index -1 and are skipped.
    ''' Adgv becomes 1 here and 2 in DataGridViewNB_CellMouseEnter, so it records which grid the
    ''' pointer last entered a cell of.
    ''' </summary>
    Private Sub DataGridViewSC_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSC.CellMouseEnter
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        dgv.Focus()                     ' これがないと何も起こらない
        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then

            dgv.Select()                    ' Select:   現在のコントロールをフォーカスする
            Adgv = 1

            Dim xx As Integer = e.ColumnIndex
            Dim yy As Integer = e.RowIndex
            ' The cell's BackColor goes into FC and its ForeColor into BC. Only one pair is kept,
            ' so it always belongs to the last cell entered, and CellMouseLeave writes it back the
            ' same way round.
            FC = dgv(xx, yy).Style.BackColor         ' セルの文字背景色保存
            BC = dgv(xx, yy).Style.ForeColor         ' セルの文字色保存
            dgv(xx, yy).Style.BackColor = Color.White        ' セルの文字背景色
            dgv(xx, yy).Style.ForeColor = Color.Red          ' セルの文字色
            ' Only copying is offered in this grid. Cut and paste are disabled, which matches
            ' DataGridViewSC_Keydown: it reacts to Ctrl+C and to no other shortcut.
            ToolStripMenuItemCut.Enabled = False        ' Ctrl+X
            ToolStripMenuItemCopy.Enabled = True        ' Ctrl+C
            ToolStripMenuItemPaste.Enabled = False      ' Ctrl+v
        End If
    End Sub
    ''' <summary>
    ''' Undoes the CellMouseEnter highlight by writing FC and BC back. Because they hold one cell's
    ''' colours, the restore is right only when this leave follows the enter of the same cell, which
    ''' is the order in which the grid raises them. EndEdit then runs for any cell index, headers
    ''' included.
    ''' </summary>
    Private Sub DataGridViewSC_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSC.CellMouseLeave
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            Dim xx As Integer = e.ColumnIndex
            Dim yy As Integer = e.RowIndex
            dgv(xx, yy).Style.BackColor = FC        ' セルの文字背景色変更
            dgv(xx, yy).Style.ForeColor = BC        ' セルの文字色変更
        End If
        dgv.EndEdit()

    End Sub
    ''' <summary>
    ''' Enter resets every cell in every row and column to black on white, which also clears a hover
    ''' highlight. Ctrl+C is detected from Control.ModifierKeys, the keyboard state when the handler
    ''' runs, and is passed on to Proc_AddCopy.
    ''' </summary>
    Private Sub DataGridViewSC_Keydown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewSC.KeyDown
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col As Integer = dgv.CurrentCellAddress.X
        Dim row As Integer = dgv.CurrentCellAddress.Y

        Select Case e.KeyCode
            Case Keys.Enter
                For yy As Integer = 0 To dgv.RowCount - 1
                    For xx As Integer = 0 To dgv.ColumnCount - 1
                        dgv(xx, yy).Style.BackColor = Color.White        ' セルの文字背景色
                        dgv(xx, yy).Style.ForeColor = Color.Black          ' セルの文字色
                    Next
                Next
            Case Keys.C
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Call Proc_AddCopy()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' The new current cell takes the colours last saved by CellMouseEnter as its selection
    ''' colours: the saved back colour becomes its selection background and the saved fore colour
    ''' its selection text.
    ''' </summary>
    Private Sub DataGridViewSC_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles DataGridViewSC.CurrentCellChanged
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col As Integer = dgv.CurrentCellAddress.X
        Dim row As Integer = dgv.CurrentCellAddress.Y

        If col >= 0 And row >= 0 Then
            dgv(col, row).Style.SelectionBackColor = FC   ' セルの文字背景色
            dgv(col, row).Style.SelectionForeColor = BC   ' セルの文字色
        End If
    End Sub
    ''' <summary>
    ''' Gives every data cell the same tip, the grid's row font family in parentheses, for example
    ''' "( font: F)". No text is set before Initialized is True, while the tooltip box is Unchecked,
    ''' when the grid has no current cell, or for header cells.
    ''' </summary>
    Private Sub DataGridViewSC_CellToolTipTextNeeded(sender As Object, e As System.Windows.Forms.DataGridViewCellToolTipTextNeededEventArgs) Handles DataGridViewSC.CellToolTipTextNeeded
        If Initialized = False Then Exit Sub
        If CheckBoxSetteiToolTip.CheckState = CheckState.Unchecked Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub

        Dim xx As Integer = e.ColumnIndex
        Dim yy As Integer = e.RowIndex
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            e.ToolTipText = "( font: " & dgv.RowsDefaultCellStyle.Font.Name & ")"
        End If
    End Sub
    ''' <summary>
    ''' Handles both dirty-state changes and CellEndEdit. Committing first makes the typed text the
    ''' cell's Value, which the copy below reads. Without the commit, Value would still hold the
    ''' previous text while the editor is open.
    ''' </summary>
    Private Sub DataGridViewNB_CurrentCellDirtyStateChanged(sender As Object, e As System.EventArgs) Handles DataGridViewNB.CurrentCellDirtyStateChanged, DataGridViewNB.CellEndEdit
        ' Mono marks no cell dirty while its editor is typed in: the edit's end also hands the cell to the keys.
        Dim dgv As DataGridView = CType(sender, DataGridView)
        ' コミット処理
        If dgv.IsCurrentCellDirty Then
            dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
        Dim stx As String = ""
        Dim xx As Integer
        For xx = 0 To dgv.ColumnCount - 1
            If dgv(xx, 0).Value IsNot DBNull.Value Then
                stx = dgv(xx, 0).Value
            End If
        Next
        ' Row 0, columns 0 to 9, is copied into TKNM(0) to TKNM(9). Only DBNull becomes an empty
        ' string; any other value, Nothing included, is stored as the cell returns it. Example:
        ' with "7" in column 3 and DBNull in column 4, TKNM(3) becomes "7" and TKNM(4) becomes
        ' empty. RePresent then runs with the updated array.
        For xx = 0 To 9
            If dgv(xx, 0).Value Is DBNull.Value Then
                TKNM(xx) = ""
            Else
                TKNM(xx) = dgv(xx, 0).Value
            End If
        Next
        Call RePresent()

    End Sub
    ''' <summary>
    ''' A click first resets row 0 of every column to black on white, which clears the yellow hover
    ''' highlight. It then makes the clicked cell current and, in a text-box column, opens its
    ''' editor with BeginEdit(True), which selects the existing text. A click on a column header,
    ''' row -1, skips the CurrentCell step but still calls BeginEdit for whichever cell is already
    ''' current.
    ''' </summary>
    Private Sub DataGridViewNB_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNB.CellClick

        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)

        For xx As Integer = 0 To dgv.ColumnCount - 1
            dgv(xx, 0).Style.BackColor = Color.White        ' セルの文字背景色
            dgv(xx, 0).Style.ForeColor = Color.Black          ' セルの文字色
        Next

        Dim col As Integer = e.ColumnIndex
        Dim row As Integer = e.RowIndex
        If col >= 0 And row >= 0 Then
            ' 上下方向のキー操作時に選択状態が外れるので、CurrentCellプロパティを変更して選択（フォーカス）を移す
            dgv.CurrentCell = dgv(col, row)
        End If
        ' DataGridViewTextBoxColumnなら、編集状態にする
        If e.ColumnIndex >= 0 AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then dgv.BeginEdit(True)
    End Sub
    ''' <summary>
    ''' Hover highlight for DataGridViewNB, black on yellow. Unlike the DataGridViewSC handler it
    ''' saves no earlier colours, because CellMouseLeave resets the cell to a fixed black on white.
    ''' Cut, copy and paste are all enabled, to match the keys handled in DataGridViewNB_Keydown.
    ''' </summary>
    Private Sub DataGridViewNB_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNB.CellMouseEnter
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        dgv.Focus()                     ' これがないと何も起こらない
        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgv.Select()                    ' Select:   現在のコントロールをフォーカスする
            Adgv = 2

            Dim xx As Integer = e.ColumnIndex
            Dim yy As Integer = e.RowIndex
            dgv(xx, yy).Style.BackColor = Color.Yellow        ' セルの文字背景色
            dgv(xx, yy).Style.ForeColor = Color.Black          ' セルの文字色
            ToolStripMenuItemCut.Enabled = True        ' Ctrl+X
            ToolStripMenuItemCopy.Enabled = True        ' Ctrl+C
            ToolStripMenuItemPaste.Enabled = True      ' Ctrl+v
        End If
    End Sub
    ''' <summary>
    ''' Resets the hovered cell to black on white rather than to colours saved on entry, so any
    ''' other styling on that cell is lost when the pointer leaves.
    ''' </summary>
    Private Sub DataGridViewNB_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNB.CellMouseLeave
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            Dim xx As Integer = e.ColumnIndex
            Dim yy As Integer = e.RowIndex
            dgv(xx, yy).Style.BackColor = Color.White        ' セルの文字背景色
            dgv(xx, yy).Style.ForeColor = Color.Black          ' セルの文字色
        End If
        dgv.EndEdit()                   ' DataGridViewNB_CurrentCellDirtyStateChanged発動

    End Sub

    ''' <summary>
    ''' Enter clears the styling of every cell. Ctrl+X, Ctrl+C and Ctrl+V go to Proc_AddCut,
    ''' Proc_AddCopy and Proc_AddPaste. Delete calls Proc_AddCut with no modifier needed, so Delete
    ''' and Ctrl+X take the same path. Modifiers are read from Control.ModifierKeys rather than from
    ''' e.
    ''' </summary>
    Private Sub DataGridViewNB_Keydown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewNB.KeyDown
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col As Integer = dgv.CurrentCellAddress.X
        Dim row As Integer = dgv.CurrentCellAddress.Y

        Select Case e.KeyCode
            Case Keys.Enter
                For yy As Integer = 0 To dgv.RowCount - 1
                    For xx As Integer = 0 To dgv.ColumnCount - 1
                        dgv(xx, yy).Style.BackColor = Color.White        ' セルの文字背景色
                        dgv(xx, yy).Style.ForeColor = Color.Black          ' セルの文字色
                    Next
                Next
            Case Keys.X
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Call Proc_AddCut()
                End If
            Case Keys.C
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Call Proc_AddCopy()
                End If
            Case Keys.V
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Call Proc_AddPaste()
                End If
            Case Keys.Delete
                Call Proc_AddCut()
        End Select
    End Sub
    ''' <summary>
    ''' Same font tip as DataGridViewSC_CellToolTipTextNeeded, but it reads this grid's row font, so
    ''' after ButtonSelectionFontCopy_Click both grids name the same family.
    ''' </summary>
    Private Sub DataGridViewNB_CellToolTipTextNeeded(sender As Object, e As System.Windows.Forms.DataGridViewCellToolTipTextNeededEventArgs) Handles DataGridViewNB.CellToolTipTextNeeded
        If Initialized = False Then Exit Sub
        If CheckBoxSetteiToolTip.CheckState = CheckState.Unchecked Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub

        Dim xx As Integer = e.ColumnIndex
        Dim yy As Integer = e.RowIndex
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            e.ToolTipText = "( font: " & dgv.RowsDefaultCellStyle.Font.Name & ")"
        End If
    End Sub
    ''' <summary>
    ''' Sets the current cell's selection colours by focus: red with black text while the grid has
    ''' focus, orange (RGB 255, 190, 0) with black text otherwise. A cell made current while focus
    ''' is elsewhere shows orange until DataGridViewNB_Enter repaints it red.
    ''' </summary>
    Private Sub DataGridViewNB_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles DataGridViewNB.CurrentCellChanged
        If Initialized = False Then Exit Sub

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col As Integer = dgv.CurrentCellAddress.X
        Dim row As Integer = dgv.CurrentCellAddress.Y

        If col >= 0 And row >= 0 Then

            ' フォーカスがあるか確認
            If dgv.Focused Then
                ' フォーカスあり
                dgv(col, row).Style.SelectionBackColor = Color.Red       '選択時の背景色(フォーカスあり)
                dgv(col, row).Style.SelectionForeColor = Color.Black     '選択時の文字色(フォーカスあり)
            Else
                ' フォーカスなし
                dgv(col, row).Style.SelectionBackColor = Color.FromArgb(255, 190, 0)    ' 選択時の背景色(フォーカスなし)
                dgv(col, row).Style.SelectionForeColor = Color.Black    '選択時の文字色(フォーカスなし)
            End If
        End If
    End Sub
    ''' <summary>
    ''' When the grid gains focus, the current cell's selection switches to red with black text, the
    ''' focused colours of DataGridViewNB_CurrentCellChanged. That handler runs only when the
    ''' current cell changes, so without this an orange selection set while unfocused would stay
    ''' orange.
    ''' </summary>
    Private Sub DataGridViewNB_Enter(sender As Object, e As System.EventArgs) Handles DataGridViewNB.Enter
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col As Integer = dgv.CurrentCellAddress.X
        Dim row As Integer = dgv.CurrentCellAddress.Y
        If col >= 0 And row >= 0 Then
            dgv(col, row).Style.SelectionBackColor = Color.Red       '選択時の背景色(フォーカスあり)
            dgv(col, row).Style.SelectionForeColor = Color.Black     '選択時の文字色(フォーカスあり)
        End If
    End Sub
End Class
