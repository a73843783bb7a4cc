Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label_ControlMinimize
        '
        Me.Label_ControlMinimize.Location = New System.Drawing.Point(745, 0)
        Me.Label_ControlMinimize.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Label_ControlMinimize.Name = "Label_ControlMinimize"
        Me.Label_ControlMinimize.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Label_ControlMinimize.Size = New System.Drawing.Size(22, 20)
        Me.Label_ControlMinimize.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Label_ControlMinimize, "最小化")
        '
        'Label_ControlClose
        '
        Me.Label_ControlClose.AutoSize = True
        Me.Label_ControlClose.BackColor = System.Drawing.Color.Red
        Me.Label_ControlClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ControlClose.Location = New System.Drawing.Point(791, 0)
        Me.Label_ControlClose.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Label_ControlClose.Name = "Label_ControlClose"
        Me.Label_ControlClose.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Label_ControlClose.Size = New System.Drawing.Size(22, 20)
        Me.Label_ControlClose.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Label_ControlClose, "閉じる")
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer_B, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 425.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(646, 425)
        Me.TableLayoutPanel1.TabIndex = 13
        '
        'SplitContainerBase_B
        '
        Me.SplitContainerBase_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerBase_B.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainerBase_B.Location = New System.Drawing.Point(0, 21)
        Me.SplitContainerBase_B.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainerBase_B.Name = "SplitContainerBase_B"
        Me.SplitContainerBase_B.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerBase_B.Panel1
        '
        Me.SplitContainerBase_B.Panel1.Controls.Add(Me.SplitContainerBase_T)
        '
        'SplitContainerBase_B.Panel2
        '
        Me.SplitContainerBase_B.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainerBase_B.Size = New System.Drawing.Size(814, 593)
        Me.SplitContainerBase_B.SplitterDistance = 509
        Me.SplitContainerBase_B.TabIndex = 14
        '
        'SplitContainerBase_T
        '
        Me.SplitContainerBase_T.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerBase_T.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerBase_T.IsSplitterFixed = True
        Me.SplitContainerBase_T.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerBase_T.Name = "SplitContainerBase_T"
        Me.SplitContainerBase_T.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerBase_T.Panel1
        '
        Me.SplitContainerBase_T.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainerBase_T.Panel2
        '
        Me.SplitContainerBase_T.Panel2.Controls.Add(Me.SplitContainerBase_L)
        Me.SplitContainerBase_T.Size = New System.Drawing.Size(814, 509)
        Me.SplitContainerBase_T.SplitterDistance = 80
        Me.SplitContainerBase_T.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel_TC)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel_TR)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel_TL)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(814, 80)
        Me.Panel2.TabIndex = 10
        '
        'Panel_TC
        '
        Me.Panel_TC.Controls.Add(Me.LabelFolderPath2)
        Me.Panel_TC.Controls.Add(Me.TableLayoutPanel9)
        Me.Panel_TC.Controls.Add(Me.NumericUpDownSec2)
        Me.Panel_TC.Controls.Add(Me.TextBoxNumbering2)
        Me.Panel_TC.Controls.Add(Me.TextBoxFileName2)
        Me.Panel_TC.Controls.Add(Me.NumericUpDownKeta2)
        Me.Panel_TC.Controls.Add(Me.Label6)
        Me.Panel_TC.Controls.Add(Me.Label4)
        Me.Panel_TC.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_TC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_TC.Location = New System.Drawing.Point(155, 0)
        Me.Panel_TC.Name = "Panel_TC"
        Me.Panel_TC.Size = New System.Drawing.Size(491, 80)
        Me.Panel_TC.TabIndex = 3
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.ColumnCount = 5
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RB_tif2, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RB_png2, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RB_jpg2, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RB_gif2, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RB_bmp2, 0, 0)
        Me.TableLayoutPanel9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(221, 8)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(266, 22)
        Me.TableLayoutPanel9.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(425, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "秒数"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(355, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "桁数"
        '
        'TableLayoutPanel_TR
        '
        Me.TableLayoutPanel_TR.ColumnCount = 5
        Me.TableLayoutPanel_TR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel_TR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel_TR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel_TR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel_TR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_TR.Controls.Add(Me.TableLayoutPanel_TR2, 0, 1)
        Me.TableLayoutPanel_TR.Controls.Add(Me.CheckBoxFullScreen2, 2, 2)
        Me.TableLayoutPanel_TR.Controls.Add(Me.ButtonExTimer2, 3, 2)
        Me.TableLayoutPanel_TR.Controls.Add(Me.LabelSize2, 2, 3)
        Me.TableLayoutPanel_TR.Controls.Add(Me.ButtonShutter2, 2, 1)
        Me.TableLayoutPanel_TR.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_TR.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel_TR.Location = New System.Drawing.Point(646, 0)
        Me.TableLayoutPanel_TR.Name = "TableLayoutPanel_TR"
        Me.TableLayoutPanel_TR.RowCount = 5
        Me.TableLayoutPanel_TR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel_TR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_TR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_TR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel_TR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel_TR.Size = New System.Drawing.Size(168, 80)
        Me.TableLayoutPanel_TR.TabIndex = 5
        '
        'TableLayoutPanel_TR2
        '
        Me.TableLayoutPanel_TR2.ColumnCount = 2
        Me.TableLayoutPanel_TR2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_TR2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_TR2.Controls.Add(Me.ButtonDiagPic2, 1, 2)
        Me.TableLayoutPanel_TR2.Controls.Add(Me.ButtonOption2, 0, 0)
        Me.TableLayoutPanel_TR2.Controls.Add(Me.ButtonSaveFolder2, 0, 1)
        Me.TableLayoutPanel_TR2.Controls.Add(Me.ButtonOpenFolder2, 0, 2)
        Me.TableLayoutPanel_TR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_TR2.Location = New System.Drawing.Point(0, 6)
        Me.TableLayoutPanel_TR2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_TR2.Name = "TableLayoutPanel_TR2"
        Me.TableLayoutPanel_TR2.RowCount = 4
        Me.TableLayoutPanel_TR.SetRowSpan(Me.TableLayoutPanel_TR2, 4)
        Me.TableLayoutPanel_TR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel_TR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel_TR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel_TR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel_TR2.Size = New System.Drawing.Size(76, 74)
        Me.TableLayoutPanel_TR2.TabIndex = 4
        '
        'LabelSize2
        '
        Me.LabelSize2.AutoSize = True
        Me.TableLayoutPanel_TR.SetColumnSpan(Me.LabelSize2, 2)
        Me.LabelSize2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSize2.Location = New System.Drawing.Point(79, 59)
        Me.LabelSize2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSize2.Name = "LabelSize2"
        Me.LabelSize2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSize2.Size = New System.Drawing.Size(87, 16)
        Me.LabelSize2.TabIndex = 8
        Me.LabelSize2.Text = "LabelSize2"
        Me.LabelSize2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel_TL
        '
        Me.TableLayoutPanel_TL.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel_TL.ColumnCount = 4
        Me.TableLayoutPanel_TL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel_TL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel_TL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel_TL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_TL.Controls.Add(Me.LabelCursor2, 2, 2)
        Me.TableLayoutPanel_TL.Controls.Add(Me.ButtonTargetScope2, 1, 1)
        Me.TableLayoutPanel_TL.Controls.Add(Me.CheckBoxCursor2, 1, 2)
        Me.TableLayoutPanel_TL.Controls.Add(Me.TableLayoutPanel_2, 0, 1)
        Me.TableLayoutPanel_TL.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_TL.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel_TL.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_TL.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_TL.Name = "TableLayoutPanel_TL"
        Me.TableLayoutPanel_TL.RowCount = 4
        Me.TableLayoutPanel_TL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel_TL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_TL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_TL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel_TL.Size = New System.Drawing.Size(155, 80)
        Me.TableLayoutPanel_TL.TabIndex = 2
        '
        'TableLayoutPanel_2
        '
        Me.TableLayoutPanel_2.ColumnCount = 3
        Me.TableLayoutPanel_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonCTR2, 1, 1)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMBR2, 2, 2)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMRT2, 2, 1)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMTR2, 2, 0)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMTL2, 0, 0)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMLF2, 0, 1)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMBL2, 0, 2)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMTP2, 1, 0)
        Me.TableLayoutPanel_2.Controls.Add(Me.ButtonMBT2, 1, 2)
        Me.TableLayoutPanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_2.Location = New System.Drawing.Point(4, 6)
        Me.TableLayoutPanel_2.Margin = New System.Windows.Forms.Padding(4, 4, 3, 0)
        Me.TableLayoutPanel_2.Name = "TableLayoutPanel_2"
        Me.TableLayoutPanel_2.RowCount = 3
        Me.TableLayoutPanel_TL.SetRowSpan(Me.TableLayoutPanel_2, 2)
        Me.TableLayoutPanel_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_2.Size = New System.Drawing.Size(69, 69)
        Me.TableLayoutPanel_2.TabIndex = 1
        '
        'SplitContainerBase_L
        '
        Me.SplitContainerBase_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerBase_L.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerBase_L.IsSplitterFixed = True
        Me.SplitContainerBase_L.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerBase_L.Name = "SplitContainerBase_L"
        '
        'SplitContainerBase_L.Panel1
        '
        Me.SplitContainerBase_L.Panel1.Controls.Add(Me.Panel3)
        '
        'SplitContainerBase_L.Panel2
        '
        Me.SplitContainerBase_L.Panel2.Controls.Add(Me.SplitContainerBase_R)
        Me.SplitContainerBase_L.Size = New System.Drawing.Size(814, 425)
        Me.SplitContainerBase_L.SplitterDistance = 80
        Me.SplitContainerBase_L.TabIndex = 16
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_LC)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel_LB)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel_LT)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(80, 425)
        Me.Panel3.TabIndex = 15
        '
        'Panel_LC
        '
        Me.Panel_LC.Controls.Add(Me.LabelFolderPath3)
        Me.Panel_LC.Controls.Add(Me.TableLayoutPanel11)
        Me.Panel_LC.Controls.Add(Me.NumericUpDownSec3)
        Me.Panel_LC.Controls.Add(Me.TextBoxNumbering3)
        Me.Panel_LC.Controls.Add(Me.TextBoxFileName3)
        Me.Panel_LC.Controls.Add(Me.NumericUpDownKeta3)
        Me.Panel_LC.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_LC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_LC.Location = New System.Drawing.Point(0, 155)
        Me.Panel_LC.Name = "Panel_LC"
        Me.Panel_LC.Size = New System.Drawing.Size(80, 117)
        Me.Panel_LC.TabIndex = 3
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.RB_tif3, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RB_png3, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RB_jpg3, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.RB_gif3, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RB_bmp3, 0, 0)
        Me.TableLayoutPanel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(6, -79)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 5
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(69, 100)
        Me.TableLayoutPanel11.TabIndex = 3
        '
        'TableLayoutPanel_LB
        '
        Me.TableLayoutPanel_LB.ColumnCount = 2
        Me.TableLayoutPanel_LB.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_LB.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_LB.Controls.Add(Me.TableLayoutPanel_LB2, 0, 0)
        Me.TableLayoutPanel_LB.Controls.Add(Me.CheckBoxFullScreen3, 0, 2)
        Me.TableLayoutPanel_LB.Controls.Add(Me.ButtonExTimer3, 1, 2)
        Me.TableLayoutPanel_LB.Controls.Add(Me.LabelSize3, 0, 3)
        Me.TableLayoutPanel_LB.Controls.Add(Me.ButtonShutter3, 0, 1)
        Me.TableLayoutPanel_LB.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_LB.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel_LB.Location = New System.Drawing.Point(0, 272)
        Me.TableLayoutPanel_LB.Name = "TableLayoutPanel_LB"
        Me.TableLayoutPanel_LB.RowCount = 4
        Me.TableLayoutPanel_LB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel_LB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_LB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_LB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel_LB.Size = New System.Drawing.Size(80, 153)
        Me.TableLayoutPanel_LB.TabIndex = 5
        '
        'TableLayoutPanel_LB2
        '
        Me.TableLayoutPanel_LB2.ColumnCount = 2
        Me.TableLayoutPanel_LB.SetColumnSpan(Me.TableLayoutPanel_LB2, 2)
        Me.TableLayoutPanel_LB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_LB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_LB2.Controls.Add(Me.ButtonDiagPic3, 1, 2)
        Me.TableLayoutPanel_LB2.Controls.Add(Me.ButtonOption3, 0, 0)
        Me.TableLayoutPanel_LB2.Controls.Add(Me.ButtonSaveFolder3, 0, 1)
        Me.TableLayoutPanel_LB2.Controls.Add(Me.ButtonOpenFolder3, 0, 2)
        Me.TableLayoutPanel_LB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_LB2.Location = New System.Drawing.Point(0, 8)
        Me.TableLayoutPanel_LB2.Margin = New System.Windows.Forms.Padding(0, 8, 0, 1)
        Me.TableLayoutPanel_LB2.Name = "TableLayoutPanel_LB2"
        Me.TableLayoutPanel_LB2.RowCount = 4
        Me.TableLayoutPanel_LB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel_LB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel_LB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel_LB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel_LB2.Size = New System.Drawing.Size(80, 75)
        Me.TableLayoutPanel_LB2.TabIndex = 4
        '
        'LabelSize3
        '
        Me.LabelSize3.AutoSize = True
        Me.TableLayoutPanel_LB.SetColumnSpan(Me.LabelSize3, 2)
        Me.LabelSize3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSize3.Location = New System.Drawing.Point(0, 137)
        Me.LabelSize3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSize3.Name = "LabelSize3"
        Me.LabelSize3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSize3.Size = New System.Drawing.Size(80, 16)
        Me.LabelSize3.TabIndex = 8
        Me.LabelSize3.Text = "LabelSize3"
        Me.LabelSize3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel_LT
        '
        Me.TableLayoutPanel_LT.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel_LT.ColumnCount = 4
        Me.TableLayoutPanel_LT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel_LT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_LT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_LT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel_LT.Controls.Add(Me.LabelCursor3, 2, 2)
        Me.TableLayoutPanel_LT.Controls.Add(Me.ButtonTargetScope3, 1, 1)
        Me.TableLayoutPanel_LT.Controls.Add(Me.CheckBoxCursor3, 1, 2)
        Me.TableLayoutPanel_LT.Controls.Add(Me.TableLayoutPanel_3, 1, 0)
        Me.TableLayoutPanel_LT.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_LT.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_LT.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_LT.Name = "TableLayoutPanel_LT"
        Me.TableLayoutPanel_LT.RowCount = 4
        Me.TableLayoutPanel_LT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel_LT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel_LT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel_LT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_LT.Size = New System.Drawing.Size(80, 155)
        Me.TableLayoutPanel_LT.TabIndex = 2
        '
        'TableLayoutPanel_3
        '
        Me.TableLayoutPanel_3.ColumnCount = 3
        Me.TableLayoutPanel_LT.SetColumnSpan(Me.TableLayoutPanel_3, 2)
        Me.TableLayoutPanel_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonCTR3, 1, 1)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMBR3, 2, 2)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMRT3, 2, 1)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMTR3, 2, 0)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMTL3, 0, 0)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMLF3, 0, 1)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMBL3, 0, 2)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMTP3, 1, 0)
        Me.TableLayoutPanel_3.Controls.Add(Me.ButtonMBT3, 1, 2)
        Me.TableLayoutPanel_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_3.Location = New System.Drawing.Point(5, 4)
        Me.TableLayoutPanel_3.Margin = New System.Windows.Forms.Padding(3, 4, 2, 3)
        Me.TableLayoutPanel_3.Name = "TableLayoutPanel_3"
        Me.TableLayoutPanel_3.RowCount = 3
        Me.TableLayoutPanel_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_3.Size = New System.Drawing.Size(69, 69)
        Me.TableLayoutPanel_3.TabIndex = 1
        '
        'SplitContainerBase_R
        '
        Me.SplitContainerBase_R.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerBase_R.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainerBase_R.IsSplitterFixed = True
        Me.SplitContainerBase_R.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerBase_R.Name = "SplitContainerBase_R"
        '
        'SplitContainerBase_R.Panel1
        '
        Me.SplitContainerBase_R.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainerBase_R.Panel2
        '
        Me.SplitContainerBase_R.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainerBase_R.Size = New System.Drawing.Size(730, 425)
        Me.SplitContainerBase_R.SplitterDistance = 646
        Me.SplitContainerBase_R.TabIndex = 17
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel_RC)
        Me.Panel4.Controls.Add(Me.TableLayoutPanel_RB)
        Me.Panel4.Controls.Add(Me.TableLayoutPanel_RT)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(80, 425)
        Me.Panel4.TabIndex = 16
        '
        'Panel_RC
        '
        Me.Panel_RC.Controls.Add(Me.LabelFolderPath4)
        Me.Panel_RC.Controls.Add(Me.TableLayoutPanel13)
        Me.Panel_RC.Controls.Add(Me.NumericUpDownSec4)
        Me.Panel_RC.Controls.Add(Me.TextBoxNumbering4)
        Me.Panel_RC.Controls.Add(Me.TextBoxFileName4)
        Me.Panel_RC.Controls.Add(Me.NumericUpDownKeta4)
        Me.Panel_RC.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_RC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_RC.Location = New System.Drawing.Point(0, 155)
        Me.Panel_RC.Name = "Panel_RC"
        Me.Panel_RC.Size = New System.Drawing.Size(80, 117)
        Me.Panel_RC.TabIndex = 3
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.RB_tif4, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.RB_png4, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.RB_jpg4, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.RB_gif4, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.RB_bmp4, 0, 0)
        Me.TableLayoutPanel13.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(6, -79)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 5
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(69, 100)
        Me.TableLayoutPanel13.TabIndex = 3
        '
        'TableLayoutPanel_RB
        '
        Me.TableLayoutPanel_RB.ColumnCount = 2
        Me.TableLayoutPanel_RB.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_RB.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_RB.Controls.Add(Me.TableLayoutPanel_RB2, 0, 0)
        Me.TableLayoutPanel_RB.Controls.Add(Me.CheckBoxFullScreen4, 0, 2)
        Me.TableLayoutPanel_RB.Controls.Add(Me.ButtonExTimer4, 1, 2)
        Me.TableLayoutPanel_RB.Controls.Add(Me.LabelSize4, 0, 3)
        Me.TableLayoutPanel_RB.Controls.Add(Me.ButtonShutter4, 0, 1)
        Me.TableLayoutPanel_RB.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_RB.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel_RB.Location = New System.Drawing.Point(0, 272)
        Me.TableLayoutPanel_RB.Name = "TableLayoutPanel_RB"
        Me.TableLayoutPanel_RB.RowCount = 4
        Me.TableLayoutPanel_RB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel_RB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_RB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_RB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel_RB.Size = New System.Drawing.Size(80, 153)
        Me.TableLayoutPanel_RB.TabIndex = 5
        '
        'TableLayoutPanel_RB2
        '
        Me.TableLayoutPanel_RB2.ColumnCount = 2
        Me.TableLayoutPanel_RB.SetColumnSpan(Me.TableLayoutPanel_RB2, 2)
        Me.TableLayoutPanel_RB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_RB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_RB2.Controls.Add(Me.ButtonDiagPic4, 1, 2)
        Me.TableLayoutPanel_RB2.Controls.Add(Me.ButtonOption4, 0, 0)
        Me.TableLayoutPanel_RB2.Controls.Add(Me.ButtonSaveFolder4, 0, 1)
        Me.TableLayoutPanel_RB2.Controls.Add(Me.ButtonOpenFolder4, 0, 2)
        Me.TableLayoutPanel_RB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_RB2.Location = New System.Drawing.Point(0, 8)
        Me.TableLayoutPanel_RB2.Margin = New System.Windows.Forms.Padding(0, 8, 0, 1)
        Me.TableLayoutPanel_RB2.Name = "TableLayoutPanel_RB2"
        Me.TableLayoutPanel_RB2.RowCount = 4
        Me.TableLayoutPanel_RB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_RB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel_RB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel_RB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel_RB2.Size = New System.Drawing.Size(80, 75)
        Me.TableLayoutPanel_RB2.TabIndex = 4
        '
        'LabelSize4
        '
        Me.LabelSize4.AutoSize = True
        Me.TableLayoutPanel_RB.SetColumnSpan(Me.LabelSize4, 2)
        Me.LabelSize4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSize4.Location = New System.Drawing.Point(0, 137)
        Me.LabelSize4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSize4.Name = "LabelSize4"
        Me.LabelSize4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSize4.Size = New System.Drawing.Size(80, 16)
        Me.LabelSize4.TabIndex = 8
        Me.LabelSize4.Text = "LabelSize4"
        Me.LabelSize4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel_RT
        '
        Me.TableLayoutPanel_RT.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel_RT.ColumnCount = 4
        Me.TableLayoutPanel_RT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel_RT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_RT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_RT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel_RT.Controls.Add(Me.LabelCursor4, 2, 2)
        Me.TableLayoutPanel_RT.Controls.Add(Me.ButtonTargetScope4, 1, 1)
        Me.TableLayoutPanel_RT.Controls.Add(Me.CheckBoxCursor4, 1, 2)
        Me.TableLayoutPanel_RT.Controls.Add(Me.TableLayoutPanel_4, 1, 0)
        Me.TableLayoutPanel_RT.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_RT.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_RT.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_RT.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_RT.Name = "TableLayoutPanel_RT"
        Me.TableLayoutPanel_RT.RowCount = 4
        Me.TableLayoutPanel_RT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel_RT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel_RT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel_RT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_RT.Size = New System.Drawing.Size(80, 155)
        Me.TableLayoutPanel_RT.TabIndex = 2
        '
        'TableLayoutPanel_4
        '
        Me.TableLayoutPanel_4.ColumnCount = 3
        Me.TableLayoutPanel_RT.SetColumnSpan(Me.TableLayoutPanel_4, 2)
        Me.TableLayoutPanel_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_4.Controls.Add(Me.ButtonCTR4, 1, 1)
        Me.TableLayoutPanel_4.Controls.Add(Me.ButtonMBR4, 2, 2)
        Me.TableLayoutPanel_4.Controls.Add(Me.ButtonMRT4, 2, 1)
        Me.TableLayoutPanel_4.Controls.Add(Me.ButtonMTR4, 2, 0)
        Me.TableLayoutPanel_4.Controls.Add(Me.ButtonMTL4, 0, 0)
    End Sub

End Class
