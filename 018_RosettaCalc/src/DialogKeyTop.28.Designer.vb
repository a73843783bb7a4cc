Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        '
        'LBxL052
        '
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
        Me.LBxL053.Location = New System.Drawing.Point(216, 169)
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
        Me.LBxL054.Location = New System.Drawing.Point(239, 169)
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
        Me.LBxL055.Location = New System.Drawing.Point(262, 169)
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
        Me.LBxL056.Location = New System.Drawing.Point(285, 169)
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
        Me.LBxL057.Location = New System.Drawing.Point(308, 169)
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
        Me.LBxL058.Location = New System.Drawing.Point(331, 169)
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
        Me.LBxL059.Location = New System.Drawing.Point(354, 169)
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
        Me.LBxL040.Location = New System.Drawing.Point(147, 337)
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
        Me.LBxL041.Location = New System.Drawing.Point(170, 337)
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
        Me.LBxL042.Location = New System.Drawing.Point(193, 337)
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
        Me.LBxL043.Location = New System.Drawing.Point(216, 337)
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
        Me.LBxL044.Location = New System.Drawing.Point(239, 337)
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
        Me.LBxL045.Location = New System.Drawing.Point(262, 337)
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
        Me.LBxL046.Location = New System.Drawing.Point(285, 337)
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
        Me.LBxL047.Location = New System.Drawing.Point(308, 337)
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
        Me.LBxL048.Location = New System.Drawing.Point(331, 337)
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
        Me.LBxL049.Location = New System.Drawing.Point(354, 337)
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
        Me.LBxL030.Location = New System.Drawing.Point(147, 211)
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
        Me.LBxL031.Location = New System.Drawing.Point(170, 211)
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
        Me.LBxL032.Location = New System.Drawing.Point(193, 211)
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
        Me.LBxL033.Location = New System.Drawing.Point(216, 211)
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
        Me.LBxL034.Location = New System.Drawing.Point(239, 211)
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
        Me.LBxL035.Location = New System.Drawing.Point(262, 211)
        Me.LBxL035.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL035.Name = "LBxL035"
        Me.LBxL035.Size = New System.Drawing.Size(22, 20)
        Me.LBxL035.TabIndex = 160
        Me.LBxL035.Text = "୫"
        Me.LBxL035.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL036
        '
        Me.LBxL036.AutoSize = True
        Me.LBxL036.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL036.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL036.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL036.Location = New System.Drawing.Point(285, 211)
        Me.LBxL036.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL036.Name = "LBxL036"
        Me.LBxL036.Size = New System.Drawing.Size(22, 20)
        Me.LBxL036.TabIndex = 159
        Me.LBxL036.Text = "୬"
        Me.LBxL036.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL037
        '
        Me.LBxL037.AutoSize = True
        Me.LBxL037.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL037.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL037.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL037.Location = New System.Drawing.Point(308, 211)
        Me.LBxL037.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL037.Name = "LBxL037"
        Me.LBxL037.Size = New System.Drawing.Size(22, 20)
        Me.LBxL037.TabIndex = 158
        Me.LBxL037.Text = "୭"
        Me.LBxL037.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL038
        '
        Me.LBxL038.AutoSize = True
        Me.LBxL038.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL038.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL038.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL038.Location = New System.Drawing.Point(331, 211)
        Me.LBxL038.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL038.Name = "LBxL038"
        Me.LBxL038.Size = New System.Drawing.Size(22, 20)
        Me.LBxL038.TabIndex = 157
        Me.LBxL038.Text = "୮"
        Me.LBxL038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL039
        '
        Me.LBxL039.AutoSize = True
        Me.LBxL039.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL039.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL039.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL039.Location = New System.Drawing.Point(354, 211)
        Me.LBxL039.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL039.Name = "LBxL039"
        Me.LBxL039.Size = New System.Drawing.Size(22, 20)
        Me.LBxL039.TabIndex = 156
        Me.LBxL039.Text = "୯"
        Me.LBxL039.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL010
        '
        Me.LBxL010.AutoSize = True
        Me.LBxL010.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL010.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL010.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL010.Location = New System.Drawing.Point(147, 22)
        Me.LBxL010.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL010.Name = "LBxL010"
        Me.LBxL010.Size = New System.Drawing.Size(22, 20)
        Me.LBxL010.TabIndex = 155
        Me.LBxL010.Text = "٠"
        Me.LBxL010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL011
        '
        Me.LBxL011.AutoSize = True
        Me.LBxL011.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL011.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL011.Location = New System.Drawing.Point(170, 22)
        Me.LBxL011.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL011.Name = "LBxL011"
        Me.LBxL011.Size = New System.Drawing.Size(22, 20)
        Me.LBxL011.TabIndex = 154
        Me.LBxL011.Text = "١"
        Me.LBxL011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL012
        '
        Me.LBxL012.AutoSize = True
        Me.LBxL012.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL012.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL012.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL012.Location = New System.Drawing.Point(193, 22)
        Me.LBxL012.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL012.Name = "LBxL012"
        Me.LBxL012.Size = New System.Drawing.Size(22, 20)
        Me.LBxL012.TabIndex = 153
        Me.LBxL012.Text = "٢"
        Me.LBxL012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL013
        '
        Me.LBxL013.AutoSize = True
        Me.LBxL013.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL013.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL013.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL013.Location = New System.Drawing.Point(216, 22)
        Me.LBxL013.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL013.Name = "LBxL013"
        Me.LBxL013.Size = New System.Drawing.Size(22, 20)
        Me.LBxL013.TabIndex = 152
        Me.LBxL013.Text = "٣"
        Me.LBxL013.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL014
        '
        Me.LBxL014.AutoSize = True
        Me.LBxL014.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL014.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL014.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL014.Location = New System.Drawing.Point(239, 22)
        Me.LBxL014.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL014.Name = "LBxL014"
        Me.LBxL014.Size = New System.Drawing.Size(22, 20)
        Me.LBxL014.TabIndex = 151
        Me.LBxL014.Text = "٤"
        Me.LBxL014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL015
        '
        Me.LBxL015.AutoSize = True
        Me.LBxL015.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL015.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL015.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL015.Location = New System.Drawing.Point(262, 22)
        Me.LBxL015.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL015.Name = "LBxL015"
        Me.LBxL015.Size = New System.Drawing.Size(22, 20)
        Me.LBxL015.TabIndex = 150
        Me.LBxL015.Text = "٥"
        Me.LBxL015.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL016
        '
        Me.LBxL016.AutoSize = True
        Me.LBxL016.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL016.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL016.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL016.Location = New System.Drawing.Point(285, 22)
        Me.LBxL016.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL016.Name = "LBxL016"
        Me.LBxL016.Size = New System.Drawing.Size(22, 20)
        Me.LBxL016.TabIndex = 149
        Me.LBxL016.Text = "٦"
        Me.LBxL016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL017
        '
        Me.LBxL017.AutoSize = True
        Me.LBxL017.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL017.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL017.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL017.Location = New System.Drawing.Point(308, 22)
        Me.LBxL017.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL017.Name = "LBxL017"
        Me.LBxL017.Size = New System.Drawing.Size(22, 20)
        Me.LBxL017.TabIndex = 148
        Me.LBxL017.Text = "٧"
        Me.LBxL017.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL018
        '
        Me.LBxL018.AutoSize = True
        Me.LBxL018.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL018.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL018.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL018.Location = New System.Drawing.Point(331, 22)
        Me.LBxL018.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL018.Name = "LBxL018"
        Me.LBxL018.Size = New System.Drawing.Size(22, 20)
        Me.LBxL018.TabIndex = 147
        Me.LBxL018.Text = "٨"
        Me.LBxL018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL019
        '
        Me.LBxL019.AutoSize = True
        Me.LBxL019.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBxL019.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL019.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL019.Location = New System.Drawing.Point(354, 22)
        Me.LBxL019.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL019.Name = "LBxL019"
        Me.LBxL019.Size = New System.Drawing.Size(22, 20)
        Me.LBxL019.TabIndex = 146
        Me.LBxL019.Text = "٩"
        Me.LBxL019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL009
        '
        Me.LBxL009.AutoSize = True
        Me.LBxL009.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL009.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL009.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL009.Location = New System.Drawing.Point(354, 1)
        Me.LBxL009.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL009.Name = "LBxL009"
        Me.LBxL009.Size = New System.Drawing.Size(22, 20)
        Me.LBxL009.TabIndex = 145
        Me.LBxL009.Text = "9"
        Me.LBxL009.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL008
        '
        Me.LBxL008.AutoSize = True
        Me.LBxL008.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL008.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL008.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL008.Location = New System.Drawing.Point(331, 1)
        Me.LBxL008.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL008.Name = "LBxL008"
        Me.LBxL008.Size = New System.Drawing.Size(22, 20)
        Me.LBxL008.TabIndex = 144
        Me.LBxL008.Text = "8"
        Me.LBxL008.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL007
        '
        Me.LBxL007.AutoSize = True
        Me.LBxL007.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL007.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL007.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL007.Location = New System.Drawing.Point(308, 1)
        Me.LBxL007.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL007.Name = "LBxL007"
        Me.LBxL007.Size = New System.Drawing.Size(22, 20)
        Me.LBxL007.TabIndex = 143
        Me.LBxL007.Text = "7"
        Me.LBxL007.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL006
        '
        Me.LBxL006.AutoSize = True
        Me.LBxL006.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL006.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL006.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL006.Location = New System.Drawing.Point(285, 1)
        Me.LBxL006.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL006.Name = "LBxL006"
        Me.LBxL006.Size = New System.Drawing.Size(22, 20)
        Me.LBxL006.TabIndex = 142
        Me.LBxL006.Text = "6"
        Me.LBxL006.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL005
        '
        Me.LBxL005.AutoSize = True
        Me.LBxL005.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL005.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL005.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL005.Location = New System.Drawing.Point(262, 1)
        Me.LBxL005.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL005.Name = "LBxL005"
        Me.LBxL005.Size = New System.Drawing.Size(22, 20)
        Me.LBxL005.TabIndex = 141
        Me.LBxL005.Text = "5"
        Me.LBxL005.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL004
        '
        Me.LBxL004.AutoSize = True
        Me.LBxL004.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL004.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL004.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL004.Location = New System.Drawing.Point(239, 1)
        Me.LBxL004.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL004.Name = "LBxL004"
        Me.LBxL004.Size = New System.Drawing.Size(22, 20)
        Me.LBxL004.TabIndex = 140
        Me.LBxL004.Text = "4"
        Me.LBxL004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL003
        '
        Me.LBxL003.AutoSize = True
        Me.LBxL003.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL003.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL003.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL003.Location = New System.Drawing.Point(216, 1)
        Me.LBxL003.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL003.Name = "LBxL003"
        Me.LBxL003.Size = New System.Drawing.Size(22, 20)
        Me.LBxL003.TabIndex = 139
        Me.LBxL003.Text = "3"
        Me.LBxL003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL002
        '
        Me.LBxL002.AutoSize = True
        Me.LBxL002.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL002.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL002.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL002.Location = New System.Drawing.Point(193, 1)
        Me.LBxL002.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL002.Name = "LBxL002"
        Me.LBxL002.Size = New System.Drawing.Size(22, 20)
        Me.LBxL002.TabIndex = 138
        Me.LBxL002.Text = "2"
        Me.LBxL002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL001
        '
        Me.LBxL001.AutoSize = True
        Me.LBxL001.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL001.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL001.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL001.Location = New System.Drawing.Point(170, 1)
        Me.LBxL001.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL001.Name = "LBxL001"
        Me.LBxL001.Size = New System.Drawing.Size(22, 20)
        Me.LBxL001.TabIndex = 137
        Me.LBxL001.Text = "1"
        Me.LBxL001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL000
        '
        Me.LBxL000.AutoSize = True
        Me.LBxL000.BackColor = System.Drawing.Color.Honeydew
        Me.LBxL000.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL000.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL000.Location = New System.Drawing.Point(147, 1)
        Me.LBxL000.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL000.Name = "LBxL000"
        Me.LBxL000.Size = New System.Drawing.Size(22, 20)
        Me.LBxL000.TabIndex = 136
        Me.LBxL000.Text = "0"
        Me.LBxL000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL195
        '
        Me.LBxL195.AutoSize = True
        Me.LBxL195.BackColor = System.Drawing.Color.Gold
        Me.LBxL195.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL195.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL195.Location = New System.Drawing.Point(262, 1009)
        Me.LBxL195.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL195.Name = "LBxL195"
        Me.LBxL195.Size = New System.Drawing.Size(22, 20)
        Me.LBxL195.TabIndex = 386
        Me.LBxL195.Text = "五"
        Me.LBxL195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL196
        '
        Me.LBxL196.AutoSize = True
        Me.LBxL196.BackColor = System.Drawing.Color.Gold
        Me.LBxL196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL196.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL196.Location = New System.Drawing.Point(285, 1009)
        Me.LBxL196.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL196.Name = "LBxL196"
        Me.LBxL196.Size = New System.Drawing.Size(22, 20)
        Me.LBxL196.TabIndex = 385
        Me.LBxL196.Text = "六"
        Me.LBxL196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL197
        '
        Me.LBxL197.AutoSize = True
        Me.LBxL197.BackColor = System.Drawing.Color.Gold
        Me.LBxL197.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL197.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL197.Location = New System.Drawing.Point(308, 1009)
        Me.LBxL197.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL197.Name = "LBxL197"
        Me.LBxL197.Size = New System.Drawing.Size(22, 20)
        Me.LBxL197.TabIndex = 384
        Me.LBxL197.Text = "七"
        Me.LBxL197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL198
        '
        Me.LBxL198.AutoSize = True
        Me.LBxL198.BackColor = System.Drawing.Color.Gold
        Me.LBxL198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL198.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL198.Location = New System.Drawing.Point(331, 1009)
        Me.LBxL198.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL198.Name = "LBxL198"
        Me.LBxL198.Size = New System.Drawing.Size(22, 20)
        Me.LBxL198.TabIndex = 383
        Me.LBxL198.Text = "八"
        Me.LBxL198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL199
        '
        Me.LBxL199.AutoSize = True
        Me.LBxL199.BackColor = System.Drawing.Color.Gold
        Me.LBxL199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL199.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL199.Location = New System.Drawing.Point(354, 1009)
        Me.LBxL199.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL199.Name = "LBxL199"
        Me.LBxL199.Size = New System.Drawing.Size(22, 20)
        Me.LBxL199.TabIndex = 382
        Me.LBxL199.Text = "九"
        Me.LBxL199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL209
        '
        Me.LBxL209.AutoSize = True
        Me.LBxL209.BackColor = System.Drawing.Color.Gold
        Me.LBxL209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL209.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL209.Location = New System.Drawing.Point(354, 1030)
        Me.LBxL209.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL209.Name = "LBxL209"
        Me.LBxL209.Size = New System.Drawing.Size(22, 20)
        Me.LBxL209.TabIndex = 392
        Me.LBxL209.Text = "九"
        Me.LBxL209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL208
        '
        Me.LBxL208.AutoSize = True
        Me.LBxL208.BackColor = System.Drawing.Color.Gold
        Me.LBxL208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL208.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL208.Location = New System.Drawing.Point(331, 1030)
        Me.LBxL208.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL208.Name = "LBxL208"
        Me.LBxL208.Size = New System.Drawing.Size(22, 20)
        Me.LBxL208.TabIndex = 393
        Me.LBxL208.Text = "八"
        Me.LBxL208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL207
        '
        Me.LBxL207.AutoSize = True
        Me.LBxL207.BackColor = System.Drawing.Color.Gold
        Me.LBxL207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL207.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL207.Location = New System.Drawing.Point(308, 1030)
        Me.LBxL207.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL207.Name = "LBxL207"
        Me.LBxL207.Size = New System.Drawing.Size(22, 20)
        Me.LBxL207.TabIndex = 394
        Me.LBxL207.Text = "七"
        Me.LBxL207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL206
        '
        Me.LBxL206.AutoSize = True
        Me.LBxL206.BackColor = System.Drawing.Color.Gold
        Me.LBxL206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL206.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL206.Location = New System.Drawing.Point(285, 1030)
        Me.LBxL206.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL206.Name = "LBxL206"
        Me.LBxL206.Size = New System.Drawing.Size(22, 20)
        Me.LBxL206.TabIndex = 395
        Me.LBxL206.Text = "六"
        Me.LBxL206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL205
        '
        Me.LBxL205.AutoSize = True
        Me.LBxL205.BackColor = System.Drawing.Color.Gold
        Me.LBxL205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL205.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL205.Location = New System.Drawing.Point(262, 1030)
        Me.LBxL205.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL205.Name = "LBxL205"
        Me.LBxL205.Size = New System.Drawing.Size(22, 20)
        Me.LBxL205.TabIndex = 396
        Me.LBxL205.Text = "五"
        Me.LBxL205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL204
        '
        Me.LBxL204.AutoSize = True
        Me.LBxL204.BackColor = System.Drawing.Color.Gold
        Me.LBxL204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL204.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL204.Location = New System.Drawing.Point(239, 1030)
        Me.LBxL204.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL204.Name = "LBxL204"
        Me.LBxL204.Size = New System.Drawing.Size(22, 20)
        Me.LBxL204.TabIndex = 397
        Me.LBxL204.Text = "四"
        Me.LBxL204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL203
        '
        Me.LBxL203.AutoSize = True
        Me.LBxL203.BackColor = System.Drawing.Color.Gold
        Me.LBxL203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL203.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL203.Location = New System.Drawing.Point(216, 1030)
        Me.LBxL203.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL203.Name = "LBxL203"
        Me.LBxL203.Size = New System.Drawing.Size(22, 20)
        Me.LBxL203.TabIndex = 398
        Me.LBxL203.Text = "参"
        Me.LBxL203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL202
        '
        Me.LBxL202.AutoSize = True
        Me.LBxL202.BackColor = System.Drawing.Color.Gold
        Me.LBxL202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL202.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL202.Location = New System.Drawing.Point(193, 1030)
        Me.LBxL202.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL202.Name = "LBxL202"
        Me.LBxL202.Size = New System.Drawing.Size(22, 20)
        Me.LBxL202.TabIndex = 399
        Me.LBxL202.Text = "弐"
        Me.LBxL202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL201
        '
        Me.LBxL201.AutoSize = True
        Me.LBxL201.BackColor = System.Drawing.Color.Gold
        Me.LBxL201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL201.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL201.Location = New System.Drawing.Point(170, 1030)
        Me.LBxL201.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL201.Name = "LBxL201"
        Me.LBxL201.Size = New System.Drawing.Size(22, 20)
        Me.LBxL201.TabIndex = 400
        Me.LBxL201.Text = "壱"
        Me.LBxL201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL200
        '
        Me.LBxL200.AutoSize = True
        Me.LBxL200.BackColor = System.Drawing.Color.Gold
        Me.LBxL200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL200.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL200.Location = New System.Drawing.Point(147, 1030)
        Me.LBxL200.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL200.Name = "LBxL200"
        Me.LBxL200.Size = New System.Drawing.Size(22, 20)
        Me.LBxL200.TabIndex = 401
        Me.LBxL200.Text = "零"
        Me.LBxL200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL219
        '
        Me.LBxL219.AutoSize = True
        Me.LBxL219.BackColor = System.Drawing.Color.Gold
        Me.LBxL219.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL219.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL219.Location = New System.Drawing.Point(354, 1051)
        Me.LBxL219.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL219.Name = "LBxL219"
        Me.LBxL219.Size = New System.Drawing.Size(22, 20)
        Me.LBxL219.TabIndex = 402
        Me.LBxL219.Text = "玖"
        Me.LBxL219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL218
        '
        Me.LBxL218.AutoSize = True
        Me.LBxL218.BackColor = System.Drawing.Color.Gold
        Me.LBxL218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL218.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL218.Location = New System.Drawing.Point(331, 1051)
        Me.LBxL218.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL218.Name = "LBxL218"
        Me.LBxL218.Size = New System.Drawing.Size(22, 20)
        Me.LBxL218.TabIndex = 403
        Me.LBxL218.Text = "捌"
        Me.LBxL218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL217
        '
        Me.LBxL217.AutoSize = True
        Me.LBxL217.BackColor = System.Drawing.Color.Gold
        Me.LBxL217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL217.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL217.Location = New System.Drawing.Point(308, 1051)
        Me.LBxL217.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL217.Name = "LBxL217"
        Me.LBxL217.Size = New System.Drawing.Size(22, 20)
        Me.LBxL217.TabIndex = 404
        Me.LBxL217.Text = "柒"
        Me.LBxL217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL216
        '
        Me.LBxL216.AutoSize = True
        Me.LBxL216.BackColor = System.Drawing.Color.Gold
        Me.LBxL216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL216.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL216.Location = New System.Drawing.Point(285, 1051)
        Me.LBxL216.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL216.Name = "LBxL216"
        Me.LBxL216.Size = New System.Drawing.Size(22, 20)
        Me.LBxL216.TabIndex = 405
        Me.LBxL216.Text = "陸"
        Me.LBxL216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL210
        '
        Me.LBxL210.AutoSize = True
        Me.LBxL210.BackColor = System.Drawing.Color.Gold
        Me.LBxL210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL210.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL210.Location = New System.Drawing.Point(147, 1051)
        Me.LBxL210.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
