Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel61.SuspendLayout()
        Me.TableLayoutPanel86.SuspendLayout()
        Me.TableLayoutPanel64.SuspendLayout()
        Me.TableLayoutPanel78.SuspendLayout()
        Me.TableLayoutPanel76.SuspendLayout()
        Me.TableLayoutPanel79.SuspendLayout()
        Me.TableLayoutPanel82.SuspendLayout()
        Me.TableLayoutPanel75.SuspendLayout()
        Me.TableLayoutPanel81.SuspendLayout()
        Me.TableLayoutPanel98.SuspendLayout()
        Me.TableLayoutPanel97.SuspendLayout()
        Me.TableLayoutPanel96.SuspendLayout()
        Me.TableLayoutPanel85.SuspendLayout()
        Me.TableLayoutPanel77.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.TableLayoutPanel80.SuspendLayout()
        Me.TableLayoutPanel83.SuspendLayout()
        Me.TableLayoutPanel73.SuspendLayout()
        Me.TableLayoutPanel84.SuspendLayout()
        Me.TableLayoutPanel100.SuspendLayout()
        Me.TableLayoutPanel88.SuspendLayout()
        Me.TableLayoutPanel99.SuspendLayout()
        Me.TableLayoutPanel87.SuspendLayout()
        Me.TableLayoutPanel89.SuspendLayout()
        Me.TableLayoutPanel90.SuspendLayout()
        Me.TableLayoutPanel91.SuspendLayout()
        Me.TableLayoutPanel92.SuspendLayout()
        Me.TableLayoutPanel94.SuspendLayout()
        Me.TableLayoutPanel152.SuspendLayout()
        Me.TableLayoutPanel104.SuspendLayout()
        Me.TableLayoutPanel105.SuspendLayout()
        Me.TableLayoutPanel106.SuspendLayout()
        Me.TableLayoutPanel109.SuspendLayout()
        Me.TableLayoutPanel229.SuspendLayout()
        Me.TableLayoutPanel114.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.TableLayoutPanel224.SuspendLayout()
        Me.TableLayoutPanel223.SuspendLayout()
        Me.TableLayoutPanel222.SuspendLayout()
        Me.TableLayoutPanel221.SuspendLayout()
        Me.TableLayoutPanel220.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel59.SuspendLayout()
        Me.TableLayoutPanel191.SuspendLayout()
        Me.TableLayoutPanel115.SuspendLayout()
        Me.TableLayoutPanel93.SuspendLayout()
        Me.TableLayoutPanel54.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel55.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanelKihon.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel67.SuspendLayout()
        Me.TableLayoutPanel_UDtax.SuspendLayout()
        CType(Me.NumUDtax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel146.SuspendLayout()
        Me.TableLayoutPanel179.SuspendLayout()
        Me.TableLayoutPanel189.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.TableLayoutPanel128.SuspendLayout()
        Me.TableLayoutPanel_UDdecimal.SuspendLayout()
        CType(Me.NumUDdecimal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel169.SuspendLayout()
        Me.TableLayoutPanel135.SuspendLayout()
        Me.TableLayoutPanel180.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        Me.TableLayoutPanelImitateFlame.SuspendLayout()
        Me.TableLayoutPanelImitateBase.SuspendLayout()
        Me.TableLayoutPanel51.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        Me.TableLayoutPanel143.SuspendLayout()
        Me.TableLayoutPanel145.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel52.SuspendLayout()
        Me.TableLayoutPanel53.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel225.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel65.SuspendLayout()
        Me.TableLayoutPanel66.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TableLayoutPanel69.SuspendLayout()
        Me.TableLayoutPanel123.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.TableLayoutPanel214.SuspendLayout()
        Me.TableLayoutPanel219.SuspendLayout()
        Me.TableLayoutPanel183.SuspendLayout()
        Me.TableLayoutPanel186.SuspendLayout()
        Me.TableLayoutPanel185.SuspendLayout()
        Me.TableLayoutPanel181.SuspendLayout()
        Me.TableLayoutPanel235.SuspendLayout()
        Me.TableLayoutPanel234.SuspendLayout()
        Me.TableLayoutPanel233.SuspendLayout()
        Me.TableLayoutPanel232.SuspendLayout()
        Me.TableLayoutPanel231.SuspendLayout()
        Me.TableLayoutPanel187.SuspendLayout()
        Me.TableLayoutPanel182.SuspendLayout()
        Me.TableLayoutPanel184.SuspendLayout()
        Me.TableLayoutPanel190.SuspendLayout()
        Me.TableLayoutPanel102.SuspendLayout()
        Me.TableLayoutPanel107.SuspendLayout()
        Me.TableLayoutPanel131.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        Me.TableLayoutPanel170.SuspendLayout()
        Me.TableLayoutPanel153.SuspendLayout()
        Me.TableLayoutPanel215.SuspendLayout()
        Me.TableLayoutPanel216.SuspendLayout()
        Me.TableLayoutPanel164.SuspendLayout()
        Me.TableLayoutPanel217.SuspendLayout()
        Me.TableLayoutPanel249.SuspendLayout()
        Me.TableLayoutPanel251.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        Me.TableLayoutPanel178.SuspendLayout()
        Me.TableLayoutPanel177.SuspendLayout()
        Me.TableLayoutPanel126.SuspendLayout()
        Me.TableLayoutPanel173.SuspendLayout()
        Me.TableLayoutPanel127.SuspendLayout()
        Me.TableLayoutPanel125.SuspendLayout()
        Me.TableLayoutPanel68.SuspendLayout()
        Me.TableLayoutPanel48.SuspendLayout()
        Me.TableLayoutPanel49.SuspendLayout()
        Me.TableLayoutPanel192.SuspendLayout()
        Me.TableLayoutPanel193.SuspendLayout()
        Me.TableLayoutPanel209.SuspendLayout()
        Me.TableLayoutPanel101.SuspendLayout()
        Me.TableLayoutPanel110.SuspendLayout()
        Me.TableLayoutPanel188.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.TableLayoutPanel120.SuspendLayout()
        Me.TableLayoutPanel119.SuspendLayout()
        Me.TableLayoutPanel194.SuspendLayout()
        Me.TableLayoutPanel95.SuspendLayout()
        Me.TableLayoutPanel113.SuspendLayout()
        Me.TableLayoutPanel112.SuspendLayout()
        Me.TableLayoutPanel108.SuspendLayout()
        Me.TableLayoutPanel103.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel154.SuspendLayout()
        Me.TableLayoutPanel280.SuspendLayout()
        Me.TableLayoutPanel305.SuspendLayout()
        Me.TableLayoutPanel304.SuspendLayout()
        Me.TableLayoutPanel303.SuspendLayout()
        Me.TableLayoutPanel302.SuspendLayout()
        Me.TableLayoutPanel241.SuspendLayout()
        Me.TableLayoutPanel281.SuspendLayout()
        Me.TableLayoutPanel278.SuspendLayout()
        Me.TableLayoutPanel137.SuspendLayout()
        Me.TableLayoutPanel279.SuspendLayout()
        Me.TableLayoutPanel276.SuspendLayout()
        Me.TableLayoutPanel277.SuspendLayout()
        Me.TableLayoutPanel274.SuspendLayout()
        Me.TableLayoutPanel275.SuspendLayout()
        Me.TableLayoutPanel244.SuspendLayout()
        Me.TableLayoutPanel262.SuspendLayout()
        Me.TableLayoutPanel272.SuspendLayout()
        Me.TableLayoutPanel254.SuspendLayout()
        Me.TableLayoutPanel301.SuspendLayout()
        Me.TableLayoutPanel291.SuspendLayout()
        Me.TableLayoutPanel271.SuspendLayout()
        Me.TableLayoutPanel300.SuspendLayout()
        Me.TableLayoutPanel290.SuspendLayout()
        Me.TableLayoutPanel270.SuspendLayout()
        Me.TableLayoutPanel299.SuspendLayout()
        Me.TableLayoutPanel289.SuspendLayout()
        Me.TableLayoutPanel269.SuspendLayout()
        Me.TableLayoutPanel298.SuspendLayout()
        Me.TableLayoutPanel288.SuspendLayout()
        Me.TableLayoutPanel268.SuspendLayout()
        Me.TableLayoutPanel287.SuspendLayout()
        Me.TableLayoutPanel297.SuspendLayout()
        Me.TableLayoutPanel267.SuspendLayout()
        Me.TableLayoutPanel296.SuspendLayout()
        Me.TableLayoutPanel286.SuspendLayout()
        Me.TableLayoutPanel266.SuspendLayout()
        Me.TableLayoutPanel295.SuspendLayout()
        Me.TableLayoutPanel285.SuspendLayout()
        Me.TableLayoutPanel265.SuspendLayout()
        Me.TableLayoutPanel294.SuspendLayout()
        Me.TableLayoutPanel284.SuspendLayout()
        Me.TableLayoutPanel264.SuspendLayout()
        Me.TableLayoutPanel293.SuspendLayout()
        Me.TableLayoutPanel273.SuspendLayout()
        Me.TableLayoutPanel263.SuspendLayout()
        Me.TableLayoutPanel259.SuspendLayout()
        Me.TableLayoutPanel292.SuspendLayout()
        Me.TableLayoutPanel282.SuspendLayout()
        Me.TableLayoutPanel253.SuspendLayout()
        Me.TableLayoutPanel248.SuspendLayout()
        Me.TableLayoutPanel256.SuspendLayout()
        Me.TableLayoutPanel133.SuspendLayout()
        Me.TableLayoutPanel218.SuspendLayout()
        Me.TableLayoutPanel151.SuspendLayout()
        Me.TableLayoutPanel252.SuspendLayout()
        Me.TableLayoutPanel230.SuspendLayout()
        Me.TableLayoutPanel196.SuspendLayout()
        Me.TableLayoutPanel236.SuspendLayout()
        Me.TableLayoutPanel237.SuspendLayout()
        Me.TableLayoutPanel260.SuspendLayout()
        Me.TableLayoutPanel239.SuspendLayout()
        Me.TableLayoutPanel111.SuspendLayout()
        Me.TableLayoutPanel261.SuspendLayout()
        Me.TableLayoutPanel175.SuspendLayout()
        Me.TableLayoutPanel176.SuspendLayout()
        Me.TableLayoutPanel140.SuspendLayout()
        Me.TableLayoutPanel227.SuspendLayout()
        Me.TableLayoutPanel213.SuspendLayout()
        Me.TableLayoutPanel228.SuspendLayout()
        Me.TableLayoutPanel211.SuspendLayout()
        Me.TableLayoutPanel226.SuspendLayout()
        Me.TableLayoutPanel245.SuspendLayout()
        Me.TableLayoutPanel148.SuspendLayout()
        Me.TableLayoutPanel210.SuspendLayout()
        Me.TableLayoutPanel212.SuspendLayout()
        Me.TableLayoutPanel195.SuspendLayout()
        Me.TableLayoutPanel204.SuspendLayout()
        Me.TableLayoutPanel160.SuspendLayout()
        Me.TableLayoutPanel205.SuspendLayout()
        Me.TableLayoutPanel250.SuspendLayout()
        Me.TableLayoutPanel206.SuspendLayout()
        Me.TableLayoutPanel242.SuspendLayout()
        Me.TableLayoutPanel197.SuspendLayout()
        Me.TableLayoutPanel258.SuspendLayout()
        Me.TableLayoutPanel208.SuspendLayout()
        Me.TableLayoutPanel207.SuspendLayout()
        Me.TableLayoutPanel203.SuspendLayout()
        Me.TableLayoutPanel198.SuspendLayout()
        Me.TableLayoutPanel129.SuspendLayout()
        Me.TableLayoutPanel171.SuspendLayout()
        Me.TableLayoutPanel122.SuspendLayout()
        Me.TableLayoutPanel121.SuspendLayout()
        Me.TableLayoutPanel132.SuspendLayout()
        Me.TableLayoutPanel130.SuspendLayout()
        Me.TableLayoutPanel199.SuspendLayout()
        Me.TableLayoutPanel202.SuspendLayout()
        Me.TableLayoutPanel201.SuspendLayout()
        Me.TableLayoutPanel200.SuspendLayout()
        Me.TableLayoutPanel238.SuspendLayout()
        Me.TableLayoutPanel240.SuspendLayout()
        Me.TableLayoutPanel257.SuspendLayout()
        Me.TableLayoutPanel255.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel243.SuspendLayout()
        Me.TableLayoutPanel155.SuspendLayout()
        Me.TableLayoutPanel117.SuspendLayout()
        Me.TableLayoutPanel156.SuspendLayout()
        Me.TableLayoutPanel157.SuspendLayout()
        Me.TableLayoutPanel158.SuspendLayout()
        CType(Me.TbkRdix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel159.SuspendLayout()
        Me.TableLayoutPanel_IntRdix.SuspendLayout()
        CType(Me.NumUpDnRdix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel163.SuspendLayout()
        Me.TableLayoutPanel161.SuspendLayout()
        Me.TableLayoutPanelRadix.SuspendLayout()
        CType(Me.NumUpDnRadix5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDnRadix1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDnRadix2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDnRadix3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDnRadix4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel118.SuspendLayout()
        Me.TableLayoutPanel174.SuspendLayout()
        Me.TableLayoutPanel136.SuspendLayout()
        Me.TableLayoutPanel246.SuspendLayout()
        Me.TableLayoutPanel116.SuspendLayout()
        Me.TableLayoutPanel311.SuspendLayout()
        Me.TableLayoutPanel247.SuspendLayout()
        Me.TableLayoutPanel310.SuspendLayout()
        Me.TableLayoutPanel309.SuspendLayout()
        Me.TableLayoutPanel172.SuspendLayout()
        Me.TableLayoutPanel139.SuspendLayout()
        Me.TableLayoutPanel141.SuspendLayout()
        Me.TableLayoutPanel142.SuspendLayout()
        Me.TableLayoutPanel308.SuspendLayout()
        Me.TableLayoutPanel283.SuspendLayout()
        Me.TableLayoutPanel318.SuspendLayout()
        Me.TableLayoutPanel316.SuspendLayout()
        Me.TableLayoutPanel134.SuspendLayout()
        Me.TableLayoutPanel138.SuspendLayout()
        Me.TableLayoutPanel150.SuspendLayout()
        CType(Me.TbkCmpl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel144.SuspendLayout()
        Me.TableLayoutPanel_IntCmpl.SuspendLayout()
        CType(Me.NumUpDnCmpl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel124.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxSetteiToolTip, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Meisuu, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label748, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxStayDisp, 6, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 671)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(719, 35)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label42, 3)
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(0, 17)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(307, 18)
        Me.Label42.TabIndex = 478
        Me.Label42.Text = "一部の文字は環境により見れないことがあります。"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label42, resources.GetString("Label42.ToolTip"))
        '
        'CheckBoxSetteiToolTip
        '
        Me.CheckBoxSetteiToolTip.AutoSize = True
        Me.CheckBoxSetteiToolTip.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSetteiToolTip.Checked = True
        Me.CheckBoxSetteiToolTip.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBoxSetteiToolTip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxSetteiToolTip.Location = New System.Drawing.Point(607, 17)
        Me.CheckBoxSetteiToolTip.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxSetteiToolTip.Name = "CheckBoxSetteiToolTip"
        Me.CheckBoxSetteiToolTip.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxSetteiToolTip.Size = New System.Drawing.Size(112, 18)
        Me.CheckBoxSetteiToolTip.TabIndex = 94
        Me.CheckBoxSetteiToolTip.Text = "ヒントと拡大表示"
        Me.CheckBoxSetteiToolTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxSetteiToolTip.ThreeState = True
        Me.ToolTip2.SetToolTip(Me.CheckBoxSetteiToolTip, resources.GetString("CheckBoxSetteiToolTip.ToolTip"))
        Me.CheckBoxSetteiToolTip.UseVisualStyleBackColor = False
        '
        'Button_Meisuu
        '
        Me.Button_Meisuu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Meisuu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Meisuu.Location = New System.Drawing.Point(510, 3)
        Me.Button_Meisuu.Name = "Button_Meisuu"
        Me.TableLayoutPanel1.SetRowSpan(Me.Button_Meisuu, 2)
        Me.Button_Meisuu.Size = New System.Drawing.Size(94, 29)
        Me.Button_Meisuu.TabIndex = 2
        Me.Button_Meisuu.Text = "命数の一覧表"
        Me.ToolTip2.SetToolTip(Me.Button_Meisuu, "命数の一覧を、別画面で表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数の言語における十進法の命" & _
        "数（大数・小数・ＳＩ）を参照できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（項目が多いため、全画面" & _
        "表示にしたほうが見やすくなります）")
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(310, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.TableLayoutPanel1.SetRowSpan(Me.OK_Button, 2)
        Me.OK_Button.Size = New System.Drawing.Size(94, 29)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.ToolTip2.SetToolTip(Me.OK_Button, "変更した設定を電卓画面に反映させます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（設定の変更を頻繁におこなう場合" & _
        "は、当画面の表示位置を電卓から離して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　右側の「表示を継続」にチェッ" & _
        "クを入れておくと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　何度もボタンを押して再表示する必要がなくなるので便" & _
        "利です。）")
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(410, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.TableLayoutPanel1.SetRowSpan(Me.Cancel_Button, 2)
        Me.Cancel_Button.Size = New System.Drawing.Size(94, 29)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        Me.ToolTip2.SetToolTip(Me.Cancel_Button, "今回の変更分をすべてキャンセルします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定画面の項目は、直近でＯＫボタン" & _
        "が押された時点の状況に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リセットされます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定" & _
        "をすべて初期化する場合は、当アプリ付属の「リサイクラー」が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「リサイクラー」は、電卓の「説明」ボタン" & _
        "で開く画面からも起動できます。）")
        '
        'Label748
        '
        Me.Label748.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label748, 3)
        Me.Label748.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label748.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label748.Location = New System.Drawing.Point(0, 0)
        Me.Label748.Margin = New System.Windows.Forms.Padding(0)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(307, 17)
        Me.Label748.TabIndex = 55
        Me.Label748.Text = "設定の変更を電卓に反映させるには [OK] を押します。"
        Me.Label748.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label748, "設定をすべて初期化する場合は、当アプリ付属の「リサイクラー」が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「リサイクラー」は、" & _
        "電卓の「説明」ボタンで開く画面からも起動できます。）")
        '
        'CheckBoxStayDisp
        '
        Me.CheckBoxStayDisp.AutoSize = True
        Me.CheckBoxStayDisp.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxStayDisp.Checked = True
        Me.CheckBoxStayDisp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxStayDisp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxStayDisp.Location = New System.Drawing.Point(607, 0)
        Me.CheckBoxStayDisp.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxStayDisp.Name = "CheckBoxStayDisp"
        Me.CheckBoxStayDisp.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxStayDisp.Size = New System.Drawing.Size(112, 17)
        Me.CheckBoxStayDisp.TabIndex = 477
        Me.CheckBoxStayDisp.Text = "表示を継続"
        Me.CheckBoxStayDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxStayDisp, resources.GetString("CheckBoxStayDisp.ToolTip"))
        Me.CheckBoxStayDisp.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel56, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel57, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel61, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel81, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel100, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel152, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel229, 0, 6)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, -2)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 13
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(672, 1261)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.ColumnCount = 17
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.250001!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.75!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.75!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.75!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.75!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.250001!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.250001!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.5!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.5!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.75!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.75!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.5!))
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel5, 2, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label18, 2, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel6, 4, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label19, 4, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel7, 6, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel8, 8, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel9, 10, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel10, 12, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label21, 8, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label22, 10, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel12, 16, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label23, 12, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel13, 13, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label24, 13, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel11, 15, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label25, 15, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label26, 16, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label20, 6, 0)
        Me.TableLayoutPanel56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel56.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel56.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        Me.TableLayoutPanel56.RowCount = 2
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel56.Size = New System.Drawing.Size(670, 250)
        Me.TableLayoutPanel56.TabIndex = 8
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel56.SetColumnSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_K, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_H, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_9, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_F, 0, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_0, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_C, 0, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_A, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_8, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_3, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_2, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_4, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_7, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.RBkn1_6, 0, 6)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(82, 20)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 11
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(76, 230)
        Me.TableLayoutPanel5.TabIndex = 18
        '
        'RBkn1_K
        '
        Me.RBkn1_K.AutoSize = True
        Me.RBkn1_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn1_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_K.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_K.Location = New System.Drawing.Point(38, 85)
        Me.RBkn1_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_K.Name = "RBkn1_K"
        Me.RBkn1_K.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn1_K.Size = New System.Drawing.Size(37, 20)
        Me.RBkn1_K.TabIndex = 58
        Me.RBkn1_K.Text = "𠤪"
        Me.RBkn1_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_K.UseVisualStyleBackColor = False
        '
        'RBkn1_H
        '
        Me.RBkn1_H.AutoSize = True
        Me.RBkn1_H.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn1_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_H.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_H.Location = New System.Drawing.Point(1, 85)
        Me.RBkn1_H.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_H.Name = "RBkn1_H"
        Me.RBkn1_H.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn1_H.Size = New System.Drawing.Size(36, 20)
        Me.RBkn1_H.TabIndex = 58
        Me.RBkn1_H.Text = "蜀"
        Me.RBkn1_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_H.UseVisualStyleBackColor = False
        '
        'RBkn1_9
        '
        Me.RBkn1_9.AutoSize = True
        Me.RBkn1_9.BackColor = System.Drawing.Color.Silver
        Me.RBkn1_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_9.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_9.Location = New System.Drawing.Point(38, 106)
        Me.RBkn1_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_9.Name = "RBkn1_9"
        Me.RBkn1_9.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn1_9.Size = New System.Drawing.Size(37, 20)
        Me.RBkn1_9.TabIndex = 29
        Me.RBkn1_9.Text = "么"
        Me.RBkn1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_9.UseVisualStyleBackColor = False
        '
        'RBkn1_F
        '
        Me.RBkn1_F.AutoSize = True
        Me.RBkn1_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_F, 2)
        Me.RBkn1_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn1_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_F.Name = "RBkn1_F"
        Me.RBkn1_F.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn1_F.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_F.TabIndex = 28
        Me.RBkn1_F.Text = "𠬠"
        Me.RBkn1_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_F.UseVisualStyleBackColor = False
        '
        'RBkn1_0
        '
        Me.RBkn1_0.AutoSize = True
        Me.RBkn1_0.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_0, 2)
        Me.RBkn1_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn1_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn1_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_0.Name = "RBkn1_0"
        Me.RBkn1_0.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn1_0.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_0.TabIndex = 27
        Me.RBkn1_0.Text = "1"
        Me.RBkn1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_0.UseVisualStyleBackColor = False
        '
        'RBkn1_C
        '
        Me.RBkn1_C.AutoSize = True
        Me.RBkn1_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_C, 2)
        Me.RBkn1_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn1_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn1_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_C.Name = "RBkn1_C"
        Me.RBkn1_C.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn1_C.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_C.TabIndex = 25
        Me.RBkn1_C.Text = "일"
        Me.RBkn1_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_C.UseVisualStyleBackColor = False
        '
        'RBkn1_A
        '
        Me.RBkn1_A.AutoSize = True
        Me.RBkn1_A.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_A, 2)
        Me.RBkn1_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn1_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_A.Name = "RBkn1_A"
        Me.RBkn1_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn1_A.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_A.TabIndex = 24
        Me.RBkn1_A.Text = "〡 / 一"
        Me.RBkn1_A.UseVisualStyleBackColor = False
        '
        'RBkn1_8
        '
        Me.RBkn1_8.AutoSize = True
        Me.RBkn1_8.BackColor = System.Drawing.Color.Silver
        Me.RBkn1_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_8.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_8.Location = New System.Drawing.Point(1, 106)
        Me.RBkn1_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_8.Name = "RBkn1_8"
        Me.RBkn1_8.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn1_8.Size = New System.Drawing.Size(36, 20)
        Me.RBkn1_8.TabIndex = 23
        Me.RBkn1_8.Text = "幺"
        Me.RBkn1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_8.UseVisualStyleBackColor = False
        '
        'RBkn1_3
        '
        Me.RBkn1_3.AutoSize = True
        Me.RBkn1_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_3, 2)
        Me.RBkn1_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn1_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn1_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_3.Name = "RBkn1_3"
        Me.RBkn1_3.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn1_3.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_3.TabIndex = 18
        Me.RBkn1_3.Text = "壹"
        Me.RBkn1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_3.UseVisualStyleBackColor = False
        '
        'RBkn1_2
        '
        Me.RBkn1_2.AutoSize = True
        Me.RBkn1_2.BackColor = System.Drawing.Color.Yellow
        Me.RBkn1_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn1_2.Location = New System.Drawing.Point(1, 43)
        Me.RBkn1_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_2.Name = "RBkn1_2"
        Me.RBkn1_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn1_2.Size = New System.Drawing.Size(36, 20)
        Me.RBkn1_2.TabIndex = 17
        Me.RBkn1_2.Text = "壱"
        Me.RBkn1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_2.UseVisualStyleBackColor = False
        '
        'RBkn1_1
        '
        Me.RBkn1_1.AutoSize = True
        Me.RBkn1_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn1_1.Checked = True
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_1, 2)
        Me.RBkn1_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn1_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn1_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_1.Name = "RBkn1_1"
        Me.RBkn1_1.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn1_1.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_1.TabIndex = 16
        Me.RBkn1_1.TabStop = True
        Me.RBkn1_1.Text = "一"
        Me.RBkn1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_1.UseVisualStyleBackColor = False
        '
        'RBkn1_4
        '
        Me.RBkn1_4.AutoSize = True
        Me.RBkn1_4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBkn1_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn1_4.Location = New System.Drawing.Point(38, 43)
        Me.RBkn1_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_4.Name = "RBkn1_4"
        Me.RBkn1_4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn1_4.Size = New System.Drawing.Size(37, 20)
        Me.RBkn1_4.TabIndex = 20
        Me.RBkn1_4.Text = "弌"
        Me.RBkn1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_4.UseVisualStyleBackColor = False
        '
        'RBkn1_7
        '
        Me.RBkn1_7.AutoSize = True
        Me.RBkn1_7.BackColor = System.Drawing.Color.Tomato
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_7, 2)
        Me.RBkn1_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn1_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_7.Name = "RBkn1_7"
        Me.RBkn1_7.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn1_7.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_7.TabIndex = 21
        Me.RBkn1_7.Text = "壹"
        Me.RBkn1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_7.UseVisualStyleBackColor = False
        '
        'RBkn1_6
        '
        Me.RBkn1_6.AutoSize = True
        Me.RBkn1_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TableLayoutPanel5.SetColumnSpan(Me.RBkn1_6, 2)
        Me.RBkn1_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn1_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn1_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn1_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn1_6.Name = "RBkn1_6"
        Me.RBkn1_6.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn1_6.Size = New System.Drawing.Size(74, 20)
        Me.RBkn1_6.TabIndex = 22
        Me.RBkn1_6.Text = "壹"
        Me.RBkn1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn1_6.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel56.SetColumnSpan(Me.Label18, 2)
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(82, 0)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 20)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "[ 1 ]"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label18, "いち")
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel56.SetColumnSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_L, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_K, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_G, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_F, 0, 10)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_0, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_C, 0, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_A, 0, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_9, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_8, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_6, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_5, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_3, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_2, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_1, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_4, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.RBkn2_7, 1, 7)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
