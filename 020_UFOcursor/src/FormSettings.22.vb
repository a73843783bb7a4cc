' Event handlers for a settings form: a checkbox grid of custom rules (DataGridViewCSP, filled
' through dtTblCSP), display toggles for the carpet labels, background colours for radio buttons,
' and switches that reset the cycle, repeat and counter fields. Every grid edit ends by calling
' DGV_RowsProcess, which recolours rows and cells and rebuilds LabelCSP from the checked cells, so
' it must run after any change to the rows. DGVR acts as the current row index for inserting,
' deleting and highlighting. The individual radio handlers colour only the button that raised the
' event, while RadiobuttonsColoringForClick repaints whole groups from their Checked state with
' the same colours. UFOhelpTextProc turns the checked position in each cursor group into a 1-based
' number and passes the six numbers to Form1.HelpTextsProc.
Imports System.Xml.Serialization

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts an empty row at DGVR: it appends an all-False row to dtTblCSP, then shifts grid
    ''' values down one row from the bottom up to DGVR and clears row DGVR. For example, with grid
    ''' rows 0 to 3 after the append and DGVR = 1, row 3 takes row 2's values, row 2 takes row 1's,
    ''' and row 1 becomes all False.
    ''' </summary>
    Private Sub ButtonCSP_InsertRow_Click(sender As Object, e As System.EventArgs) Handles ButtonCSP_InsertRow.Click
        Dim dgv As DataGridView = Me.DataGridViewCSP
        ' Nothing happens, not even the recolouring, unless DGVR is a valid row index from 0 to
        ' RowCount - 1.
        If DGVR > -1 And DGVR < dgv.RowCount Then
            dtRowCSP = dtTblCSP.NewRow()
            For x As Integer = 0 To dgv.ColumnCount - 1
                ' Every column is filled with False rather than left as DBNull, so the new row
                ' counts as a row without rules when DGV_RowsProcess checks it.
                dtRowCSP(x) = False
            Next
            dtTblCSP.Rows.Add(dtRowCSP)
            ' The loop must run from the bottom up so that each row is copied down before it is
            ' overwritten by the row above it.
            For r As Integer = (dgv.RowCount - 1) To DGVR Step -1
                If r = DGVR Then
                    For k As Integer = 0 To dgv.ColumnCount - 1
                        dgv(k, r).Value = False
                    Next
                Else
                    For k As Integer = 0 To dgv.ColumnCount - 1
                        dgv(k, r).Value = dgv(k, r - 1).Value
                    Next
                End If
            Next
            ' Recolours the grid and rebuilds the command label so that they match the shifted
            ' values.
            Call DGV_RowsProcess()
        End If
    End Sub

    ''' <summary>
    ''' Always appends an all-False row at the end of dtTblCSP, whatever DGVR is.
    ''' </summary>
    Private Sub ButtonCSP_AddRow_Click(sender As Object, e As System.EventArgs) Handles ButtonCSP_AddRow.Click
        Dim dgv As DataGridView = Me.DataGridViewCSP
        dtRowCSP = dtTblCSP.NewRow()
        For x As Integer = 0 To dgv.ColumnCount - 1
            dtRowCSP(x) = False
        Next
        dtTblCSP.Rows.Add(dtRowCSP)
        Call DGV_RowsProcess()
    End Sub

    Private Sub ButtonCSP_DeleteRow_Click(sender As Object, e As System.EventArgs) Handles ButtonCSP_DeleteRow.Click
        Dim dgv As DataGridView = Me.DataGridViewCSP
        ' Removes only the row at DGVR and only when that index is in range; the recolouring still
        ' runs either way.
        If DGVR > -1 And DGVR < dgv.RowCount Then dgv.Rows.RemoveAt(DGVR)
        Call DGV_RowsProcess()
    End Sub

    Private Sub ButtonCSP_DeleteAll_Click(sender As Object, e As System.EventArgs) Handles ButtonCSP_DeleteAll.Click
        Dim Btn As DialogResult
        ' Asks for confirmation before removing every row. The second button (No) is the default,
        ' so pressing Enter does not delete anything.
        Btn = MessageBox.Show("すべての行が一括削除されます。" & vbCrLf & vbCrLf & "本当によろしいですか？", "【カスタム】全体削除",
                              MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        ' The dialog offers only Yes or No, so any answer other than No continues to the deletion.
        If Btn = System.Windows.Forms.DialogResult.No Then Exit Sub

        Dim dgv As DataGridView = Me.DataGridViewCSP
        ' Rows are removed from the last one to the first, so the indices still to be visited stay
        ' valid after each removal.
        For r As Integer = (dgv.RowCount - 1) To 0 Step -1
            dgv.Rows.RemoveAt(r)
        Next
        Call DGV_RowsProcess()
    End Sub

    ''' <summary>
    ''' Three passes over the grid: colour each row by whether it has any True cell and whether it
    ''' is row DGVR, paint True cells red, then join the symbols of all True cells into the text of
    ''' LabelCSP.
    ''' </summary>
    Private Sub DGV_RowsProcess()

        Dim ChkSW As Boolean
        Dim Kiguchi() As String
        Dim KiguchiX As String
        ChkSW = False
        Dim dgv As DataGridView = Me.DataGridViewCSP

        'ルールの無い行は、選択行は'MediumOrchid'、それ以外は'Orange'、ルールのある行は、選択行は'CornflowerBlue'、それ以外は'LightGray'にする
        For r As Integer = 0 To (dgv.RowCount - 1)
            ' A cell holding DBNull is skipped. A True cell marks the row as having a rule, and
            ' ChkSW stays set for the rest of that row.
            For k As Integer = 0 To dgv.ColumnCount - 1
                If IsDBNull(dgv(k, r).Value) Then
                    Continue For
                ElseIf dgv(k, r).Value = True Then
                    ChkSW = True
                Else
                End If
            Next
            If ChkSW = False Then            'ルールが無い行は、空-色'MediumOrchid'行か、'Orange'行
                ' Rows without rules are MediumOrchid when they are row DGVR and Orange otherwise.
                If r = DGVR Then dgv.Rows.Item(r).DefaultCellStyle.BackColor = Color.MediumOrchid Else dgv.Rows.Item(r).DefaultCellStyle.BackColor = Color.Orange
            Else '左side:ルールがある行であれば、青-色'CornflowerBlue'行か、 '左side:LightGray'行
                ' Rows with at least one rule are CornflowerBlue when they are row DGVR and
                ' LightGray otherwise.
                If r = DGVR Then dgv.Rows.Item(r).DefaultCellStyle.BackColor = Color.CornflowerBlue Else dgv.Rows.Item(r).DefaultCellStyle.BackColor = Color.LightGray
            End If
            ' Resetting ChkSW for each row keeps one row's rule from colouring the rows after it.
            ChkSW = False 'また初期化
        Next

        '色選択コ。マスがTrueなら、背景色を指定する
        For r As Integer = 0 To (dgv.RowCount - 1)
            ' This pass must come after the row colours are set, because unchecked cells copy
            ' their row's BackColor.
            For k As Integer = 0 To dgv.ColumnCount - 1
                If IsDBNull(dgv(k, r).Value) Then
                    Continue For
                ElseIf dgv(k, r).Value = True Then
                    ' The selection colour is also set to red, so a checked cell stays red while
                    ' it is selected.
                    dgv(k, r).Style.BackColor = Color.Red
                    dgv(k, r).Style.SelectionBackColor = Color.Red
                Else
                    ' Unchecked cells also take the row colour when selected, so the default
                    ' selection highlight does not hide the row colour.
                    dgv(k, r).Style.BackColor = dgv.Rows.Item(r).DefaultCellStyle.BackColor
                    dgv(k, r).Style.SelectionBackColor = dgv.Rows.Item(r).DefaultCellStyle.BackColor
                End If
            Next
        Next

        'チェックを付けているコマンドを抽出する
        Kiguchi = {"◎", "□", "♯", "[✚]", "[✖]", "[✳]", "▽", "★", "■", "▼", "◆", "[↖]", "[←]", "[↙]", "[↓]", "[↘]", "[→]", "[↗]", "[↑]"}
        ' The command text starts empty, so a grid with no True cells leaves LabelCSP blank.
        KiguchiX = ""
        For r As Integer = 0 To dgv.RowCount - 1
            ' The column index k selects the symbol in Kiguchi, so the grid can have at most 19
            ' columns (indices 0 to 18) for this lookup to work.
            For k As Integer = 0 To dgv.ColumnCount - 1
                If IsDBNull(dgv(k, r).Value) Then
                    Continue For
                ElseIf dgv(k, r).Value = True Then '右side:チェックがある時、コマンドを積み上げてく
                    ' Cells are read row by row and left to right, and their symbols are joined
                    ' with "→". For example, True in columns 0 and 3 of row 0 and column 10 of row
                    ' 1 gives "◎→[✚]→◆".
                    If KiguchiX = "" Then KiguchiX = Kiguchi(k) Else KiguchiX = KiguchiX & "→" & Kiguchi(k)
                Else
                End If
            Next
        Next

        '四方向選択方法の定義を入れ替える =====================================================
        If KiguchiX.Contains("◆") Then
            ' When "◆" appears anywhere in the sequence, all three direction symbols get the
            ' "(選択四方)" suffix. The example above becomes "◎→[✚](選択四方)→◆".
            KiguchiX = KiguchiX.Replace("[✚]", "[✚](選択四方)")
            KiguchiX = KiguchiX.Replace("[✖]", "[✖](選択四方)")
            KiguchiX = KiguchiX.Replace("[✳]", "[✳](選択四方)")
        Else
            ' Without "◆", each direction symbol gets its own suffix: [✚] becomes (上下左右), [✖]
            ' becomes (斜め四方) and [✳] becomes (八方向).
            KiguchiX = KiguchiX.Replace("[✚]", "[✚](上下左右)")
            KiguchiX = KiguchiX.Replace("[✖]", "[✖](斜め四方)")
            KiguchiX = KiguchiX.Replace("[✳]", "[✳](八方向)")
        End If

        LabelCSP.Text = KiguchiX    'ラベルに表示する
    End Sub

    ' チェックボタン動的処理
    Private Sub DataGridViewCSP_CurrentCellDirtyStateChanged(sender As Object, e As System.EventArgs) Handles DataGridViewCSP.CurrentCellDirtyStateChanged
        Dim dgv As DataGridView = Me.DataGridViewCSP
        ' Commits a checkbox toggle into the cell value at once, instead of waiting until the cell
        ' loses focus, so later reads of the cell value see the new state.
        If dgv.IsCurrentCellDirty Then dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    '説明用ハコをクリックすると切り替えできる機能  TAB1
    Private Sub LabelCarpetWHsample_Click(sender As Object, e As System.EventArgs) Handles LabelCarpetWHsample.Click
        ' Toggles ModeSW and keeps CheckBox_AreaModeSW in step with it. Setting Checked to a
        ' different value raises that checkbox's CheckedChanged handler, which repeats the label
        ' update and the two redraw calls below.
        If ModeSW = False Then
            ModeSW = True
            CheckBox_AreaModeSW.Checked = True
        Else
            ModeSW = False
            CheckBox_AreaModeSW.Checked = False
        End If
        ' Mirrors ModeSW into the label on Form1 as the text "True" or "False".
        Form1.LabelModeSW.Text = ModeSW.ToString
        Call CarpetWHsample()
        Call groupboxCOLORing()
    End Sub

    '説明用メソッド  TAB1
    Private Sub CheckBox_AreaModeSW_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox_AreaModeSW.CheckedChanged
        ' ModeSW follows the checkbox directly, so the checkbox and the sample label click always
        ' leave the two in agreement.
        If CheckBox_AreaModeSW.Checked = True Then
            ModeSW = True
        Else
            ModeSW = False
        End If

        Form1.LabelModeSW.Text = ModeSW.ToString
        Call CarpetWHsample()
        Call groupboxCOLORing()

    End Sub

    ''スピードメートルが動いてるように見せかけるCCC Carpet  TAB1
    Private Sub CheckBoxCarpetSpeedMeter_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxCarpetSpeedMeter.CheckedChanged
        ' The checkbox has an effect only while CarpetBlinkSW is True; otherwise the label's
        ' visibility is left as it was.
        If CarpetBlinkSW = True Then
            If CheckBoxCarpetSpeedMeter.Checked = True Then
                ' opacity3 is scaled by 2.55 to get the alpha value, for example 40 gives 102, so
                ' opacity3 needs to stay between 0 and 100 to keep alpha within 0 to 255. The RGB
                ' parts come from CarpetColor.
                LabelCarpetSpeedmeter.BackColor = Color.FromArgb(CInt(opacity3 * 2.55), CarpetColor.R, CarpetColor.G, CarpetColor.B)
                LabelCarpetSpeedmeter.Visible = True
            Else
                LabelCarpetSpeedmeter.Visible = False
            End If
        End If
    End Sub

    'Carpetに全てのメッセージを表示するCCC  TAB1
    Private Sub CheckBoxCarpetMessageDisp_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxCarpetMessageDisp.CheckedChanged
        ' Works like the speed meter toggle, but for LabelCarpetMessage, and likewise only while
        ' CarpetBlinkSW is True.
        If CarpetBlinkSW = True Then
            If CheckBoxCarpetMessageDisp.Checked = True Then
                ' Uses the same alpha scaling from opacity3 and the same CarpetColor as the speed
                ' meter label.
                LabelCarpetMessage.BackColor = Color.FromArgb(CInt(opacity3 * 2.55), CarpetColor.R, CarpetColor.G, CarpetColor.B)
                LabelCarpetMessage.Visible = True
            Else
                LabelCarpetMessage.Visible = False
            End If
        End If
    End Sub

    'PRE-Action対象エリア選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton1ClicksArea_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksArea113.CheckedChanged, RadioButtonClicksArea112.CheckedChanged, RadioButtonClicksArea111.CheckedChanged, RadioButtonClicksArea213.CheckedChanged, RadioButtonClicksArea212.CheckedChanged, RadioButtonClicksArea211.CheckedChanged, RadioButtonClicksArea313.CheckedChanged, RadioButtonClicksArea312.CheckedChanged, RadioButtonClicksArea311.CheckedChanged, RadioButtonClicksArea413.CheckedChanged, RadioButtonClicksArea412.CheckedChanged, RadioButtonClicksArea411.CheckedChanged, RadioButtonClicksArea511.CheckedChanged, RadioButtonClicksArea513.CheckedChanged, RadioButtonClicksArea512.CheckedChanged, RadioButtonClicksArea611.CheckedChanged, RadioButtonClicksArea613.CheckedChanged, RadioButtonClicksArea612.CheckedChanged
        ' Colours only the button that raised the event: LawnGreen when checked and DarkGray when
        ' not. One handler serves every button in the list, and each button raises the event both
        ' when it is checked and when it is unchecked.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.LawnGreen
        End Select
    End Sub

    'PRE-Action対象エリア「選択色」選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton1ClicksCrsr_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksCrsr213.CheckedChanged, RadioButtonClicksCrsr212.CheckedChanged, RadioButtonClicksCrsr211.CheckedChanged, RadioButtonClicksCrsr313.CheckedChanged, RadioButtonClicksCrsr312.CheckedChanged, RadioButtonClicksCrsr311.CheckedChanged, RadioButtonClicksCrsr113.CheckedChanged, RadioButtonClicksCrsr112.CheckedChanged, RadioButtonClicksCrsr111.CheckedChanged, RadioButtonClicksCrsr413.CheckedChanged, RadioButtonClicksCrsr412.CheckedChanged, RadioButtonClicksCrsr411.CheckedChanged, RadioButtonClicksCrsr511.CheckedChanged, RadioButtonClicksCrsr513.CheckedChanged, RadioButtonClicksCrsr512.CheckedChanged, RadioButtonClicksCrsr611.CheckedChanged, RadioButtonClicksCrsr613.CheckedChanged, RadioButtonClicksCrsr612.CheckedChanged
        ' Uses the same LawnGreen and DarkGray scheme for the first row of cursor buttons,
        ' matching what RadiobuttonsColoringForClick paints for its RBarrayA groups.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.LawnGreen
        End Select
    End Sub

    'MACRO_ACTION対象エリア「選択色」選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton1ClicksMacro_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksMacro411.CheckedChanged, RadioButtonClicksMacro413.CheckedChanged, RadioButtonClicksMacro412.CheckedChanged, RadioButtonClicksMacro211.CheckedChanged, RadioButtonClicksMacro213.CheckedChanged, RadioButtonClicksMacro212.CheckedChanged, RadioButtonClicksMacro313.CheckedChanged, RadioButtonClicksMacro312.CheckedChanged, RadioButtonClicksMacro311.CheckedChanged, RadioButtonClicksMacro113.CheckedChanged, RadioButtonClicksMacro111.CheckedChanged, RadioButtonClicksMacro112.CheckedChanged
        ' Uses the same LawnGreen and DarkGray scheme for the first row of macro buttons.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.LawnGreen
        End Select
    End Sub

    'PRE-Action対象エリア選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton2ClicksArea_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksArea221.CheckedChanged, RadioButtonClicksArea321.CheckedChanged, RadioButtonClicksArea323.CheckedChanged, RadioButtonClicksArea322.CheckedChanged, RadioButtonClicksArea223.CheckedChanged, RadioButtonClicksArea222.CheckedChanged, RadioButtonClicksArea423.CheckedChanged, RadioButtonClicksArea422.CheckedChanged, RadioButtonClicksArea421.CheckedChanged, RadioButtonClicksArea523.CheckedChanged, RadioButtonClicksArea522.CheckedChanged, RadioButtonClicksArea521.CheckedChanged, RadioButtonClicksArea623.CheckedChanged, RadioButtonClicksArea622.CheckedChanged, RadioButtonClicksArea621.CheckedChanged
        ' Buttons whose names have a middle digit of 2 are painted Coral when checked, matching
        ' the RBarrayB groups in RadiobuttonsColoringForClick.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.Coral
        End Select
    End Sub

    'PRE-Action対象エリア「選択色」選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton2ClicksCrsr_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksCrsr321.CheckedChanged, RadioButtonClicksCrsr323.CheckedChanged, RadioButtonClicksCrsr322.CheckedChanged, RadioButtonClicksCrsr423.CheckedChanged, RadioButtonClicksCrsr422.CheckedChanged, RadioButtonClicksCrsr421.CheckedChanged, RadioButtonClicksCrsr223.CheckedChanged, RadioButtonClicksCrsr222.CheckedChanged, RadioButtonClicksCrsr221.CheckedChanged, RadioButtonClicksCrsr523.CheckedChanged, RadioButtonClicksCrsr522.CheckedChanged, RadioButtonClicksCrsr521.CheckedChanged, RadioButtonClicksCrsr623.CheckedChanged, RadioButtonClicksCrsr622.CheckedChanged, RadioButtonClicksCrsr621.CheckedChanged
        ' Uses the same Coral and DarkGray scheme for the second row of cursor buttons.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.Coral
        End Select
    End Sub

    'MACRO_ACTION対象エリア「選択色」選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton2ClicksMacro_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksMacro423.CheckedChanged, RadioButtonClicksMacro422.CheckedChanged, RadioButtonClicksMacro421.CheckedChanged, RadioButtonClicksMacro223.CheckedChanged, RadioButtonClicksMacro222.CheckedChanged, RadioButtonClicksMacro221.CheckedChanged, RadioButtonClicksMacro323.CheckedChanged, RadioButtonClicksMacro322.CheckedChanged, RadioButtonClicksMacro321.CheckedChanged, RadioButtonClicksMacro123.CheckedChanged, RadioButtonClicksMacro122.CheckedChanged, RadioButtonClicksMacro121.CheckedChanged
        ' Uses the same Coral and DarkGray scheme for the second row of macro buttons.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.Coral
        End Select
    End Sub

    'PRE-Action対象エリア選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton0ClicksArea_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksArea400.CheckedChanged, RadioButtonClicksArea300.CheckedChanged, RadioButtonClicksArea200.CheckedChanged, RadioButtonClicksArea500.CheckedChanged, RadioButtonClicksArea600.CheckedChanged
        ' Buttons whose names end in 00 are painted Gray when checked, matching the RBarray3y list
        ' in RadiobuttonsColoringForClick.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.Gray
        End Select
    End Sub

    'PRE-Action対象エリア「選択色」選択にてチェックボタンの背景色変更  TAB4
    Private Sub RadioButton0ClicksCrsr_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonClicksCrsr500.CheckedChanged, RadioButtonClicksCrsr400.CheckedChanged, RadioButtonClicksCrsr300.CheckedChanged, RadioButtonClicksCrsr200.CheckedChanged, RadioButtonClicksCrsr600.CheckedChanged
        ' Uses the same Gray and DarkGray scheme for the cursor buttons whose names end in 00.
        Dim ChkOn As Boolean = True
        Dim Rbtn As RadioButton = DirectCast(sender, RadioButton)
        Select Case Rbtn.Checked
            Case False
                Rbtn.BackColor = Color.DarkGray
            Case ChkOn
                Rbtn.BackColor = Color.Gray
        End Select
    End Sub

    'UFOヘルプテキスト用ルーチン
    Private Sub UFOhelpTextProc()
        ' Each RR value ends up as 0 when no button in its group is checked, or as the 1-based
        ' position of the first checked button.
        Dim RR1, RR2, RR3, RR4, RR5, RR6 As Integer

        'ヘルプテキスト用変数
        RR1 = 0
        RR2 = 0
        RR3 = 0
        RR4 = 0
        RR5 = 0
        RR6 = 0

        'Set-Crsr開始
        'ラジオボタン配列:Tabs:中クリック
        Dim RBarrayC1 As RadioButton() = {RadioButtonClicksCrsr111, RadioButtonClicksCrsr112, RadioButtonClicksCrsr113}
        '            1==共通
        '           222
        '          33333
        '          1 2 3 
        '        444444444
        '        1 2 3 4 5
        '      66666666666
        '      1 2 3 4 5 6
        'ラジオボタン配列:Tabs:左クリック
        Dim RBarrayC2 As RadioButton() = {RadioButtonClicksCrsr211, RadioButtonClicksCrsr212, RadioButtonClicksCrsr213,
                                          RadioButtonClicksCrsr221, RadioButtonClicksCrsr222, RadioButtonClicksCrsr223, RadioButtonClicksCrsr200}
        '          2 2 2
        '          2 2 2
        'ラジオボタン配列:Tabs:右クリック
        Dim RBarrayC3 As RadioButton() = {RadioButtonClicksCrsr311, RadioButtonClicksCrsr312, RadioButtonClicksCrsr313,
                                          RadioButtonClicksCrsr321, RadioButtonClicksCrsr322, RadioButtonClicksCrsr323, RadioButtonClicksCrsr300}
        '          3 3 3
        '          3 3 3
        'ラジオボタン配列:Tabs:ローラー上
        Dim RBarrayC4 As RadioButton() = {RadioButtonClicksCrsr411, RadioButtonClicksCrsr412, RadioButtonClicksCrsr413,
                                          RadioButtonClicksCrsr421, RadioButtonClicksCrsr422, RadioButtonClicksCrsr423, RadioButtonClicksCrsr400}
        '          4 4 4
        '          4 4 4
        'ラジオボタン配列:Tabs:ローラー下
        Dim RBarrayC5 As RadioButton() = {RadioButtonClicksCrsr511, RadioButtonClicksCrsr512, RadioButtonClicksCrsr513,
                                          RadioButtonClicksCrsr521, RadioButtonClicksCrsr522, RadioButtonClicksCrsr523, RadioButtonClicksCrsr500}
        '          5 5 5
        '          5 5 5
        'ラジオボタン配列:Tabs:ボディーUP
        Dim RBarrayC6 As RadioButton() = {RadioButtonClicksCrsr611, RadioButtonClicksCrsr612, RadioButtonClicksCrsr613,
                                          RadioButtonClicksCrsr621, RadioButtonClicksCrsr622, RadioButtonClicksCrsr623, RadioButtonClicksCrsr600}
        ' The first group has only three buttons, so RR1 ranges from 0 to 3; the other groups have
        ' seven, so their values range from 0 to 7.
        For Array_index = 0 To RBarrayC1.Length - 1
            If RBarrayC1(Array_index).Checked = True Then
                RR1 = Array_index + 1
                Exit For
            End If
        Next
        ' For example, when RadioButtonClicksCrsr222 is checked, its index in RBarrayC2 is 4, so
        ' RR2 = 5; when the 200 button is checked, RR2 = 7.
        For Array_index = 0 To RBarrayC2.Length - 1
            If RBarrayC2(Array_index).Checked = True Then
                RR2 = Array_index + 1
                Exit For
            End If
        Next
        For Array_index = 0 To RBarrayC3.Length - 1
            If RBarrayC3(Array_index).Checked = True Then
                RR3 = Array_index + 1
                Exit For
            End If
        Next
        For Array_index = 0 To RBarrayC4.Length - 1
            If RBarrayC4(Array_index).Checked = True Then
                RR4 = Array_index + 1
                Exit For
            End If
        Next
        For Array_index = 0 To RBarrayC5.Length - 1
            If RBarrayC5(Array_index).Checked = True Then
                RR5 = Array_index + 1
                Exit For
            End If
        Next
        For Array_index = 0 To RBarrayC6.Length - 1
            If RBarrayC6(Array_index).Checked = True Then
                RR6 = Array_index + 1
                Exit For
            End If
        Next
        'End Set-Crsr開始

        Call Form1.HelpTextsProc(RR1, RR2, RR3, RR4, RR5, RR6)

        ' Form1.UFO_HelpTexts is read only after the HelpTextsProc call with the new numbers, and
        ' the label is rebuilt from scratch each time.
        LabelCarpetMessage.Text = ""
        For i = 0 To Form1.UFO_HelpTexts.Length - 1
            ' Each help text is followed by a line break, and Form1.carpetComonMSG is appended
            ' after all of them as the last line.
            LabelCarpetMessage.Text = LabelCarpetMessage.Text & Form1.UFO_HelpTexts(i) + vbNewLine
        Next
        LabelCarpetMessage.Text = LabelCarpetMessage.Text + Form1.carpetComonMSG '最下段に追記
    End Sub

    '他のタブ反映用サブルーチン (Action1~6) → PRE-Action ⇔ MACRO_Action 局所的共通ルーチン
    Private Sub RadiobuttonsColoringForClick()
        ' Repaints every listed button from its current Checked state, whichever one changed. The
        ' 16 groups in RBarrayA are painted LawnGreen when checked and the 15 groups in RBarrayB
        ' are painted Coral, each group holding three buttons.
        Dim RBarrayA(,) As RadioButton
        Dim RBarrayB(,) As RadioButton
        Dim RBarray1 As RadioButton() = {RadioButtonClicksArea111, RadioButtonClicksArea112, RadioButtonClicksArea113}
        Dim RBarray1Dummy As RadioButton() = {RadioButtonDummyArea121, RadioButtonDummyArea122, RadioButtonDummyArea123}
        Dim RBarray2 As RadioButton() = {RadioButtonClicksArea211, RadioButtonClicksArea212, RadioButtonClicksArea213}
        Dim RBarray3 As RadioButton() = {RadioButtonClicksArea221, RadioButtonClicksArea222, RadioButtonClicksArea223}

        Dim RBarray4 As RadioButton() = {RadioButtonClicksArea311, RadioButtonClicksArea312, RadioButtonClicksArea313}
        Dim RBarray5 As RadioButton() = {RadioButtonClicksArea321, RadioButtonClicksArea322, RadioButtonClicksArea323}

        Dim RBarray6 As RadioButton() = {RadioButtonClicksArea411, RadioButtonClicksArea412, RadioButtonClicksArea413}
        Dim RBarray7 As RadioButton() = {RadioButtonClicksArea421, RadioButtonClicksArea422, RadioButtonClicksArea423}

        Dim RBarray8 As RadioButton() = {RadioButtonClicksArea511, RadioButtonClicksArea512, RadioButtonClicksArea513}
        Dim RBarray9 As RadioButton() = {RadioButtonClicksArea521, RadioButtonClicksArea522, RadioButtonClicksArea523}

        Dim RBarray10 As RadioButton() = {RadioButtonClicksArea611, RadioButtonClicksArea612, RadioButtonClicksArea613}
        Dim RBarray11 As RadioButton() = {RadioButtonClicksArea621, RadioButtonClicksArea622, RadioButtonClicksArea623}

        Dim RBarray1a As RadioButton() = {RadioButtonClicksCrsr111, RadioButtonClicksCrsr112, RadioButtonClicksCrsr113}
        Dim RBarray2a As RadioButton() = {RadioButtonClicksCrsr211, RadioButtonClicksCrsr212, RadioButtonClicksCrsr213}
        Dim RBarray3a As RadioButton() = {RadioButtonClicksCrsr311, RadioButtonClicksCrsr312, RadioButtonClicksCrsr313}
        Dim RBarray4a As RadioButton() = {RadioButtonClicksCrsr411, RadioButtonClicksCrsr412, RadioButtonClicksCrsr413}
        Dim RBarray5a As RadioButton() = {RadioButtonClicksCrsr511, RadioButtonClicksCrsr512, RadioButtonClicksCrsr513}
        Dim RBarray6a As RadioButton() = {RadioButtonClicksCrsr611, RadioButtonClicksCrsr612, RadioButtonClicksCrsr613}
        Dim RBarray7a As RadioButton() = {RadioButtonClicksCrsr221, RadioButtonClicksCrsr222, RadioButtonClicksCrsr223}
        Dim RBarray8a As RadioButton() = {RadioButtonClicksCrsr321, RadioButtonClicksCrsr322, RadioButtonClicksCrsr323}
        Dim RBarray9a As RadioButton() = {RadioButtonClicksCrsr421, RadioButtonClicksCrsr422, RadioButtonClicksCrsr423}
        Dim RBarray10a As RadioButton() = {RadioButtonClicksCrsr521, RadioButtonClicksCrsr522, RadioButtonClicksCrsr523}
        Dim RBarray11a As RadioButton() = {RadioButtonClicksCrsr621, RadioButtonClicksCrsr622, RadioButtonClicksCrsr623}

        Dim RBarray1M As RadioButton() = {RadioButtonClicksMacro111, RadioButtonClicksMacro112, RadioButtonClicksMacro113}
        Dim RBarray1MD As RadioButton() = {RadioButtonClicksMacro121, RadioButtonClicksMacro122, RadioButtonClicksMacro123}
        Dim RBarray2M As RadioButton() = {RadioButtonClicksMacro211, RadioButtonClicksMacro212, RadioButtonClicksMacro213}
        Dim RBarray3M As RadioButton() = {RadioButtonClicksMacro221, RadioButtonClicksMacro222, RadioButtonClicksMacro223}
        Dim RBarray4M As RadioButton() = {RadioButtonClicksMacro311, RadioButtonClicksMacro312, RadioButtonClicksMacro313}
        Dim RBarray5M As RadioButton() = {RadioButtonClicksMacro321, RadioButtonClicksMacro322, RadioButtonClicksMacro323}
        Dim RBarray6M As RadioButton() = {RadioButtonClicksMacro411, RadioButtonClicksMacro412, RadioButtonClicksMacro413}
        Dim RBarray7M As RadioButton() = {RadioButtonClicksMacro421, RadioButtonClicksMacro422, RadioButtonClicksMacro423}

        ' ReDim bounds are inclusive, so RBarrayA holds 16 by 3 buttons and RBarrayB holds 15 by
        ' 3; the loops below rely on these exact sizes.
        ReDim RBarrayA(15, 2)
        ReDim RBarrayB(14, 2)

        ' In RBarrayA, rows 0 to 5 hold the Area groups, rows 6 to 11 the Crsr groups and rows 12
        ' to 15 the Macro groups. In RBarrayB, rows 0 to 5 hold Area groups (row 0 being the Dummy
        ' group), rows 6 to 10 Crsr groups and rows 11 to 14 Macro groups.
        For j = 0 To 2
            RBarrayA(0, j) = RBarray1(j)
            RBarrayA(1, j) = RBarray2(j)
            RBarrayA(2, j) = RBarray4(j)
            RBarrayA(3, j) = RBarray6(j)
            RBarrayA(4, j) = RBarray8(j)
            RBarrayA(5, j) = RBarray10(j)

            RBarrayA(6, j) = RBarray1a(j)
            RBarrayA(7, j) = RBarray2a(j)
            RBarrayA(8, j) = RBarray3a(j)
            RBarrayA(9, j) = RBarray4a(j)
            RBarrayA(10, j) = RBarray5a(j)
            RBarrayA(11, j) = RBarray6a(j)

            RBarrayA(12, j) = RBarray1M(j)
            RBarrayA(13, j) = RBarray2M(j)
            RBarrayA(14, j) = RBarray4M(j)
            RBarrayA(15, j) = RBarray6M(j)

            RBarrayB(0, j) = RBarray1Dummy(j)
            RBarrayB(1, j) = RBarray3(j)
            RBarrayB(2, j) = RBarray5(j)
            RBarrayB(3, j) = RBarray7(j)
            RBarrayB(4, j) = RBarray9(j)
            RBarrayB(5, j) = RBarray11(j)

            RBarrayB(6, j) = RBarray7a(j)
            RBarrayB(7, j) = RBarray8a(j)
            RBarrayB(8, j) = RBarray9a(j)
            RBarrayB(9, j) = RBarray10a(j)
            RBarrayB(10, j) = RBarray11a(j)

            RBarrayB(11, j) = RBarray1MD(j)
            RBarrayB(12, j) = RBarray3M(j)
            RBarrayB(13, j) = RBarray5M(j)
            RBarrayB(14, j) = RBarray7M(j)

        Next
        ' The upper bounds 15 and 2 must match the ReDim of RBarrayA; any group added there needs
        ' these limits raised as well.
        For k = 0 To 15
            For l = 0 To 2
                If RBarrayA(k, l).Checked = True Then
                    RBarrayA(k, l).BackColor = Color.LawnGreen
                Else
                    RBarrayA(k, l).BackColor = Color.DarkGray
                End If
            Next
        Next
        ' The bounds 14 and 2 must likewise match the ReDim of RBarrayB.
        For m = 0 To 14
            For n = 0 To 2
                If RBarrayB(m, n).Checked = True Then
                    RBarrayB(m, n).BackColor = Color.Coral
                Else
                    RBarrayB(m, n).BackColor = Color.DarkGray
                End If
            Next

        Next

        'ラジオボタンの背景色の更新 (4in1:共通)
        Dim RBarray3y As RadioButton() = {RadioButtonClicksArea200, RadioButtonClicksArea300, RadioButtonClicksArea400, RadioButtonClicksArea500, RadioButtonClicksArea600,
                                          RadioButtonClicksCrsr200, RadioButtonClicksCrsr300, RadioButtonClicksCrsr400, RadioButtonClicksCrsr500, RadioButtonClicksCrsr600}
        ' The ten buttons whose names end in 00 get Gray when checked, the same colour their
        ' individual handlers use.
        For Array_index = 0 To RBarray3y.Length - 1
            If RBarray3y(Array_index).Checked = True Then
                RBarray3y(Array_index).BackColor = Color.Gray
            Else
                RBarray3y(Array_index).BackColor = Color.DarkGray
            End If
        Next
    End Sub

    'CYCLE Meter選択 Radio Button
    Private Sub RadioButtonCycleMeter_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonCycleMeter1.CheckedChanged, RadioButtonCycleMeter4.CheckedChanged, RadioButtonCycleMeter3.CheckedChanged, RadioButtonCycleMeter2.CheckedChanged
        ' The first checked button in the order 1 to 4 sets CycleMeter. When none is checked, the
        ' value is left unchanged, for example while the event is raised for the button that is
        ' being unchecked.
        Dim RBtn123 As Boolean = True
        If RBtn123 = RadioButtonCycleMeter1.Checked Then
            CycleMeter = 1
        ElseIf RBtn123 = RadioButtonCycleMeter2.Checked Then
            CycleMeter = 2
        ElseIf RBtn123 = RadioButtonCycleMeter3.Checked Then
            CycleMeter = 3
        ElseIf RBtn123 = RadioButtonCycleMeter4.Checked Then
            CycleMeter = 4
        End If
    End Sub

    'Metro用リング選択 Radio Button
    Private Sub ButtonMetroRingWood_Click(sender As Object, e As System.EventArgs) Handles ButtonMetroRingWood.Click
        ' Toggles MetroRingWood and its button colour. It always turns MetroRingOrgan off, so the
        ' two ring modes are never on together.
        Dim RBtn As Boolean = True
        Select Case MetroRingWood
            Case False
                MetroRingWood = True
                Me.ButtonMetroRingWood.BackColor = Color.Chartreuse
            Case RBtn
                MetroRingWood = False
                Me.ButtonMetroRingWood.BackColor = Color.DarkGray
        End Select
        'ctr.cyclical, ctr.repeat, ctr.counter初期化
        cycle = -1
        repeat = 0
        counter = 0
        MetroRingOrgan = False
        ButtonMetroRingOrgan.BackColor = Color.DarkGray
    End Sub

    'Organ用リング選択 Radio Button
    Private Sub ButtonMetroRingOrgan_Click(sender As Object, e As System.EventArgs) Handles ButtonMetroRingOrgan.Click
        ' Works like the Wood button in mirror image: it toggles MetroRingOrgan and always turns
        ' MetroRingWood off.
        Dim RBtn As Boolean = True
        Select Case MetroRingOrgan
            Case False
                MetroRingOrgan = True
                Me.ButtonMetroRingOrgan.BackColor = Color.Chartreuse
            Case RBtn
                MetroRingOrgan = False
                Me.ButtonMetroRingOrgan.BackColor = Color.DarkGray
        End Select
        'ctr.cyclical, ctr.repeat, ctr.counter初期化
        cycle = -1
        repeat = 0
        counter = 0
        MetroRingWood = False
        ButtonMetroRingWood.BackColor = Color.DarkGray
    End Sub

    'ctr.cyclical, ctr.repeat, ctr.counter初期化
    Private Sub CheckBoxMacroWarpSW_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxMacroWarpSW.CheckedChanged
        'ctr.cyclical, ctr.repeat, ctr.counter初期化
        cycle = 1
        ' Whether the box is checked or cleared, the warp switch sets cycle to 1, not the -1 used
        ' by the ring buttons, and restarts repeat and counter at 0.
        repeat = 0
        counter = 0
    End Sub
    'Imageをラジオボタンで切り替え
    Private Sub RadioButtonMacroSampleBackImage0_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButtonMacroSampleBackImageV.CheckedChanged, RadioButtonMacroSampleBackImageX.CheckedChanged, RadioButtonMacroSampleBackImage0.CheckedChanged, RadioButtonMacroSampleBackImage10.CheckedChanged, RadioButtonMacroSampleBackImage8.CheckedChanged, RadioButtonMacroSampleBackImage7.CheckedChanged
        ' dummyGif is the fallback image. It is kept when button 0 is checked (that case is empty)
        ' and when no listed button is checked.
        Dim rtn As System.Drawing.Image = My.Resources.dummyGif
        Dim RBtn As Boolean = True
        ' Select Case True takes the first case whose Checked is True, so the order of the cases
        ' decides the image if more than one is checked.
        Select Case RBtn
            Case RadioButtonMacroSampleBackImage0.Checked
            Case RadioButtonMacroSampleBackImageX.Checked
                rtn = My.Resources.MacroSampleBGX
            Case RadioButtonMacroSampleBackImageV.Checked
                rtn = My.Resources.MacroSampleBGV
            Case RadioButtonMacroSampleBackImage7.Checked
                rtn = My.Resources.MacroSampleBG7
            Case RadioButtonMacroSampleBackImage8.Checked
                rtn = My.Resources.MacroSampleBG8
            Case RadioButtonMacroSampleBackImage10.Checked
                rtn = My.Resources.MacroSampleBG10
        End Select
        LabelMacroSample.Image = rtn
    End Sub

    'Macrifyクリック（各Mクリックにコマンドを設定→実行させる。この時、各キークリック処理は全て抑制される。RCはOK）
    Private Sub ButtonMacroRinging_Click(sender As Object, e As System.EventArgs) Handles ButtonMacroRinging.Click
        ' Toggles MacroRinging and shows its state on the button: Chartreuse when on and DarkGray
        ' when off.
        Dim RBtn As Boolean = True
        Select Case MacroRinging
            Case False
                MacroRinging = True
                Me.ButtonMacroRinging.BackColor = Color.Chartreuse
            Case RBtn
                MacroRinging = False
                Me.ButtonMacroRinging.BackColor = Color.DarkGray
        End Select
    End Sub
    'マウス・ホィール間隔
    Private Sub NumericUpDownMacroCharPts_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownMacroCharPts.ValueChanged
        ' Copies the spinner value into MacroCharPts on every change, so the field always follows
        ' the control.
        MacroCharPts = NumericUpDownMacroCharPts.Value
    End Sub

End Class
