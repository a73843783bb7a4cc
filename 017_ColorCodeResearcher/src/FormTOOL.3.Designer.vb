Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(362, 74)
        Me.TableLayoutPanel23.TabIndex = 15
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 1
        Me.TableLayoutPanel23.SetColumnSpan(Me.TableLayoutPanel25, 2)
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.rbYPbPr_02, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.rbYPbPr_01, 0, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 2
        Me.TableLayoutPanel23.SetRowSpan(Me.TableLayoutPanel25, 3)
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(38, 72)
        Me.TableLayoutPanel25.TabIndex = 60
        '
        'TrackBarYPbPr_r
        '
        Me.TrackBarYPbPr_r.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYPbPr_r.LargeChange = 1
        Me.TrackBarYPbPr_r.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarYPbPr_r.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYPbPr_r.Maximum = 100
        Me.TrackBarYPbPr_r.Name = "TrackBarYPbPr_r"
        Me.TrackBarYPbPr_r.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarYPbPr_r.TabIndex = 54
        Me.TrackBarYPbPr_r.TabStop = False
        Me.TrackBarYPbPr_r.TickFrequency = 25
        Me.TrackBarYPbPr_r.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarYPbPr_b
        '
        Me.TrackBarYPbPr_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYPbPr_b.LargeChange = 1
        Me.TrackBarYPbPr_b.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarYPbPr_b.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYPbPr_b.Maximum = 100
        Me.TrackBarYPbPr_b.Name = "TrackBarYPbPr_b"
        Me.TrackBarYPbPr_b.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarYPbPr_b.TabIndex = 53
        Me.TrackBarYPbPr_b.TabStop = False
        Me.TrackBarYPbPr_b.TickFrequency = 25
        Me.TrackBarYPbPr_b.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownYPbPr_Y
        '
        Me.NumericUpDownYPbPr_Y.DecimalPlaces = 2
        Me.NumericUpDownYPbPr_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYPbPr_Y.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYPbPr_Y.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownYPbPr_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYPbPr_Y.Name = "NumericUpDownYPbPr_Y"
        Me.NumericUpDownYPbPr_Y.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYPbPr_Y.TabIndex = 42
        Me.NumericUpDownYPbPr_Y.TabStop = False
        Me.NumericUpDownYPbPr_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownYPbPr_b
        '
        Me.NumericUpDownYPbPr_b.DecimalPlaces = 2
        Me.NumericUpDownYPbPr_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYPbPr_b.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYPbPr_b.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownYPbPr_b.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYPbPr_b.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownYPbPr_b.Name = "NumericUpDownYPbPr_b"
        Me.NumericUpDownYPbPr_b.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYPbPr_b.TabIndex = 43
        Me.NumericUpDownYPbPr_b.TabStop = False
        Me.NumericUpDownYPbPr_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownYPbPr_r
        '
        Me.NumericUpDownYPbPr_r.DecimalPlaces = 2
        Me.NumericUpDownYPbPr_r.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYPbPr_r.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYPbPr_r.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownYPbPr_r.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYPbPr_r.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownYPbPr_r.Name = "NumericUpDownYPbPr_r"
        Me.NumericUpDownYPbPr_r.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYPbPr_r.TabIndex = 44
        Me.NumericUpDownYPbPr_r.TabStop = False
        Me.NumericUpDownYPbPr_r.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarYPbPr_Y
        '
        Me.TrackBarYPbPr_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYPbPr_Y.LargeChange = 1
        Me.TrackBarYPbPr_Y.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarYPbPr_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYPbPr_Y.Maximum = 100
        Me.TrackBarYPbPr_Y.Name = "TrackBarYPbPr_Y"
        Me.TrackBarYPbPr_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarYPbPr_Y.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarYPbPr_Y.TabIndex = 52
        Me.TrackBarYPbPr_Y.TabStop = False
        Me.TrackBarYPbPr_Y.TickFrequency = 25
        Me.TrackBarYPbPr_Y.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel21.ColumnCount = 5
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.TableLayoutPanel22, 3, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelYCbCr_r, 0, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelYCbCr_b, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.TrackBarYCbCr_r, 2, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.TrackBarYCbCr_b, 2, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.NumericUpDownYCbCr_Y, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.NumericUpDownYCbCr_b, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.NumericUpDownYCbCr_r, 1, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.TrackBarYCbCr_Y, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.LabelYCbCr_Y, 0, 0)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(34, 850)
        Me.TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 3
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(362, 74)
        Me.TableLayoutPanel21.TabIndex = 14
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 1
        Me.TableLayoutPanel21.SetColumnSpan(Me.TableLayoutPanel22, 2)
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.rbYCbCr_02, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.rbYCbCr_01, 0, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel21.SetRowSpan(Me.TableLayoutPanel22, 3)
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(38, 72)
        Me.TableLayoutPanel22.TabIndex = 60
        '
        'TrackBarYCbCr_r
        '
        Me.TrackBarYCbCr_r.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYCbCr_r.LargeChange = 1
        Me.TrackBarYCbCr_r.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarYCbCr_r.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYCbCr_r.Maximum = 100
        Me.TrackBarYCbCr_r.Name = "TrackBarYCbCr_r"
        Me.TrackBarYCbCr_r.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarYCbCr_r.TabIndex = 54
        Me.TrackBarYCbCr_r.TabStop = False
        Me.TrackBarYCbCr_r.TickFrequency = 25
        Me.TrackBarYCbCr_r.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarYCbCr_b
        '
        Me.TrackBarYCbCr_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYCbCr_b.LargeChange = 1
        Me.TrackBarYCbCr_b.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarYCbCr_b.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYCbCr_b.Maximum = 100
        Me.TrackBarYCbCr_b.Name = "TrackBarYCbCr_b"
        Me.TrackBarYCbCr_b.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarYCbCr_b.TabIndex = 53
        Me.TrackBarYCbCr_b.TabStop = False
        Me.TrackBarYCbCr_b.TickFrequency = 25
        Me.TrackBarYCbCr_b.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownYCbCr_Y
        '
        Me.NumericUpDownYCbCr_Y.DecimalPlaces = 2
        Me.NumericUpDownYCbCr_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYCbCr_Y.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYCbCr_Y.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownYCbCr_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYCbCr_Y.Name = "NumericUpDownYCbCr_Y"
        Me.NumericUpDownYCbCr_Y.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYCbCr_Y.TabIndex = 42
        Me.NumericUpDownYCbCr_Y.TabStop = False
        Me.NumericUpDownYCbCr_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownYCbCr_b
        '
        Me.NumericUpDownYCbCr_b.DecimalPlaces = 2
        Me.NumericUpDownYCbCr_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYCbCr_b.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYCbCr_b.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownYCbCr_b.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYCbCr_b.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownYCbCr_b.Name = "NumericUpDownYCbCr_b"
        Me.NumericUpDownYCbCr_b.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYCbCr_b.TabIndex = 43
        Me.NumericUpDownYCbCr_b.TabStop = False
        Me.NumericUpDownYCbCr_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownYCbCr_r
        '
        Me.NumericUpDownYCbCr_r.DecimalPlaces = 2
        Me.NumericUpDownYCbCr_r.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYCbCr_r.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYCbCr_r.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownYCbCr_r.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYCbCr_r.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownYCbCr_r.Name = "NumericUpDownYCbCr_r"
        Me.NumericUpDownYCbCr_r.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYCbCr_r.TabIndex = 44
        Me.NumericUpDownYCbCr_r.TabStop = False
        Me.NumericUpDownYCbCr_r.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarYCbCr_Y
        '
        Me.TrackBarYCbCr_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYCbCr_Y.LargeChange = 1
        Me.TrackBarYCbCr_Y.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarYCbCr_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYCbCr_Y.Maximum = 100
        Me.TrackBarYCbCr_Y.Name = "TrackBarYCbCr_Y"
        Me.TrackBarYCbCr_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarYCbCr_Y.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarYCbCr_Y.TabIndex = 52
        Me.TrackBarYCbCr_Y.TabStop = False
        Me.TrackBarYCbCr_Y.TickFrequency = 25
        Me.TrackBarYCbCr_Y.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel19.ColumnCount = 5
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.TableLayoutPanel20, 3, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.LabelYUV_V, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.LabelYUV_U, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.TrackBarYUV_V, 2, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.TrackBarYUV_U, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.NumericUpDownYUV_Y, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.NumericUpDownYUV_U, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.NumericUpDownYUV_V, 1, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.TrackBarYUV_Y, 2, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.LabelYUV_Y, 0, 0)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(34, 763)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 3
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(362, 74)
        Me.TableLayoutPanel19.TabIndex = 13
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel19.SetColumnSpan(Me.TableLayoutPanel20, 2)
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.rbYUV_02, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.rbYUV_01, 0, 0)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel19.SetRowSpan(Me.TableLayoutPanel20, 3)
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(38, 72)
        Me.TableLayoutPanel20.TabIndex = 60
        '
        'TrackBarYUV_V
        '
        Me.TrackBarYUV_V.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYUV_V.LargeChange = 1
        Me.TrackBarYUV_V.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarYUV_V.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYUV_V.Maximum = 100
        Me.TrackBarYUV_V.Name = "TrackBarYUV_V"
        Me.TrackBarYUV_V.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarYUV_V.TabIndex = 54
        Me.TrackBarYUV_V.TabStop = False
        Me.TrackBarYUV_V.TickFrequency = 25
        Me.TrackBarYUV_V.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarYUV_U
        '
        Me.TrackBarYUV_U.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYUV_U.LargeChange = 1
        Me.TrackBarYUV_U.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarYUV_U.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYUV_U.Maximum = 100
        Me.TrackBarYUV_U.Name = "TrackBarYUV_U"
        Me.TrackBarYUV_U.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarYUV_U.TabIndex = 53
        Me.TrackBarYUV_U.TabStop = False
        Me.TrackBarYUV_U.TickFrequency = 25
        Me.TrackBarYUV_U.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownYUV_Y
        '
        Me.NumericUpDownYUV_Y.DecimalPlaces = 2
        Me.NumericUpDownYUV_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYUV_Y.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYUV_Y.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownYUV_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYUV_Y.Name = "NumericUpDownYUV_Y"
        Me.NumericUpDownYUV_Y.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYUV_Y.TabIndex = 42
        Me.NumericUpDownYUV_Y.TabStop = False
        Me.NumericUpDownYUV_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownYUV_U
        '
        Me.NumericUpDownYUV_U.DecimalPlaces = 2
        Me.NumericUpDownYUV_U.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYUV_U.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYUV_U.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownYUV_U.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYUV_U.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownYUV_U.Name = "NumericUpDownYUV_U"
        Me.NumericUpDownYUV_U.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYUV_U.TabIndex = 43
        Me.NumericUpDownYUV_U.TabStop = False
        Me.NumericUpDownYUV_U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownYUV_V
        '
        Me.NumericUpDownYUV_V.DecimalPlaces = 2
        Me.NumericUpDownYUV_V.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownYUV_V.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownYUV_V.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownYUV_V.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownYUV_V.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownYUV_V.Name = "NumericUpDownYUV_V"
        Me.NumericUpDownYUV_V.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownYUV_V.TabIndex = 44
        Me.NumericUpDownYUV_V.TabStop = False
        Me.NumericUpDownYUV_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarYUV_Y
        '
        Me.TrackBarYUV_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarYUV_Y.LargeChange = 1
        Me.TrackBarYUV_Y.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarYUV_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarYUV_Y.Maximum = 100
        Me.TrackBarYUV_Y.Name = "TrackBarYUV_Y"
        Me.TrackBarYUV_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarYUV_Y.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarYUV_Y.TabIndex = 52
        Me.TrackBarYUV_Y.TabStop = False
        Me.TrackBarYUV_Y.TickFrequency = 25
        Me.TrackBarYUV_Y.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel28.ColumnCount = 5
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.TableLayoutPanel16, 3, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelLab_b, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelLab_a, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.TrackBarLab_b, 2, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.TrackBarLab_a, 2, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.NumericUpDownLab_L, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.NumericUpDownLab_a, 1, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.NumericUpDownLab_b, 1, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.TrackBarLab_L, 2, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelLab_L, 0, 0)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(34, 640)
        Me.TableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 3
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(362, 74)
        Me.TableLayoutPanel28.TabIndex = 12
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel28.SetColumnSpan(Me.TableLayoutPanel16, 2)
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.rbLab_02, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.rbLab_01, 0, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel28.SetRowSpan(Me.TableLayoutPanel16, 3)
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(38, 72)
        Me.TableLayoutPanel16.TabIndex = 61
        '
        'TrackBarLab_b
        '
        Me.TrackBarLab_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarLab_b.LargeChange = 1
        Me.TrackBarLab_b.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarLab_b.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarLab_b.Maximum = 100
        Me.TrackBarLab_b.Name = "TrackBarLab_b"
        Me.TrackBarLab_b.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarLab_b.TabIndex = 54
        Me.TrackBarLab_b.TabStop = False
        Me.TrackBarLab_b.TickFrequency = 25
        Me.TrackBarLab_b.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarLab_a
        '
        Me.TrackBarLab_a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarLab_a.LargeChange = 1
        Me.TrackBarLab_a.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarLab_a.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarLab_a.Maximum = 100
        Me.TrackBarLab_a.Name = "TrackBarLab_a"
        Me.TrackBarLab_a.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarLab_a.TabIndex = 53
        Me.TrackBarLab_a.TabStop = False
        Me.TrackBarLab_a.TickFrequency = 25
        Me.TrackBarLab_a.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownLab_L
        '
        Me.NumericUpDownLab_L.DecimalPlaces = 2
        Me.NumericUpDownLab_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownLab_L.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownLab_L.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownLab_L.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownLab_L.Name = "NumericUpDownLab_L"
        Me.NumericUpDownLab_L.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownLab_L.TabIndex = 42
        Me.NumericUpDownLab_L.TabStop = False
        Me.NumericUpDownLab_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownLab_a
        '
        Me.NumericUpDownLab_a.DecimalPlaces = 2
        Me.NumericUpDownLab_a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownLab_a.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownLab_a.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownLab_a.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownLab_a.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownLab_a.Name = "NumericUpDownLab_a"
        Me.NumericUpDownLab_a.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownLab_a.TabIndex = 43
        Me.NumericUpDownLab_a.TabStop = False
        Me.NumericUpDownLab_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownLab_b
        '
        Me.NumericUpDownLab_b.DecimalPlaces = 2
        Me.NumericUpDownLab_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownLab_b.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownLab_b.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownLab_b.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownLab_b.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownLab_b.Name = "NumericUpDownLab_b"
        Me.NumericUpDownLab_b.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownLab_b.TabIndex = 44
        Me.NumericUpDownLab_b.TabStop = False
        Me.NumericUpDownLab_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarLab_L
        '
        Me.TrackBarLab_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarLab_L.LargeChange = 1
        Me.TrackBarLab_L.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarLab_L.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarLab_L.Maximum = 100
        Me.TrackBarLab_L.Name = "TrackBarLab_L"
        Me.TrackBarLab_L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarLab_L.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarLab_L.TabIndex = 52
        Me.TrackBarLab_L.TabStop = False
        Me.TrackBarLab_L.TickFrequency = 25
        Me.TrackBarLab_L.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel24.ColumnCount = 5
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.TableLayoutPanel27, 3, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelXYZ_Z, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelXYZ_Y, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.TrackBarXYZ_Z, 2, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.TrackBarXYZ_Y, 2, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.NumericUpDownXYZ_X, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.NumericUpDownXYZ_Y, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.NumericUpDownXYZ_Z, 1, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.TrackBarXYZ_X, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelXYZ_X, 0, 0)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(34, 554)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 3
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(362, 74)
        Me.TableLayoutPanel24.TabIndex = 11
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 1
        Me.TableLayoutPanel24.SetColumnSpan(Me.TableLayoutPanel27, 2)
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.rbXYZ_02, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.rbXYZ_01, 0, 0)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 2
        Me.TableLayoutPanel24.SetRowSpan(Me.TableLayoutPanel27, 3)
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(38, 72)
        Me.TableLayoutPanel27.TabIndex = 60
        '
        'TrackBarXYZ_Z
        '
        Me.TrackBarXYZ_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarXYZ_Z.LargeChange = 1
        Me.TrackBarXYZ_Z.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarXYZ_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarXYZ_Z.Maximum = 100
        Me.TrackBarXYZ_Z.Name = "TrackBarXYZ_Z"
        Me.TrackBarXYZ_Z.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarXYZ_Z.TabIndex = 54
        Me.TrackBarXYZ_Z.TabStop = False
        Me.TrackBarXYZ_Z.TickFrequency = 25
        Me.TrackBarXYZ_Z.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarXYZ_Y
        '
        Me.TrackBarXYZ_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarXYZ_Y.LargeChange = 1
        Me.TrackBarXYZ_Y.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarXYZ_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarXYZ_Y.Maximum = 100
        Me.TrackBarXYZ_Y.Name = "TrackBarXYZ_Y"
        Me.TrackBarXYZ_Y.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarXYZ_Y.TabIndex = 53
        Me.TrackBarXYZ_Y.TabStop = False
        Me.TrackBarXYZ_Y.TickFrequency = 25
        Me.TrackBarXYZ_Y.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownXYZ_X
        '
        Me.NumericUpDownXYZ_X.DecimalPlaces = 2
        Me.NumericUpDownXYZ_X.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownXYZ_X.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownXYZ_X.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownXYZ_X.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownXYZ_X.Name = "NumericUpDownXYZ_X"
        Me.NumericUpDownXYZ_X.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownXYZ_X.TabIndex = 42
        Me.NumericUpDownXYZ_X.TabStop = False
        Me.NumericUpDownXYZ_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownXYZ_Y
        '
        Me.NumericUpDownXYZ_Y.DecimalPlaces = 2
        Me.NumericUpDownXYZ_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownXYZ_Y.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownXYZ_Y.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownXYZ_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownXYZ_Y.Name = "NumericUpDownXYZ_Y"
        Me.NumericUpDownXYZ_Y.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownXYZ_Y.TabIndex = 43
        Me.NumericUpDownXYZ_Y.TabStop = False
        Me.NumericUpDownXYZ_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownXYZ_Z
        '
        Me.NumericUpDownXYZ_Z.DecimalPlaces = 2
        Me.NumericUpDownXYZ_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownXYZ_Z.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownXYZ_Z.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownXYZ_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownXYZ_Z.Name = "NumericUpDownXYZ_Z"
        Me.NumericUpDownXYZ_Z.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownXYZ_Z.TabIndex = 44
        Me.NumericUpDownXYZ_Z.TabStop = False
        Me.NumericUpDownXYZ_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarXYZ_X
        '
        Me.TrackBarXYZ_X.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarXYZ_X.LargeChange = 1
        Me.TrackBarXYZ_X.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarXYZ_X.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarXYZ_X.Maximum = 100
        Me.TrackBarXYZ_X.Name = "TrackBarXYZ_X"
        Me.TrackBarXYZ_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarXYZ_X.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarXYZ_X.TabIndex = 52
        Me.TrackBarXYZ_X.TabStop = False
        Me.TrackBarXYZ_X.TickFrequency = 25
        Me.TrackBarXYZ_X.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Bx, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Gx, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Rx, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorB, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorG, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_R, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_G, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_B, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorR, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button_ColorTrackSync, 3, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(34, 19)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 3
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(345, 75)
        Me.TableLayoutPanel13.TabIndex = 2
        '
        'NumericUpDown_Bx
        '
        Me.NumericUpDown_Bx.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDown_Bx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Bx.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Bx.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_Bx.Hexadecimal = True
        Me.NumericUpDown_Bx.Location = New System.Drawing.Point(53, 50)
        Me.NumericUpDown_Bx.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_Bx.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Bx.Name = "NumericUpDown_Bx"
        Me.NumericUpDown_Bx.Size = New System.Drawing.Size(45, 23)
        Me.NumericUpDown_Bx.TabIndex = 65
        Me.NumericUpDown_Bx.TabStop = False
        Me.NumericUpDown_Bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_Gx
        '
        Me.NumericUpDown_Gx.BackColor = System.Drawing.Color.Green
        Me.NumericUpDown_Gx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Gx.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Gx.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_Gx.Hexadecimal = True
        Me.NumericUpDown_Gx.Location = New System.Drawing.Point(53, 25)
        Me.NumericUpDown_Gx.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_Gx.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Gx.Name = "NumericUpDown_Gx"
        Me.NumericUpDown_Gx.Size = New System.Drawing.Size(45, 23)
        Me.NumericUpDown_Gx.TabIndex = 64
        Me.NumericUpDown_Gx.TabStop = False
        Me.NumericUpDown_Gx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_Rx
        '
        Me.NumericUpDown_Rx.BackColor = System.Drawing.Color.Red
        Me.NumericUpDown_Rx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Rx.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Rx.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_Rx.Hexadecimal = True
        Me.NumericUpDown_Rx.Location = New System.Drawing.Point(53, 0)
        Me.NumericUpDown_Rx.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_Rx.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Rx.Name = "NumericUpDown_Rx"
        Me.NumericUpDown_Rx.Size = New System.Drawing.Size(45, 23)
        Me.NumericUpDown_Rx.TabIndex = 63
        Me.NumericUpDown_Rx.TabStop = False
        Me.NumericUpDown_Rx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBar_ColorB
        '
        Me.TrackBar_ColorB.BackColor = System.Drawing.Color.Blue
        Me.TrackBar_ColorB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorB.LargeChange = 1
        Me.TrackBar_ColorB.Location = New System.Drawing.Point(98, 50)
        Me.TrackBar_ColorB.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorB.Maximum = 255
        Me.TrackBar_ColorB.Name = "TrackBar_ColorB"
        Me.TrackBar_ColorB.Size = New System.Drawing.Size(224, 25)
        Me.TrackBar_ColorB.TabIndex = 54
        Me.TrackBar_ColorB.TabStop = False
        Me.TrackBar_ColorB.TickFrequency = 64
        Me.TrackBar_ColorB.TickStyle = System.Windows.Forms.TickStyle.TopLeft
    End Sub

End Class
