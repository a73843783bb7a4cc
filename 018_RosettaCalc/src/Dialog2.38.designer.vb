Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: Do not modify this file with the code editor. Use the Visual Form Designer to make changes.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart46()
        '
        'LBxL081
        '
        Me.LBxL081.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL081.Location = New System.Drawing.Point(167, 547)
        Me.LBxL081.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL081.Name = "LBxL081"
        Me.LBxL081.Size = New System.Drawing.Size(22, 20)
        Me.LBxL081.TabIndex = 224
        Me.LBxL081.Text = "๑"
        Me.LBxL081.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL082
        '
        Me.LBxL082.AutoSize = True
        Me.LBxL082.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL082.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL082.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL082.Location = New System.Drawing.Point(190, 547)
        Me.LBxL082.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL082.Name = "LBxL082"
        Me.LBxL082.Size = New System.Drawing.Size(22, 20)
        Me.LBxL082.TabIndex = 223
        Me.LBxL082.Text = "๒"
        Me.LBxL082.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL083
        '
        Me.LBxL083.AutoSize = True
        Me.LBxL083.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL083.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL083.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL083.Location = New System.Drawing.Point(213, 547)
        Me.LBxL083.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL083.Name = "LBxL083"
        Me.LBxL083.Size = New System.Drawing.Size(22, 20)
        Me.LBxL083.TabIndex = 222
        Me.LBxL083.Text = "๓"
        Me.LBxL083.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL084
        '
        Me.LBxL084.AutoSize = True
        Me.LBxL084.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL084.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL084.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL084.Location = New System.Drawing.Point(236, 547)
        Me.LBxL084.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL084.Name = "LBxL084"
        Me.LBxL084.Size = New System.Drawing.Size(22, 20)
        Me.LBxL084.TabIndex = 221
        Me.LBxL084.Text = "๔"
        Me.LBxL084.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL085
        '
        Me.LBxL085.AutoSize = True
        Me.LBxL085.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL085.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL085.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL085.Location = New System.Drawing.Point(259, 547)
        Me.LBxL085.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL085.Name = "LBxL085"
        Me.LBxL085.Size = New System.Drawing.Size(22, 20)
        Me.LBxL085.TabIndex = 220
        Me.LBxL085.Text = "๕"
        Me.LBxL085.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL086
        '
        Me.LBxL086.AutoSize = True
        Me.LBxL086.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL086.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL086.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL086.Location = New System.Drawing.Point(282, 547)
        Me.LBxL086.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL086.Name = "LBxL086"
        Me.LBxL086.Size = New System.Drawing.Size(22, 20)
        Me.LBxL086.TabIndex = 219
        Me.LBxL086.Text = "๖"
        Me.LBxL086.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL087
        '
        Me.LBxL087.AutoSize = True
        Me.LBxL087.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL087.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL087.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL087.Location = New System.Drawing.Point(305, 547)
        Me.LBxL087.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL087.Name = "LBxL087"
        Me.LBxL087.Size = New System.Drawing.Size(22, 20)
        Me.LBxL087.TabIndex = 218
        Me.LBxL087.Text = "๗"
        Me.LBxL087.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL088
        '
        Me.LBxL088.AutoSize = True
        Me.LBxL088.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL088.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL088.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL088.Location = New System.Drawing.Point(328, 547)
        Me.LBxL088.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL088.Name = "LBxL088"
        Me.LBxL088.Size = New System.Drawing.Size(22, 20)
        Me.LBxL088.TabIndex = 217
        Me.LBxL088.Text = "๘"
        Me.LBxL088.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL089
        '
        Me.LBxL089.AutoSize = True
        Me.LBxL089.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL089.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL089.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL089.Location = New System.Drawing.Point(351, 547)
        Me.LBxL089.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL089.Name = "LBxL089"
        Me.LBxL089.Size = New System.Drawing.Size(22, 20)
        Me.LBxL089.TabIndex = 216
        Me.LBxL089.Text = "๙"
        Me.LBxL089.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL280
        '
        Me.LBxL280.AutoSize = True
        Me.LBxL280.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL280.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL280.Location = New System.Drawing.Point(144, 463)
        Me.LBxL280.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL280.Name = "LBxL280"
        Me.LBxL280.Size = New System.Drawing.Size(22, 20)
        Me.LBxL280.TabIndex = 215
        Me.LBxL280.Text = "᧐"
        Me.LBxL280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL281
        '
        Me.LBxL281.AutoSize = True
        Me.LBxL281.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL281.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL281.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL281.Location = New System.Drawing.Point(167, 463)
        Me.LBxL281.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL281.Name = "LBxL281"
        Me.LBxL281.Size = New System.Drawing.Size(22, 20)
        Me.LBxL281.TabIndex = 214
        Me.LBxL281.Text = "᧑"
        Me.LBxL281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL282
        '
        Me.LBxL282.AutoSize = True
        Me.LBxL282.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL282.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL282.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL282.Location = New System.Drawing.Point(190, 463)
        Me.LBxL282.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL282.Name = "LBxL282"
        Me.LBxL282.Size = New System.Drawing.Size(22, 20)
        Me.LBxL282.TabIndex = 213
        Me.LBxL282.Text = "᧒"
        Me.LBxL282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL283
        '
        Me.LBxL283.AutoSize = True
        Me.LBxL283.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL283.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL283.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL283.Location = New System.Drawing.Point(213, 463)
        Me.LBxL283.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL283.Name = "LBxL283"
        Me.LBxL283.Size = New System.Drawing.Size(22, 20)
        Me.LBxL283.TabIndex = 212
        Me.LBxL283.Text = "᧓"
        Me.LBxL283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL284
        '
        Me.LBxL284.AutoSize = True
        Me.LBxL284.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL284.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL284.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL284.Location = New System.Drawing.Point(236, 463)
        Me.LBxL284.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL284.Name = "LBxL284"
        Me.LBxL284.Size = New System.Drawing.Size(22, 20)
        Me.LBxL284.TabIndex = 211
        Me.LBxL284.Text = "᧔"
        Me.LBxL284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL285
        '
        Me.LBxL285.AutoSize = True
        Me.LBxL285.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL285.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL285.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL285.Location = New System.Drawing.Point(259, 463)
        Me.LBxL285.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL285.Name = "LBxL285"
        Me.LBxL285.Size = New System.Drawing.Size(22, 20)
        Me.LBxL285.TabIndex = 210
        Me.LBxL285.Text = "᧕"
        Me.LBxL285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL286
        '
        Me.LBxL286.AutoSize = True
        Me.LBxL286.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL286.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL286.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL286.Location = New System.Drawing.Point(282, 463)
        Me.LBxL286.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL286.Name = "LBxL286"
        Me.LBxL286.Size = New System.Drawing.Size(22, 20)
        Me.LBxL286.TabIndex = 209
        Me.LBxL286.Text = "᧖" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LBxL286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL287
        '
        Me.LBxL287.AutoSize = True
        Me.LBxL287.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL287.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL287.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL287.Location = New System.Drawing.Point(305, 463)
        Me.LBxL287.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL287.Name = "LBxL287"
        Me.LBxL287.Size = New System.Drawing.Size(22, 20)
        Me.LBxL287.TabIndex = 208
        Me.LBxL287.Text = "᧗"
        Me.LBxL287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL288
        '
        Me.LBxL288.AutoSize = True
        Me.LBxL288.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL288.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL288.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL288.Location = New System.Drawing.Point(328, 463)
        Me.LBxL288.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL288.Name = "LBxL288"
        Me.LBxL288.Size = New System.Drawing.Size(22, 20)
        Me.LBxL288.TabIndex = 207
        Me.LBxL288.Text = "᧘"
        Me.LBxL288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL289
        '
        Me.LBxL289.AutoSize = True
        Me.LBxL289.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL289.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL289.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL289.Location = New System.Drawing.Point(351, 463)
        Me.LBxL289.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL289.Name = "LBxL289"
        Me.LBxL289.Size = New System.Drawing.Size(22, 20)
        Me.LBxL289.TabIndex = 206
        Me.LBxL289.Text = "᧙"
        Me.LBxL289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL070
        '
        Me.LBxL070.AutoSize = True
        Me.LBxL070.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL070.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL070.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL070.Location = New System.Drawing.Point(144, 148)
        Me.LBxL070.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL070.Name = "LBxL070"
        Me.LBxL070.Size = New System.Drawing.Size(22, 20)
        Me.LBxL070.TabIndex = 205
        Me.LBxL070.Text = "੦"
        Me.LBxL070.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL071
        '
        Me.LBxL071.AutoSize = True
        Me.LBxL071.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL071.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL071.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL071.Location = New System.Drawing.Point(167, 148)
        Me.LBxL071.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL071.Name = "LBxL071"
        Me.LBxL071.Size = New System.Drawing.Size(22, 20)
        Me.LBxL071.TabIndex = 204
        Me.LBxL071.Text = "੧"
        Me.LBxL071.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL072
        '
        Me.LBxL072.AutoSize = True
        Me.LBxL072.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL072.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL072.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL072.Location = New System.Drawing.Point(190, 148)
        Me.LBxL072.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL072.Name = "LBxL072"
        Me.LBxL072.Size = New System.Drawing.Size(22, 20)
        Me.LBxL072.TabIndex = 203
        Me.LBxL072.Text = "੨"
        Me.LBxL072.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL073
        '
        Me.LBxL073.AutoSize = True
        Me.LBxL073.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL073.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL073.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL073.Location = New System.Drawing.Point(213, 148)
        Me.LBxL073.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL073.Name = "LBxL073"
        Me.LBxL073.Size = New System.Drawing.Size(22, 20)
        Me.LBxL073.TabIndex = 202
        Me.LBxL073.Text = "੩"
        Me.LBxL073.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL074
        '
        Me.LBxL074.AutoSize = True
        Me.LBxL074.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL074.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL074.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL074.Location = New System.Drawing.Point(236, 148)
        Me.LBxL074.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL074.Name = "LBxL074"
        Me.LBxL074.Size = New System.Drawing.Size(22, 20)
        Me.LBxL074.TabIndex = 201
        Me.LBxL074.Text = "੪"
        Me.LBxL074.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL075
        '
        Me.LBxL075.AutoSize = True
        Me.LBxL075.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL075.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL075.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL075.Location = New System.Drawing.Point(259, 148)
        Me.LBxL075.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL075.Name = "LBxL075"
        Me.LBxL075.Size = New System.Drawing.Size(22, 20)
        Me.LBxL075.TabIndex = 200
        Me.LBxL075.Text = "੫"
        Me.LBxL075.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL076
        '
        Me.LBxL076.AutoSize = True
        Me.LBxL076.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL076.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL076.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL076.Location = New System.Drawing.Point(282, 148)
        Me.LBxL076.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL076.Name = "LBxL076"
        Me.LBxL076.Size = New System.Drawing.Size(22, 20)
        Me.LBxL076.TabIndex = 199
        Me.LBxL076.Text = "੬"
        Me.LBxL076.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL077
        '
        Me.LBxL077.AutoSize = True
        Me.LBxL077.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL077.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL077.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL077.Location = New System.Drawing.Point(305, 148)
        Me.LBxL077.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL077.Name = "LBxL077"
        Me.LBxL077.Size = New System.Drawing.Size(22, 20)
        Me.LBxL077.TabIndex = 198
        Me.LBxL077.Text = "੭"
        Me.LBxL077.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL078
        '
        Me.LBxL078.AutoSize = True
        Me.LBxL078.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL078.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL078.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL078.Location = New System.Drawing.Point(328, 148)
        Me.LBxL078.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL078.Name = "LBxL078"
        Me.LBxL078.Size = New System.Drawing.Size(22, 20)
        Me.LBxL078.TabIndex = 197
        Me.LBxL078.Text = "੮"
        Me.LBxL078.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL079
        '
        Me.LBxL079.AutoSize = True
        Me.LBxL079.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL079.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL079.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL079.Location = New System.Drawing.Point(351, 148)
        Me.LBxL079.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL079.Name = "LBxL079"
        Me.LBxL079.Size = New System.Drawing.Size(22, 20)
        Me.LBxL079.TabIndex = 196
        Me.LBxL079.Text = "੯"
        Me.LBxL079.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL060
        '
        Me.LBxL060.AutoSize = True
        Me.LBxL060.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL060.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL060.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL060.Location = New System.Drawing.Point(144, 568)
        Me.LBxL060.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL060.Name = "LBxL060"
        Me.LBxL060.Size = New System.Drawing.Size(22, 20)
        Me.LBxL060.TabIndex = 195
        Me.LBxL060.Text = "០"
        Me.LBxL060.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL061
        '
        Me.LBxL061.AutoSize = True
        Me.LBxL061.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL061.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL061.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL061.Location = New System.Drawing.Point(167, 568)
        Me.LBxL061.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL061.Name = "LBxL061"
        Me.LBxL061.Size = New System.Drawing.Size(22, 20)
        Me.LBxL061.TabIndex = 194
        Me.LBxL061.Text = "១"
        Me.LBxL061.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL062
        '
        Me.LBxL062.AutoSize = True
        Me.LBxL062.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL062.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL062.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL062.Location = New System.Drawing.Point(190, 568)
        Me.LBxL062.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL062.Name = "LBxL062"
        Me.LBxL062.Size = New System.Drawing.Size(22, 20)
        Me.LBxL062.TabIndex = 193
        Me.LBxL062.Text = "២"
        Me.LBxL062.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL063
        '
        Me.LBxL063.AutoSize = True
        Me.LBxL063.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL063.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL063.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL063.Location = New System.Drawing.Point(213, 568)
        Me.LBxL063.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL063.Name = "LBxL063"
        Me.LBxL063.Size = New System.Drawing.Size(22, 20)
        Me.LBxL063.TabIndex = 192
        Me.LBxL063.Text = "៣"
        Me.LBxL063.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL064
        '
        Me.LBxL064.AutoSize = True
        Me.LBxL064.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL064.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL064.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL064.Location = New System.Drawing.Point(236, 568)
        Me.LBxL064.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL064.Name = "LBxL064"
        Me.LBxL064.Size = New System.Drawing.Size(22, 20)
        Me.LBxL064.TabIndex = 191
        Me.LBxL064.Text = "៤"
        Me.LBxL064.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL065
        '
        Me.LBxL065.AutoSize = True
        Me.LBxL065.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL065.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL065.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL065.Location = New System.Drawing.Point(259, 568)
        Me.LBxL065.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL065.Name = "LBxL065"
        Me.LBxL065.Size = New System.Drawing.Size(22, 20)
        Me.LBxL065.TabIndex = 190
        Me.LBxL065.Text = "៥"
        Me.LBxL065.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL066
        '
        Me.LBxL066.AutoSize = True
        Me.LBxL066.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL066.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL066.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL066.Location = New System.Drawing.Point(282, 568)
        Me.LBxL066.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL066.Name = "LBxL066"
        Me.LBxL066.Size = New System.Drawing.Size(22, 20)
        Me.LBxL066.TabIndex = 189
        Me.LBxL066.Text = "៦"
        Me.LBxL066.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL067
        '
        Me.LBxL067.AutoSize = True
        Me.LBxL067.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL067.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL067.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL067.Location = New System.Drawing.Point(305, 568)
        Me.LBxL067.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL067.Name = "LBxL067"
        Me.LBxL067.Size = New System.Drawing.Size(22, 20)
        Me.LBxL067.TabIndex = 188
        Me.LBxL067.Text = "៧"
        Me.LBxL067.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL068
        '
        Me.LBxL068.AutoSize = True
        Me.LBxL068.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL068.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL068.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL068.Location = New System.Drawing.Point(328, 568)
        Me.LBxL068.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL068.Name = "LBxL068"
        Me.LBxL068.Size = New System.Drawing.Size(22, 20)
        Me.LBxL068.TabIndex = 187
        Me.LBxL068.Text = "៨"
        Me.LBxL068.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL069
        '
        Me.LBxL069.AutoSize = True
        Me.LBxL069.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL069.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL069.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL069.Location = New System.Drawing.Point(351, 568)
        Me.LBxL069.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL069.Name = "LBxL069"
        Me.LBxL069.Size = New System.Drawing.Size(22, 20)
        Me.LBxL069.TabIndex = 186
        Me.LBxL069.Text = "៩"
        Me.LBxL069.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL050
        '
        Me.LBxL050.AutoSize = True
        Me.LBxL050.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL050.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL050.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL050.Location = New System.Drawing.Point(144, 169)
        Me.LBxL050.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL050.Name = "LBxL050"
        Me.LBxL050.Size = New System.Drawing.Size(22, 20)
        Me.LBxL050.TabIndex = 185
        Me.LBxL050.Text = "૦"
        Me.LBxL050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL051
        '
        Me.LBxL051.AutoSize = True
        Me.LBxL051.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL051.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL051.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL051.Location = New System.Drawing.Point(167, 169)
        Me.LBxL051.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL051.Name = "LBxL051"
        Me.LBxL051.Size = New System.Drawing.Size(22, 20)
        Me.LBxL051.TabIndex = 184
        Me.LBxL051.Text = "૧"
        Me.LBxL051.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL052
        '
        Me.LBxL052.AutoSize = True
        Me.LBxL052.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL052.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL052.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL052.Location = New System.Drawing.Point(190, 169)
        Me.LBxL052.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL052.Name = "LBxL052"
        Me.LBxL052.Size = New System.Drawing.Size(22, 20)
        Me.LBxL052.TabIndex = 183
        Me.LBxL052.Text = "૨"
        Me.LBxL052.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL053
        '
        Me.LBxL053.AutoSize = True
        Me.LBxL053.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL053.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL053.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL053.Location = New System.Drawing.Point(213, 169)
        Me.LBxL053.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL053.Name = "LBxL053"
        Me.LBxL053.Size = New System.Drawing.Size(22, 20)
        Me.LBxL053.TabIndex = 182
        Me.LBxL053.Text = "૩"
        Me.LBxL053.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL054
        '
        Me.LBxL054.AutoSize = True
        Me.LBxL054.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL054.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL054.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL054.Location = New System.Drawing.Point(236, 169)
        Me.LBxL054.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL054.Name = "LBxL054"
        Me.LBxL054.Size = New System.Drawing.Size(22, 20)
        Me.LBxL054.TabIndex = 181
        Me.LBxL054.Text = "૪"
        Me.LBxL054.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL055
        '
        Me.LBxL055.AutoSize = True
        Me.LBxL055.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL055.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL055.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL055.Location = New System.Drawing.Point(259, 169)
        Me.LBxL055.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL055.Name = "LBxL055"
        Me.LBxL055.Size = New System.Drawing.Size(22, 20)
        Me.LBxL055.TabIndex = 180
        Me.LBxL055.Text = "૫"
        Me.LBxL055.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL056
        '
        Me.LBxL056.AutoSize = True
        Me.LBxL056.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL056.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL056.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL056.Location = New System.Drawing.Point(282, 169)
        Me.LBxL056.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL056.Name = "LBxL056"
        Me.LBxL056.Size = New System.Drawing.Size(22, 20)
        Me.LBxL056.TabIndex = 179
        Me.LBxL056.Text = "૬"
        Me.LBxL056.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL057
        '
        Me.LBxL057.AutoSize = True
        Me.LBxL057.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL057.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL057.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL057.Location = New System.Drawing.Point(305, 169)
        Me.LBxL057.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL057.Name = "LBxL057"
        Me.LBxL057.Size = New System.Drawing.Size(22, 20)
        Me.LBxL057.TabIndex = 178
        Me.LBxL057.Text = "૭"
        Me.LBxL057.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL058
        '
        Me.LBxL058.AutoSize = True
        Me.LBxL058.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL058.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL058.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL058.Location = New System.Drawing.Point(328, 169)
        Me.LBxL058.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL058.Name = "LBxL058"
        Me.LBxL058.Size = New System.Drawing.Size(22, 20)
        Me.LBxL058.TabIndex = 177
        Me.LBxL058.Text = "૮"
        Me.LBxL058.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL059
        '
        Me.LBxL059.AutoSize = True
        Me.LBxL059.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL059.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL059.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL059.Location = New System.Drawing.Point(351, 169)
        Me.LBxL059.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL059.Name = "LBxL059"
        Me.LBxL059.Size = New System.Drawing.Size(22, 20)
        Me.LBxL059.TabIndex = 176
        Me.LBxL059.Text = "૯"
        Me.LBxL059.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL040
        '
        Me.LBxL040.AutoSize = True
        Me.LBxL040.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL040.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL040.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL040.Location = New System.Drawing.Point(144, 337)
        Me.LBxL040.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL040.Name = "LBxL040"
        Me.LBxL040.Size = New System.Drawing.Size(22, 20)
        Me.LBxL040.TabIndex = 175
        Me.LBxL040.Text = "೦"
        Me.LBxL040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL041
        '
        Me.LBxL041.AutoSize = True
        Me.LBxL041.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL041.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL041.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL041.Location = New System.Drawing.Point(167, 337)
        Me.LBxL041.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL041.Name = "LBxL041"
        Me.LBxL041.Size = New System.Drawing.Size(22, 20)
        Me.LBxL041.TabIndex = 174
        Me.LBxL041.Text = "೧"
        Me.LBxL041.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL042
        '
        Me.LBxL042.AutoSize = True
        Me.LBxL042.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL042.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL042.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL042.Location = New System.Drawing.Point(190, 337)
        Me.LBxL042.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL042.Name = "LBxL042"
        Me.LBxL042.Size = New System.Drawing.Size(22, 20)
        Me.LBxL042.TabIndex = 173
        Me.LBxL042.Text = "೨"
        Me.LBxL042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL043
        '
        Me.LBxL043.AutoSize = True
        Me.LBxL043.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL043.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL043.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL043.Location = New System.Drawing.Point(213, 337)
        Me.LBxL043.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL043.Name = "LBxL043"
        Me.LBxL043.Size = New System.Drawing.Size(22, 20)
        Me.LBxL043.TabIndex = 172
        Me.LBxL043.Text = "೩"
        Me.LBxL043.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL044
        '
        Me.LBxL044.AutoSize = True
        Me.LBxL044.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL044.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL044.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL044.Location = New System.Drawing.Point(236, 337)
        Me.LBxL044.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL044.Name = "LBxL044"
        Me.LBxL044.Size = New System.Drawing.Size(22, 20)
        Me.LBxL044.TabIndex = 171
        Me.LBxL044.Text = "೪"
        Me.LBxL044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL045
        '
        Me.LBxL045.AutoSize = True
        Me.LBxL045.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL045.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL045.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL045.Location = New System.Drawing.Point(259, 337)
        Me.LBxL045.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL045.Name = "LBxL045"
        Me.LBxL045.Size = New System.Drawing.Size(22, 20)
        Me.LBxL045.TabIndex = 170
        Me.LBxL045.Text = "೫"
        Me.LBxL045.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL046
        '
        Me.LBxL046.AutoSize = True
        Me.LBxL046.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL046.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL046.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL046.Location = New System.Drawing.Point(282, 337)
        Me.LBxL046.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL046.Name = "LBxL046"
        Me.LBxL046.Size = New System.Drawing.Size(22, 20)
        Me.LBxL046.TabIndex = 169
        Me.LBxL046.Text = "೬"
        Me.LBxL046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL047
        '
        Me.LBxL047.AutoSize = True
        Me.LBxL047.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL047.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL047.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL047.Location = New System.Drawing.Point(305, 337)
        Me.LBxL047.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL047.Name = "LBxL047"
        Me.LBxL047.Size = New System.Drawing.Size(22, 20)
        Me.LBxL047.TabIndex = 168
        Me.LBxL047.Text = "೭"
        Me.LBxL047.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL048
        '
        Me.LBxL048.AutoSize = True
        Me.LBxL048.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL048.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL048.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL048.Location = New System.Drawing.Point(328, 337)
        Me.LBxL048.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL048.Name = "LBxL048"
        Me.LBxL048.Size = New System.Drawing.Size(22, 20)
        Me.LBxL048.TabIndex = 167
        Me.LBxL048.Text = "೮"
        Me.LBxL048.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL049
        '
        Me.LBxL049.AutoSize = True
        Me.LBxL049.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL049.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL049.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL049.Location = New System.Drawing.Point(351, 337)
        Me.LBxL049.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL049.Name = "LBxL049"
        Me.LBxL049.Size = New System.Drawing.Size(22, 20)
        Me.LBxL049.TabIndex = 166
        Me.LBxL049.Text = "೯"
        Me.LBxL049.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL030
        '
        Me.LBxL030.AutoSize = True
        Me.LBxL030.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL030.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL030.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL030.Location = New System.Drawing.Point(144, 211)
        Me.LBxL030.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL030.Name = "LBxL030"
        Me.LBxL030.Size = New System.Drawing.Size(22, 20)
        Me.LBxL030.TabIndex = 165
        Me.LBxL030.Text = "୦"
        Me.LBxL030.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL031
        '
        Me.LBxL031.AutoSize = True
        Me.LBxL031.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL031.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL031.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL031.Location = New System.Drawing.Point(167, 211)
        Me.LBxL031.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL031.Name = "LBxL031"
        Me.LBxL031.Size = New System.Drawing.Size(22, 20)
        Me.LBxL031.TabIndex = 164
        Me.LBxL031.Text = "୧"
        Me.LBxL031.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL032
        '
        Me.LBxL032.AutoSize = True
        Me.LBxL032.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL032.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL032.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL032.Location = New System.Drawing.Point(190, 211)
        Me.LBxL032.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL032.Name = "LBxL032"
        Me.LBxL032.Size = New System.Drawing.Size(22, 20)
        Me.LBxL032.TabIndex = 163
        Me.LBxL032.Text = "୨"
        Me.LBxL032.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL033
        '
        Me.LBxL033.AutoSize = True
        Me.LBxL033.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL033.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL033.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL033.Location = New System.Drawing.Point(213, 211)
        Me.LBxL033.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL033.Name = "LBxL033"
        Me.LBxL033.Size = New System.Drawing.Size(22, 20)
        Me.LBxL033.TabIndex = 162
        Me.LBxL033.Text = "୩"
        Me.LBxL033.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL034
        '
        Me.LBxL034.AutoSize = True
        Me.LBxL034.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL034.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL034.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL034.Location = New System.Drawing.Point(236, 211)
        Me.LBxL034.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL034.Name = "LBxL034"
        Me.LBxL034.Size = New System.Drawing.Size(22, 20)
        Me.LBxL034.TabIndex = 161
        Me.LBxL034.Text = "୪"
        Me.LBxL034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL035
        '
        Me.LBxL035.AutoSize = True
        Me.LBxL035.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL035.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL035.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL035.Location = New System.Drawing.Point(259, 211)
    End Sub

End Class
