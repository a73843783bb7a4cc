''' <summary>
''' The designer parts 53 and 58: the Armenian, Hebrew and Abjad blocks of TabPage4 and the layout of
''' TabPage5 (記数法２), whose blocks sit in the two columns of TableLayoutPanel154.
''' </summary>
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart53()
        '
        'TableLayoutPanel101
        '
        Me.TableLayoutPanel101.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel101.ColumnCount = 2
        Me.TableLayoutPanel101.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 118.0!))
        Me.TableLayoutPanel101.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel101.Controls.Add(Me.ButtonArmenian, 0, 0)
        Me.TableLayoutPanel101.Controls.Add(Me.LabelArmenian1, 0, 1)
        Me.TableLayoutPanel101.Controls.Add(Me.TableLayoutPanel188, 1, 1)
        Me.TableLayoutPanel101.Controls.Add(Me.LabelArmenian2, 0, 2)
        Me.TableLayoutPanel101.Controls.Add(Me.TableLayoutPanel110, 1, 2)
        Me.TableLayoutPanel101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel101.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel101.Name = "TableLayoutPanel101"
        Me.TableLayoutPanel101.RowCount = 3
        Me.TableLayoutPanel101.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel101.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel101.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel101.SetColumnSpan(Me.ButtonArmenian, 2)
        '
        'TableLayoutPanel110
        '
        Me.TableLayoutPanel110.ColumnCount = 2
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel110.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel110.Controls.Add(Me.RBamt0, 0, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.RBamt1, 1, 0)
        Me.TableLayoutPanel110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel110.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel110.Name = "TableLayoutPanel110"
        Me.TableLayoutPanel110.RowCount = 1
        Me.TableLayoutPanel110.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'LabelArmenian2
        '
        Me.LabelArmenian2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelArmenian2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelArmenian2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelArmenian2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelArmenian2.Name = "LabelArmenian2"
        Me.LabelArmenian2.Text = "文字"
        Me.LabelArmenian2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel188
        '
        Me.TableLayoutPanel188.ColumnCount = 3
        Me.TableLayoutPanel188.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel188.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel188.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.34!))
        Me.TableLayoutPanel188.Controls.Add(Me.RBam00, 0, 0)
        Me.TableLayoutPanel188.Controls.Add(Me.RBam01, 1, 0)
        Me.TableLayoutPanel188.Controls.Add(Me.RBam02, 2, 0)
        Me.TableLayoutPanel188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel188.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel188.Name = "TableLayoutPanel188"
        Me.TableLayoutPanel188.RowCount = 1
        Me.TableLayoutPanel188.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'RBam02
        '
        Me.RBam02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBam02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBam02.Name = "RBam02"
        Me.RBam02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBam02.Text = "C"
        Me.RBam02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBam02.UseVisualStyleBackColor = False
        '
        'RBam00
        '
        Me.RBam00.Checked = True
        Me.RBam00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBam00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBam00.Name = "RBam00"
        Me.RBam00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBam00.TabStop = True
        Me.RBam00.Text = "A"
        Me.RBam00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBam00.UseVisualStyleBackColor = False
        '
        'RBam01
        '
        Me.RBam01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBam01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBam01.Name = "RBam01"
        Me.RBam01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBam01.Text = "B"
        Me.RBam01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBam01.UseVisualStyleBackColor = False
        '
        'LabelArmenian1
        '
        Me.LabelArmenian1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelArmenian1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelArmenian1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelArmenian1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelArmenian1.Name = "LabelArmenian1"
        Me.LabelArmenian1.Text = "書式"
        Me.LabelArmenian1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel42.ColumnCount = 2
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.ButtonHebrew, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.LabelHebrew1, 0, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.TableLayoutPanel119, 1, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.LabelHebrew2, 0, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.TableLayoutPanel194, 1, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.LabelHebrew3, 0, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.TableLayoutPanel120, 1, 3)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 4
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel42.SetColumnSpan(Me.ButtonHebrew, 2)
        Me.TableLayoutPanel33.SetRowSpan(Me.TableLayoutPanel42, 3)
        '
        'LabelHebrew3
        '
        Me.LabelHebrew3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHebrew3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHebrew3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHebrew3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHebrew3.Name = "LabelHebrew3"
        Me.LabelHebrew3.Text = "記号"
        Me.LabelHebrew3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel120
        '
        Me.TableLayoutPanel120.ColumnCount = 2
        Me.TableLayoutPanel120.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel120.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel120.Controls.Add(Me.CbxHebrewGershaim, 0, 0)
        Me.TableLayoutPanel120.Controls.Add(Me.CbxHebrewGeresh, 1, 0)
        Me.TableLayoutPanel120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel120.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel120.Name = "TableLayoutPanel120"
        Me.TableLayoutPanel120.RowCount = 1
        Me.TableLayoutPanel120.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'LabelHebrew2
        '
        Me.LabelHebrew2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHebrew2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHebrew2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHebrew2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHebrew2.Name = "LabelHebrew2"
        Me.LabelHebrew2.Text = "千の位"
        Me.LabelHebrew2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHebrew1
        '
        Me.LabelHebrew1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHebrew1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHebrew1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHebrew1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHebrew1.Name = "LabelHebrew1"
        Me.LabelHebrew1.Text = "書式"
        Me.LabelHebrew1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel119
        '
        Me.TableLayoutPanel119.ColumnCount = 2
        Me.TableLayoutPanel119.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel119.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel119.Controls.Add(Me.RBh00, 0, 0)
        Me.TableLayoutPanel119.Controls.Add(Me.RBh01, 1, 0)
        Me.TableLayoutPanel119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel119.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel119.Name = "TableLayoutPanel119"
        Me.TableLayoutPanel119.RowCount = 1
        Me.TableLayoutPanel119.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'TableLayoutPanel194
        '
        Me.TableLayoutPanel194.ColumnCount = 2
        Me.TableLayoutPanel194.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel194.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel194.Controls.Add(Me.RBh10, 0, 0)
        Me.TableLayoutPanel194.Controls.Add(Me.RBh11, 1, 0)
        Me.TableLayoutPanel194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel194.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel194.Name = "TableLayoutPanel194"
        Me.TableLayoutPanel194.RowCount = 1
        Me.TableLayoutPanel194.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'TableLayoutPanel95
        '
        Me.TableLayoutPanel95.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel95.ColumnCount = 2
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel95.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel95.Controls.Add(Me.ButtonAbjad, 0, 0)
        Me.TableLayoutPanel95.Controls.Add(Me.LabelAbjad1, 0, 1)
        Me.TableLayoutPanel95.Controls.Add(Me.TableLayoutPanel108, 1, 1)
        Me.TableLayoutPanel95.Controls.Add(Me.LabelAbjad2, 0, 2)
        Me.TableLayoutPanel95.Controls.Add(Me.TableLayoutPanel112, 1, 2)
        Me.TableLayoutPanel95.Controls.Add(Me.LabelAbjad3, 0, 3)
        Me.TableLayoutPanel95.Controls.Add(Me.TableLayoutPanel103, 1, 3)
        Me.TableLayoutPanel95.Controls.Add(Me.LabelAbjad4, 0, 4)
        Me.TableLayoutPanel95.Controls.Add(Me.TableLayoutPanel113, 1, 4)
        Me.TableLayoutPanel95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel95.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel95.Name = "TableLayoutPanel95"
        Me.TableLayoutPanel95.RowCount = 5
        Me.TableLayoutPanel95.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel95.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel95.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel95.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel95.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel95.SetColumnSpan(Me.ButtonAbjad, 2)
        Me.TableLayoutPanel33.SetRowSpan(Me.TableLayoutPanel95, 3)
        '
        'TableLayoutPanel113
        '
        Me.TableLayoutPanel113.ColumnCount = 3
        Me.TableLayoutPanel113.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel113.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel113.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel113.Controls.Add(Me.RBa30, 0, 0)
        Me.TableLayoutPanel113.Controls.Add(Me.RBa31, 1, 0)
        Me.TableLayoutPanel113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel113.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel113.Name = "TableLayoutPanel113"
        Me.TableLayoutPanel113.RowCount = 1
        Me.TableLayoutPanel113.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'TableLayoutPanel112
        '
        Me.TableLayoutPanel112.ColumnCount = 3
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel112.Controls.Add(Me.RBa10, 0, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.RBa11, 1, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.RBa12, 2, 0)
        Me.TableLayoutPanel112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel112.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel112.Name = "TableLayoutPanel112"
        Me.TableLayoutPanel112.RowCount = 1
        Me.TableLayoutPanel112.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'TableLayoutPanel108
        '
        Me.TableLayoutPanel108.ColumnCount = 3
        Me.TableLayoutPanel108.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel108.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel108.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel108.Controls.Add(Me.RBa00, 0, 0)
        Me.TableLayoutPanel108.Controls.Add(Me.RBa01, 1, 0)
        Me.TableLayoutPanel108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel108.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel108.Name = "TableLayoutPanel108"
        Me.TableLayoutPanel108.RowCount = 1
        Me.TableLayoutPanel108.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'LabelAbjad1
        '
        Me.LabelAbjad1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAbjad1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAbjad1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAbjad1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAbjad1.Name = "LabelAbjad1"
        Me.LabelAbjad1.Text = "書式"
        Me.LabelAbjad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAbjad4
        '
        Me.LabelAbjad4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAbjad4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAbjad4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAbjad4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAbjad4.Name = "LabelAbjad4"
        Me.LabelAbjad4.Text = "書式"
        Me.LabelAbjad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAbjad2
        '
        Me.LabelAbjad2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAbjad2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAbjad2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAbjad2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAbjad2.Name = "LabelAbjad2"
        Me.LabelAbjad2.Text = "書式"
        Me.LabelAbjad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAbjad3
        '
        Me.LabelAbjad3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAbjad3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAbjad3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAbjad3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAbjad3.Name = "LabelAbjad3"
        Me.LabelAbjad3.Text = "書式"
        Me.LabelAbjad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel103
        '
        Me.TableLayoutPanel103.ColumnCount = 3
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel103.Controls.Add(Me.RBa20, 0, 0)
        Me.TableLayoutPanel103.Controls.Add(Me.RBa21, 1, 0)
        Me.TableLayoutPanel103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel103.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel103.Name = "TableLayoutPanel103"
        Me.TableLayoutPanel103.RowCount = 1
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel154)
        Me.TabPage5.Location = New System.Drawing.Point(4, 39)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage5.Size = New System.Drawing.Size(711, 628)
        Me.TabPage5.Text = "記数法２"
        '
        'TableLayoutPanel154
        '
        Me.TableLayoutPanel154.ColumnCount = 2
        Me.TableLayoutPanel154.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 366.0!))
        Me.TableLayoutPanel154.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel199, 0, 0)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel197, 0, 3)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel227, 0, 9)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel257, 0, 11)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel226, 0, 13)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel204, 0, 15)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel252, 0, 18)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel253, 0, 19)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel237, 0, 21)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel230, 0, 24)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel129, 1, 0)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel244, 1, 6)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel210, 1, 12)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel274, 1, 14)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel276, 1, 15)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel278, 1, 16)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel175, 1, 17)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel133, 1, 19)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel238, 1, 21)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel280, 1, 23)
        Me.TableLayoutPanel154.Controls.Add(Me.TableLayoutPanel211, 1, 25)
        Me.TableLayoutPanel154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel154.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel154.Name = "TableLayoutPanel154"
        Me.TableLayoutPanel154.RowCount = 26
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel154.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel237, 3)
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel230, 2)
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel175, 2)
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel133, 2)
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel280, 2)
        '
        'TableLayoutPanel280
        '
        Me.TableLayoutPanel280.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel280.ColumnCount = 11
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel280.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel280.Controls.Add(Me.LabelEnglish1, 0, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.TableLayoutPanel281, 1, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.TableLayoutPanel304, 2, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.TableLayoutPanel302, 3, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.LabelEnglish2, 4, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.TableLayoutPanel241, 5, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.TableLayoutPanel305, 6, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.TableLayoutPanel303, 7, 1)
        Me.TableLayoutPanel280.Controls.Add(Me.ButtonEnglish, 0, 0)
        Me.TableLayoutPanel280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel280.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel280.Name = "TableLayoutPanel280"
        Me.TableLayoutPanel280.RowCount = 2
        Me.TableLayoutPanel280.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel280.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'TableLayoutPanel305
        '
        Me.TableLayoutPanel305.ColumnCount = 1
        Me.TableLayoutPanel305.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel305.Controls.Add(Me.ComboEnglish2b, 0, 0)
        Me.TableLayoutPanel305.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel305.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel305.Name = "TableLayoutPanel305"
        Me.TableLayoutPanel305.RowCount = 1
        Me.TableLayoutPanel305.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'ComboEnglish2b
        '
        Me.ComboEnglish2b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboEnglish2b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEnglish2b.DropDownWidth = 445
        Me.ComboEnglish2b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboEnglish2b.FormattingEnabled = True
        Me.ComboEnglish2b.Items.AddRange(New Object() {"Years ： ４桁までの西暦年などの、比較的くだけた表現", "Short Scale ： 一般的な数値表現・３桁区切り", "British Short Scale ： 英国風の数値表現・３桁区切り　（[ and ] あり）", "Traditional British Long Scale ： 伝統的な英国風の数値表現・６桁区切り", "European Long Scale ： 欧州風の数値表現・６桁区切り　（３桁毎 -lliard）", "Indian English ： インド英語での数値表現　（lakh, crore式）"})
        Me.ComboEnglish2b.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboEnglish2b.Name = "ComboEnglish2b"
        Me.ComboEnglish2b.TabStop = False
        '
        'TableLayoutPanel304
        '
        Me.TableLayoutPanel304.ColumnCount = 1
        Me.TableLayoutPanel304.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel304.Controls.Add(Me.ComboEnglish1b, 0, 0)
        Me.TableLayoutPanel304.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel304.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel304.Name = "TableLayoutPanel304"
        Me.TableLayoutPanel304.RowCount = 1
        Me.TableLayoutPanel304.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'ComboEnglish1b
        '
        Me.ComboEnglish1b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboEnglish1b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEnglish1b.DropDownWidth = 445
        Me.ComboEnglish1b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboEnglish1b.FormattingEnabled = True
        Me.ComboEnglish1b.Items.AddRange(New Object() {"Years ： ４桁までの西暦年などの、比較的くだけた表現", "Short Scale ： 一般的な数値表現・３桁区切り", "British Short Scale ： 英国風の数値表現・３桁区切り　（[ and ] あり）", "Traditional British Long Scale ： 伝統的な英国風の数値表現・６桁区切り", "European Long Scale ： 欧州風の数値表現・６桁区切り　（３桁毎 -lliard）", "Indian English ： インド英語での数値表現　（lakh, crore式）"})
        Me.ComboEnglish1b.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboEnglish1b.Name = "ComboEnglish1b"
        Me.ComboEnglish1b.TabStop = False
        '
        'TableLayoutPanel303
        '
        Me.TableLayoutPanel303.ColumnCount = 1
        Me.TableLayoutPanel303.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel303.Controls.Add(Me.ComboEnglish2c, 0, 0)
        Me.TableLayoutPanel303.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel303.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel303.Name = "TableLayoutPanel303"
        Me.TableLayoutPanel303.RowCount = 1
        Me.TableLayoutPanel303.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'ComboEnglish2c
        '
        Me.ComboEnglish2c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboEnglish2c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEnglish2c.DropDownWidth = 445
        Me.ComboEnglish2c.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboEnglish2c.FormattingEnabled = True
        Me.ComboEnglish2c.Items.AddRange(New Object() {"Years ： ４桁までの西暦年などの、比較的くだけた表現", "Short Scale ： 一般的な数値表現・３桁区切り", "British Short Scale ： 英国風の数値表現・３桁区切り　（[ and ] あり）", "Traditional British Long Scale ： 伝統的な英国風の数値表現・６桁区切り", "European Long Scale ： 欧州風の数値表現・６桁区切り　（３桁毎 -lliard）", "Indian English ： インド英語での数値表現　（lakh, crore式）"})
        Me.ComboEnglish2c.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboEnglish2c.Name = "ComboEnglish2c"
        Me.ComboEnglish2c.TabStop = False
        '
        'TableLayoutPanel302
        '
        Me.TableLayoutPanel302.ColumnCount = 1
        Me.TableLayoutPanel302.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel302.Controls.Add(Me.ComboEnglish1c, 0, 0)
        Me.TableLayoutPanel302.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel302.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel302.Name = "TableLayoutPanel302"
        Me.TableLayoutPanel302.RowCount = 1
        Me.TableLayoutPanel302.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'ComboEnglish1c
        '
        Me.ComboEnglish1c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboEnglish1c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEnglish1c.DropDownWidth = 445
        Me.ComboEnglish1c.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboEnglish1c.FormattingEnabled = True
        Me.ComboEnglish1c.Items.AddRange(New Object() {"Years ： ４桁までの西暦年などの、比較的くだけた表現", "Short Scale ： 一般的な数値表現・３桁区切り", "British Short Scale ： 英国風の数値表現・３桁区切り　（[ and ] あり）", "Traditional British Long Scale ： 伝統的な英国風の数値表現・６桁区切り", "European Long Scale ： 欧州風の数値表現・６桁区切り　（３桁毎 -lliard）", "Indian English ： インド英語での数値表現　（lakh, crore式）"})
        Me.ComboEnglish1c.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboEnglish1c.Name = "ComboEnglish1c"
        Me.ComboEnglish1c.TabStop = False
        '
        'TableLayoutPanel241
        '
        Me.TableLayoutPanel241.ColumnCount = 1
        Me.TableLayoutPanel241.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel241.Controls.Add(Me.ComboEnglish2a, 0, 0)
        Me.TableLayoutPanel241.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel241.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel241.Name = "TableLayoutPanel241"
        Me.TableLayoutPanel241.RowCount = 1
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart58()
        Me.CbxOldSouthArabian2.UseVisualStyleBackColor = False
        '
        'CbxOldSouthArabian1
        '
        Me.CbxOldSouthArabian1.AutoSize = True
        Me.CbxOldSouthArabian1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxOldSouthArabian1.Checked = True
        Me.CbxOldSouthArabian1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxOldSouthArabian1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxOldSouthArabian1.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxOldSouthArabian1.Name = "CbxOldSouthArabian1"
        Me.CbxOldSouthArabian1.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxOldSouthArabian1.Text = "　"
        Me.CbxOldSouthArabian1.UseVisualStyleBackColor = False
        '
        'CbxOldNorthArabian
        '
        Me.CbxOldNorthArabian.AutoSize = True
        Me.CbxOldNorthArabian.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxOldNorthArabian.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxOldNorthArabian.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxOldNorthArabian.Name = "CbxOldNorthArabian"
        Me.CbxOldNorthArabian.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxOldNorthArabian.Text = "　"
        Me.CbxOldNorthArabian.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel133
        '
        Me.TableLayoutPanel133.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel133.ColumnCount = 5
        Me.TableLayoutPanel133.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel133.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 176.0!))
        Me.TableLayoutPanel133.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel133.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel133.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel133.Controls.Add(Me.ButtonMaya, 0, 0)
        Me.TableLayoutPanel133.Controls.Add(Me.LabelMaya1, 0, 1)
        Me.TableLayoutPanel133.Controls.Add(Me.TableLayoutPanel151, 1, 1)
        Me.TableLayoutPanel133.Controls.Add(Me.LabelMaya2, 2, 1)
        Me.TableLayoutPanel133.Controls.Add(Me.TableLayoutPanel218, 3, 1)
        Me.TableLayoutPanel133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel133.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel133.Name = "TableLayoutPanel133"
        Me.TableLayoutPanel133.RowCount = 2
        Me.TableLayoutPanel133.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel133.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel133.SetColumnSpan(Me.ButtonMaya, 5)
        '
        'LabelMaya2
        '
        Me.LabelMaya2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMaya2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMaya2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMaya2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMaya2.Name = "LabelMaya2"
        Me.LabelMaya2.Text = "20進"
        Me.LabelMaya2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel218
        '
        Me.TableLayoutPanel218.ColumnCount = 1
        Me.TableLayoutPanel218.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel218.Controls.Add(Me.CbxMaya20, 0, 0)
        Me.TableLayoutPanel218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel218.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel218.Name = "TableLayoutPanel218"
        Me.TableLayoutPanel218.RowCount = 1
        Me.TableLayoutPanel218.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'CbxMaya20
        '
        Me.CbxMaya20.AutoSize = True
        Me.CbxMaya20.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxMaya20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxMaya20.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxMaya20.Name = "CbxMaya20"
        Me.CbxMaya20.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxMaya20.Text = "　"
        Me.CbxMaya20.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel151
        '
        Me.TableLayoutPanel151.ColumnCount = 7
        Me.TableLayoutPanel151.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel151.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel151.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel151.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel151.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel151.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel151.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel151.Controls.Add(Me.RBmay6, 0, 0)
        Me.TableLayoutPanel151.Controls.Add(Me.RBmay0, 1, 0)
        Me.TableLayoutPanel151.Controls.Add(Me.RBmay1, 2, 0)
        Me.TableLayoutPanel151.Controls.Add(Me.RBmay2, 3, 0)
        Me.TableLayoutPanel151.Controls.Add(Me.RBmay3, 4, 0)
        Me.TableLayoutPanel151.Controls.Add(Me.RBmay4, 5, 0)
        Me.TableLayoutPanel151.Controls.Add(Me.RBmay5, 6, 0)
        Me.TableLayoutPanel151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel151.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel151.Name = "TableLayoutPanel151"
        Me.TableLayoutPanel151.RowCount = 1
        Me.TableLayoutPanel151.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'LabelMaya1
        '
        Me.LabelMaya1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMaya1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMaya1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMaya1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMaya1.Name = "LabelMaya1"
        Me.LabelMaya1.Text = "書式"
        Me.LabelMaya1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel252
        '
        Me.TableLayoutPanel252.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel252.ColumnCount = 1
        Me.TableLayoutPanel252.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel252.Controls.Add(Me.ButtonOldPercian, 0, 0)
        Me.TableLayoutPanel252.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel252.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel252.Name = "TableLayoutPanel252"
        Me.TableLayoutPanel252.RowCount = 1
        Me.TableLayoutPanel252.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'TableLayoutPanel230
        '
        Me.TableLayoutPanel230.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel230.ColumnCount = 3
        Me.TableLayoutPanel230.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel230.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel230.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel230.Controls.Add(Me.ButtonBrahmis, 0, 0)
        Me.TableLayoutPanel230.Controls.Add(Me.TableLayoutPanel196, 2, 0)
        Me.TableLayoutPanel230.Controls.Add(Me.LabelBrahmi, 0, 1)
        Me.TableLayoutPanel230.Controls.Add(Me.TableLayoutPanel236, 1, 1)
        Me.TableLayoutPanel230.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel230.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel230.Name = "TableLayoutPanel230"
        Me.TableLayoutPanel230.RowCount = 2
        Me.TableLayoutPanel230.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel230.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel230.SetColumnSpan(Me.ButtonBrahmis, 2)
        Me.TableLayoutPanel230.SetColumnSpan(Me.TableLayoutPanel236, 2)
        '
        'TableLayoutPanel196
        '
        Me.TableLayoutPanel196.ColumnCount = 1
        Me.TableLayoutPanel196.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel196.Controls.Add(Me.CbxBrahmi, 0, 0)
        Me.TableLayoutPanel196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel196.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel196.Name = "TableLayoutPanel196"
        Me.TableLayoutPanel196.RowCount = 1
        Me.TableLayoutPanel196.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'CbxBrahmi
        '
        Me.CbxBrahmi.AutoSize = True
        Me.CbxBrahmi.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxBrahmi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxBrahmi.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxBrahmi.Name = "CbxBrahmi"
        Me.CbxBrahmi.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxBrahmi.Text = "　"
        Me.CbxBrahmi.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel236
        '
        Me.TableLayoutPanel236.ColumnCount = 4
        Me.TableLayoutPanel236.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel236.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel236.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel236.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel236.Controls.Add(Me.RBbh00, 0, 0)
        Me.TableLayoutPanel236.Controls.Add(Me.RBbh01, 1, 0)
        Me.TableLayoutPanel236.Controls.Add(Me.RBbh10, 2, 0)
        Me.TableLayoutPanel236.Controls.Add(Me.RBbh11, 3, 0)
        Me.TableLayoutPanel236.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel236.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel236.Name = "TableLayoutPanel236"
        Me.TableLayoutPanel236.RowCount = 1
        Me.TableLayoutPanel236.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'LabelBrahmi
        '
        Me.LabelBrahmi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBrahmi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBrahmi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBrahmi.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBrahmi.Name = "LabelBrahmi"
        Me.LabelBrahmi.Text = "書式"
        Me.LabelBrahmi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonBrahmis
        '
        Me.ButtonBrahmis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBrahmis.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBrahmis.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBrahmis.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBrahmis.Name = "ButtonBrahmis"
        Me.ButtonBrahmis.Text = "ブラーフミー数字　Brahmi"
        Me.ButtonBrahmis.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel237
        '
        Me.TableLayoutPanel237.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel237.ColumnCount = 6
        Me.TableLayoutPanel237.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel237.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel237.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel237.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel237.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel237.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel237.Controls.Add(Me.ButtonLevantines, 0, 0)
        Me.TableLayoutPanel237.Controls.Add(Me.TableLayoutPanel111, 5, 0)
        Me.TableLayoutPanel237.Controls.Add(Me.LabelLevantines1, 0, 1)
        Me.TableLayoutPanel237.Controls.Add(Me.TableLayoutPanel239, 1, 1)
        Me.TableLayoutPanel237.Controls.Add(Me.LabelLevantines2, 0, 2)
        Me.TableLayoutPanel237.Controls.Add(Me.TableLayoutPanel260, 1, 2)
        Me.TableLayoutPanel237.Controls.Add(Me.LabelLevantines3, 2, 2)
        Me.TableLayoutPanel237.Controls.Add(Me.TableLayoutPanel261, 3, 2)
        Me.TableLayoutPanel237.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel237.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel237.Name = "TableLayoutPanel237"
        Me.TableLayoutPanel237.RowCount = 3
        Me.TableLayoutPanel237.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel237.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel237.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel237.SetColumnSpan(Me.ButtonLevantines, 5)
        Me.TableLayoutPanel237.SetColumnSpan(Me.TableLayoutPanel239, 5)
        Me.TableLayoutPanel237.SetColumnSpan(Me.TableLayoutPanel261, 3)
        '
        'LabelLevantines3
        '
        Me.LabelLevantines3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLevantines3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLevantines3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelLevantines3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelLevantines3.Name = "LabelLevantines3"
        Me.LabelLevantines3.Text = "記号"
        Me.LabelLevantines3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel260
        '
        Me.TableLayoutPanel260.ColumnCount = 4
        Me.TableLayoutPanel260.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel260.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel260.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel260.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel260.Controls.Add(Me.RBlvX0, 0, 0)
        Me.TableLayoutPanel260.Controls.Add(Me.RBlvX1, 1, 0)
        Me.TableLayoutPanel260.Controls.Add(Me.RBlvX2, 2, 0)
        Me.TableLayoutPanel260.Controls.Add(Me.RBlvX3, 3, 0)
        Me.TableLayoutPanel260.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel260.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel260.Name = "TableLayoutPanel260"
        Me.TableLayoutPanel260.RowCount = 1
        Me.TableLayoutPanel260.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'RBlvX3
        '
        Me.RBlvX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlvX3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlvX3.Name = "RBlvX3"
        Me.RBlvX3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBlvX3.Text = "D"
        Me.RBlvX3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBlvX3.UseVisualStyleBackColor = False
        '
        'RBlvX1
        '
        Me.RBlvX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlvX1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlvX1.Name = "RBlvX1"
        Me.RBlvX1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBlvX1.Text = "B"
        Me.RBlvX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBlvX1.UseVisualStyleBackColor = False
        '
        'RBlvX2
        '
        Me.RBlvX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlvX2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlvX2.Name = "RBlvX2"
        Me.RBlvX2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBlvX2.Text = "C"
        Me.RBlvX2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBlvX2.UseVisualStyleBackColor = False
        '
        'RBlvX0
        '
        Me.RBlvX0.Checked = True
        Me.RBlvX0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlvX0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlvX0.Name = "RBlvX0"
        Me.RBlvX0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBlvX0.TabStop = True
        Me.RBlvX0.Text = "A"
        Me.RBlvX0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBlvX0.UseVisualStyleBackColor = False
        '
        'LabelLevantines2
        '
        Me.LabelLevantines2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLevantines2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLevantines2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelLevantines2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelLevantines2.Name = "LabelLevantines2"
        Me.LabelLevantines2.Text = "書式"
        Me.LabelLevantines2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel239
        '
        Me.TableLayoutPanel239.ColumnCount = 10
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv00, 0, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv10, 1, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv20, 2, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv30, 3, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv40, 4, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv50, 5, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv60, 6, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv70, 7, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv80, 8, 0)
        Me.TableLayoutPanel239.Controls.Add(Me.RBlv90, 9, 0)
        Me.TableLayoutPanel239.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel239.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel239.Name = "TableLayoutPanel239"
        Me.TableLayoutPanel239.RowCount = 1
        Me.TableLayoutPanel239.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'LabelLevantines1
        '
        Me.LabelLevantines1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLevantines1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLevantines1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelLevantines1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelLevantines1.Name = "LabelLevantines1"
        Me.LabelLevantines1.Text = "種類"
        Me.LabelLevantines1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel111
        '
        Me.TableLayoutPanel111.ColumnCount = 1
        Me.TableLayoutPanel111.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel111.Controls.Add(Me.CbxLevantines1, 0, 0)
        Me.TableLayoutPanel111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel111.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel111.Name = "TableLayoutPanel111"
        Me.TableLayoutPanel111.RowCount = 1
        Me.TableLayoutPanel111.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'CbxLevantines1
        '
        Me.CbxLevantines1.AutoSize = True
        Me.CbxLevantines1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxLevantines1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxLevantines1.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxLevantines1.Name = "CbxLevantines1"
        Me.CbxLevantines1.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxLevantines1.Text = "　"
        Me.CbxLevantines1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel261
        '
        Me.TableLayoutPanel261.ColumnCount = 2
        Me.TableLayoutPanel261.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel261.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel261.Controls.Add(Me.CbxLevantines2, 0, 0)
        Me.TableLayoutPanel261.Controls.Add(Me.CbxLevantines3, 1, 0)
        Me.TableLayoutPanel261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel261.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel261.Name = "TableLayoutPanel261"
        Me.TableLayoutPanel261.RowCount = 1
        Me.TableLayoutPanel261.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'CbxLevantines3
        '
        Me.CbxLevantines3.AutoSize = True
        Me.CbxLevantines3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxLevantines3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxLevantines3.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxLevantines3.Name = "CbxLevantines3"
        Me.CbxLevantines3.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxLevantines3.Text = "　"
        Me.CbxLevantines3.UseVisualStyleBackColor = False
        '
        'CbxLevantines2
        '
        Me.CbxLevantines2.AutoSize = True
        Me.CbxLevantines2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxLevantines2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxLevantines2.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxLevantines2.Name = "CbxLevantines2"
        Me.CbxLevantines2.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxLevantines2.Text = "　"
        Me.CbxLevantines2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel175
        '
        Me.TableLayoutPanel175.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel175.ColumnCount = 3
        Me.TableLayoutPanel175.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel175.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel175.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel175.Controls.Add(Me.ButtonCountingRodsNum, 0, 0)
        Me.TableLayoutPanel175.Controls.Add(Me.TableLayoutPanel140, 2, 0)
        Me.TableLayoutPanel175.Controls.Add(Me.LabelCountingRodsNum1, 0, 1)
        Me.TableLayoutPanel175.Controls.Add(Me.TableLayoutPanel176, 1, 1)
        Me.TableLayoutPanel175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel175.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel175.Name = "TableLayoutPanel175"
        Me.TableLayoutPanel175.RowCount = 2
        Me.TableLayoutPanel175.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel175.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel175.SetColumnSpan(Me.TableLayoutPanel176, 2)
        '
        'TableLayoutPanel176
        '
        Me.TableLayoutPanel176.ColumnCount = 4
        Me.TableLayoutPanel176.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel176.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel176.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel176.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel176.Controls.Add(Me.RBcrd0, 0, 0)
        Me.TableLayoutPanel176.Controls.Add(Me.RBcrd1, 1, 0)
        Me.TableLayoutPanel176.Controls.Add(Me.RBcrd2, 2, 0)
        Me.TableLayoutPanel176.Controls.Add(Me.RBcrd3, 3, 0)
        Me.TableLayoutPanel176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel176.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel176.Name = "TableLayoutPanel176"
        Me.TableLayoutPanel176.RowCount = 1
        Me.TableLayoutPanel176.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'RBcrd3
        '
        Me.RBcrd3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcrd3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcrd3.Name = "RBcrd3"
        Me.RBcrd3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcrd3.Text = "D"
        Me.RBcrd3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcrd3.UseVisualStyleBackColor = False
        '
        'RBcrd1
        '
        Me.RBcrd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcrd1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcrd1.Name = "RBcrd1"
        Me.RBcrd1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcrd1.Text = "B"
        Me.RBcrd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcrd1.UseVisualStyleBackColor = False
        '
        'RBcrd0
        '
        Me.RBcrd0.Checked = True
        Me.RBcrd0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcrd0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcrd0.Name = "RBcrd0"
        Me.RBcrd0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcrd0.TabStop = True
        Me.RBcrd0.Text = "A"
        Me.RBcrd0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcrd0.UseVisualStyleBackColor = False
        '
        'RBcrd2
        '
        Me.RBcrd2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcrd2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcrd2.Name = "RBcrd2"
        Me.RBcrd2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcrd2.Text = "C"
        Me.RBcrd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcrd2.UseVisualStyleBackColor = False
        '
        'LabelCountingRodsNum1
        '
        Me.LabelCountingRodsNum1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCountingRodsNum1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCountingRodsNum1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCountingRodsNum1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCountingRodsNum1.Name = "LabelCountingRodsNum1"
        Me.LabelCountingRodsNum1.Text = "書式"
        Me.LabelCountingRodsNum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel140
        '
        Me.TableLayoutPanel140.ColumnCount = 1
        Me.TableLayoutPanel140.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel140.Controls.Add(Me.CbxCountingRods, 0, 0)
        Me.TableLayoutPanel140.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
