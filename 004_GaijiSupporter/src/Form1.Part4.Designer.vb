Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The part of InitializeComponent between Part3 (TabControl1, TabPage1) and Part5 (DGVEx_PUA):
    ''' the containers of tabs 0 to 3 and the controls that the other parts create but place nowhere.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 22
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 154.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_PitchReset, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_PaintExecute, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1a, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1b, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1c, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButtonPitch1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2a, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2b, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2c, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButtonPitch2, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox3a, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox3b, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox3c, 13, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButtonPitch3, 11, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox4a, 17, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox4b, 16, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox4c, 18, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButtonPitch4, 16, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButtonPitchX, 21, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_EUDCedit1, 11, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel26, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel17, 0, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 26)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 104.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.SetRowSpan(Me.Button_PitchReset, 3)
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox1c, 1)
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel4, 10)
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel26, 10)
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel17, 22)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(730, 358)
        Me.TableLayoutPanel1.TabIndex = 1
        Me.PictureBox1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4c.Anchor = System.Windows.Forms.AnchorStyles.None
        '
        'RadioButtonPitchX
        '
        Me.RadioButtonPitchX.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPitchX.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButtonPitchX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPitchX.Name = "RadioButtonPitchX"
        Me.RadioButtonPitchX.TabIndex = 9
        Me.RadioButtonPitchX.Size = New System.Drawing.Size(10, 46)
        Me.RadioButtonPitchX.Text = "任意"
        Me.RadioButtonPitchX.Visible = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LabelColorGrid, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnColorGrid, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelColorFitting, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnColorFitting, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelColorCurve, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnColorCurve, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnColorInit, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnColorReset, 1, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(154, 104)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TrackBar1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.NumericUpDown1, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(288, 45)
        Me.TableLayoutPanel4.TabIndex = 6
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 1
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButtonOption1a, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButtonOption1b, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButtonOption1d, 0, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButtonOption1c, 0, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButtonOption1x, 0, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.CheckBoxFitting, 0, 5)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 7
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(288, 100)
        Me.TableLayoutPanel26.TabIndex = 8
        Me.RadioButtonOption1a.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1b.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1c.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1d.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1x.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFitting.Margin = New System.Windows.Forms.Padding(0)
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 241.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxHINT1, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBox_PitchReCover, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label19, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.ComboBox1, 1, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(730, 26)
        Me.TableLayoutPanel17.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"*.TTE", "*.EUF"})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 11
        Me.ComboBox1.Size = New System.Drawing.Size(40, 20)
        Me.ComboBox1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.SplitContainer8)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(736, 387)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "フォントとのリンク"
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer8.Location = New System.Drawing.Point(3, 26)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer8.Panel1.Padding = New System.Windows.Forms.Padding(14, 10, 14, 0)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.TableLayoutPanel18)
        Me.SplitContainer8.Size = New System.Drawing.Size(730, 358)
        Me.SplitContainer8.SplitterDistance = 120
        Me.SplitContainer8.TabIndex = 14
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 6
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Button_EudcOFF1, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Button_EudcON1, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.CheckBoxHINT2, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Button_EudcReset1, 3, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Button_LinkMEMO, 5, 1)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(730, 234)
        Me.TableLayoutPanel18.TabIndex = 37
        '
        'Panel6
        '
        Me.TableLayoutPanel18.SetColumnSpan(Me.Panel6, 6)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(14, 5, 14, 5)
        Me.Panel6.Size = New System.Drawing.Size(730, 214)
        Me.Panel6.TabIndex = 38
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel22)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(736, 387)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "外字ファイルの管理"
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 3
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.SplitContainer3, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label_Arrow, 1, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.SplitContainer4, 2, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label_TTEfileName, 1, 2)
        Me.TableLayoutPanel22.Controls.Add(Me.Label_EUFfileName, 1, 3)
        Me.TableLayoutPanel22.Controls.Add(Me.Label_PairFiles, 1, 4)
        Me.TableLayoutPanel22.Controls.Add(Me.TableLayoutPanel9, 0, 5)
        Me.TableLayoutPanel22.Controls.Add(Me.Panel8, 1, 5)
        Me.TableLayoutPanel22.Controls.Add(Me.TableLayoutPanel8, 2, 5)
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonAdvance, 1, 6)
        Me.TableLayoutPanel22.Controls.Add(Me.TableLayoutPanel21, 0, 7)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 8
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel22.SetColumnSpan(Me.Panel1, 3)
        Me.TableLayoutPanel22.SetRowSpan(Me.SplitContainer3, 4)
        Me.TableLayoutPanel22.SetRowSpan(Me.SplitContainer4, 4)
        Me.TableLayoutPanel22.SetRowSpan(Me.TableLayoutPanel9, 2)
        Me.TableLayoutPanel22.SetRowSpan(Me.TableLayoutPanel8, 2)
        Me.TableLayoutPanel22.SetColumnSpan(Me.TableLayoutPanel21, 3)
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(730, 381)
        Me.TableLayoutPanel22.TabIndex = 0
        '
        'Label_Arrow
        '
        Me.Label_Arrow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Arrow.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Arrow.Name = "Label_Arrow"
        Me.Label_Arrow.TabIndex = 21
        Me.Label_Arrow.Text = ""
        Me.Label_Arrow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TTEfileName
        '
        Me.Label_TTEfileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_TTEfileName.AutoEllipsis = True
        Me.Label_TTEfileName.Name = "Label_TTEfileName"
        Me.Label_TTEfileName.TabIndex = 22
        Me.Label_TTEfileName.Text = "-"
        Me.Label_TTEfileName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_EUFfileName
        '
        Me.Label_EUFfileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_EUFfileName.AutoEllipsis = True
        Me.Label_EUFfileName.Name = "Label_EUFfileName"
        Me.Label_EUFfileName.TabIndex = 23
        Me.Label_EUFfileName.Text = "-"
        Me.Label_EUFfileName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PairFiles
        '
        Me.Label_PairFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_PairFiles.AutoEllipsis = True
        Me.Label_PairFiles.Name = "Label_PairFiles"
        Me.Label_PairFiles.TabIndex = 24
        Me.Label_PairFiles.Text = "-"
        Me.Label_PairFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonAdvance
        '
        Me.ButtonAdvance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAdvance.Enabled = False
        Me.ButtonAdvance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAdvance.Name = "ButtonAdvance"
        Me.ButtonAdvance.TabIndex = 30
        Me.ButtonAdvance.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 0
        Me.Panel1.Size = New System.Drawing.Size(730, 100)
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_CopyA, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_Save, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_Install, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_CopyB, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_ReNameA, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_SaveALL, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_InstallALL, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_ReNameB, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_DeleteA, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_MoveAtoB, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_MoveBtoA, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_DeleteB, 5, 3)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(730, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Panel_A)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.Panel_LBA)
        Me.SplitContainer3.Size = New System.Drawing.Size(282, 155)
        Me.SplitContainer3.SplitterDistance = 105
        Me.SplitContainer3.TabIndex = 1
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.Panel_B)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.Panel_LBB)
        Me.SplitContainer4.Size = New System.Drawing.Size(282, 155)
        Me.SplitContainer4.SplitterDistance = 105
        Me.SplitContainer4.TabIndex = 3
        '
        'Panel_LBA
        '
        Me.Panel_LBA.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_LBA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_LBA.Controls.Add(Me.ListBox_A)
        Me.Panel_LBA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_LBA.Name = "Panel_LBA"
        Me.Panel_LBA.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel_LBA.Size = New System.Drawing.Size(173, 155)
        Me.Panel_LBA.TabIndex = 10
        '
        'ListBox_A
        '
        Me.ListBox_A.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_A.FormattingEnabled = True
        Me.ListBox_A.ItemHeight = 12
        Me.ListBox_A.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_A.Name = "ListBox_A"
        Me.ListBox_A.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox_A.Size = New System.Drawing.Size(166, 148)
        Me.ListBox_A.Sorted = True
        Me.ListBox_A.TabIndex = 9
        '
        'Panel_LBB
        '
        Me.Panel_LBB.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_LBB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_LBB.Controls.Add(Me.ListBox_B)
        Me.Panel_LBB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_LBB.Name = "Panel_LBB"
        Me.Panel_LBB.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel_LBB.Size = New System.Drawing.Size(173, 155)
        Me.Panel_LBB.TabIndex = 10
        '
        'ListBox_B
        '
        Me.ListBox_B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_B.FormattingEnabled = True
        Me.ListBox_B.ItemHeight = 12
        Me.ListBox_B.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_B.Name = "ListBox_B"
        Me.ListBox_B.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox_B.Size = New System.Drawing.Size(166, 148)
        Me.ListBox_B.Sorted = True
        Me.ListBox_B.TabIndex = 9
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton_FontsFolder, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton_EUDCFolder, 0, 2)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 4
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(282, 105)
        Me.TableLayoutPanel9.TabIndex = 4
        Me.RadioButton_FontsFolder.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_EUDCFolder.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_B_EUDC.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_B_Document.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_B.Margin = New System.Windows.Forms.Padding(0)
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Button_B_EUDC, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_B_Document, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_B, 0, 2)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 4
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(282, 105)
        Me.TableLayoutPanel8.TabIndex = 5
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TextBox_ReName)
        Me.Panel8.Controls.Add(Me.Label_ReName)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Name = "Panel8"
        Me.Panel8.TabIndex = 6
        Me.Panel8.Size = New System.Drawing.Size(160, 59)
        '
        'Label_ReName
        '
        Me.Label_ReName.AutoSize = True
        Me.Label_ReName.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_ReName.Name = "Label_ReName"
        Me.Label_ReName.TabIndex = 0
        Me.Label_ReName.Text = "新しい名前（拡張子なし）"
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 5
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.CheckBoxHINT3, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button_EudcON2, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button_EudcOFF2, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button_EudcReset2, 3, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(730, 22)
        Me.TableLayoutPanel21.TabIndex = 7
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.SplitContainer1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(736, 387)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "一覧"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer6)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(730, 381)
        Me.SplitContainer1.SplitterDistance = 210
        Me.SplitContainer1.TabIndex = 10
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.DGVEx_PUA)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.TableLayoutPanel11)
        Me.SplitContainer6.Panel2MinSize = 0
        Me.SplitContainer6.Size = New System.Drawing.Size(730, 210)
        Me.SplitContainer6.SplitterDistance = 700
        Me.SplitContainer6.TabIndex = 7
    End Sub

End Class
