Option Strict On

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart47()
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
        Me.LBxL036.BackColor = System.Drawing.Color.FromArgb(240, 255, 160)
        Me.LBxL036.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL036.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL036.Location = New System.Drawing.Point(282, 211)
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
        Me.LBxL037.BackColor = System.Drawing.Color.FromArgb(240, 255, 160)
        Me.LBxL037.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL037.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL037.Location = New System.Drawing.Point(305, 211)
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
        Me.LBxL038.BackColor = System.Drawing.Color.FromArgb(240, 255, 160)
        Me.LBxL038.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL038.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL038.Location = New System.Drawing.Point(328, 211)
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
        Me.LBxL039.BackColor = System.Drawing.Color.FromArgb(240, 255, 160)
        Me.LBxL039.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL039.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL039.Location = New System.Drawing.Point(351, 211)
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
        Me.LBxL010.Location = New System.Drawing.Point(144, 22)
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
        Me.LBxL011.Location = New System.Drawing.Point(167, 22)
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
        Me.LBxL012.Location = New System.Drawing.Point(190, 22)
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
        Me.LBxL013.Location = New System.Drawing.Point(213, 22)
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
        Me.LBxL014.Location = New System.Drawing.Point(236, 22)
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
        Me.LBxL015.Location = New System.Drawing.Point(259, 22)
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
        Me.LBxL016.Location = New System.Drawing.Point(282, 22)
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
        Me.LBxL017.Location = New System.Drawing.Point(305, 22)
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
        Me.LBxL018.Location = New System.Drawing.Point(328, 22)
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
        Me.LBxL019.Location = New System.Drawing.Point(351, 22)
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
        Me.LBxL009.Location = New System.Drawing.Point(351, 1)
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
        Me.LBxL008.Location = New System.Drawing.Point(328, 1)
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
        Me.LBxL007.Location = New System.Drawing.Point(305, 1)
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
        Me.LBxL006.Location = New System.Drawing.Point(282, 1)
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
        Me.LBxL005.Location = New System.Drawing.Point(259, 1)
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
        Me.LBxL004.Location = New System.Drawing.Point(236, 1)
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
        Me.LBxL003.Location = New System.Drawing.Point(213, 1)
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
        Me.LBxL002.Location = New System.Drawing.Point(190, 1)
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
        Me.LBxL001.Location = New System.Drawing.Point(167, 1)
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
        Me.LBxL000.Location = New System.Drawing.Point(144, 1)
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
        Me.LBxL195.Location = New System.Drawing.Point(259, 1009)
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
        Me.LBxL196.Location = New System.Drawing.Point(282, 1009)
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
        Me.LBxL197.Location = New System.Drawing.Point(305, 1009)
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
        Me.LBxL198.Location = New System.Drawing.Point(328, 1009)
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
        Me.LBxL199.Location = New System.Drawing.Point(351, 1009)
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
        Me.LBxL209.Location = New System.Drawing.Point(351, 1030)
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
        Me.LBxL208.Location = New System.Drawing.Point(328, 1030)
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
        Me.LBxL207.Location = New System.Drawing.Point(305, 1030)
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
        Me.LBxL206.Location = New System.Drawing.Point(282, 1030)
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
        Me.LBxL205.Location = New System.Drawing.Point(259, 1030)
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
        Me.LBxL204.Location = New System.Drawing.Point(236, 1030)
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
        Me.LBxL203.Location = New System.Drawing.Point(213, 1030)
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
        Me.LBxL202.Location = New System.Drawing.Point(190, 1030)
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
        Me.LBxL201.Location = New System.Drawing.Point(167, 1030)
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
        Me.LBxL200.Location = New System.Drawing.Point(144, 1030)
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
        Me.LBxL219.Location = New System.Drawing.Point(351, 1051)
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
        Me.LBxL218.Location = New System.Drawing.Point(328, 1051)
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
        Me.LBxL217.Location = New System.Drawing.Point(305, 1051)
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
        Me.LBxL216.Location = New System.Drawing.Point(282, 1051)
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
        Me.LBxL210.Location = New System.Drawing.Point(144, 1051)
        Me.LBxL210.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL210.Name = "LBxL210"
        Me.LBxL210.Size = New System.Drawing.Size(22, 20)
        Me.LBxL210.TabIndex = 411
        Me.LBxL210.Text = "零"
        Me.LBxL210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL211
        '
        Me.LBxL211.AutoSize = True
        Me.LBxL211.BackColor = System.Drawing.Color.Gold
        Me.LBxL211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL211.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL211.Location = New System.Drawing.Point(167, 1051)
        Me.LBxL211.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL211.Name = "LBxL211"
        Me.LBxL211.Size = New System.Drawing.Size(22, 20)
        Me.LBxL211.TabIndex = 410
        Me.LBxL211.Text = "壹"
        Me.LBxL211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL215
        '
        Me.LBxL215.AutoSize = True
        Me.LBxL215.BackColor = System.Drawing.Color.Gold
        Me.LBxL215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL215.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL215.Location = New System.Drawing.Point(259, 1051)
        Me.LBxL215.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL215.Name = "LBxL215"
        Me.LBxL215.Size = New System.Drawing.Size(22, 20)
        Me.LBxL215.TabIndex = 406
        Me.LBxL215.Text = "伍"
        Me.LBxL215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL212
        '
        Me.LBxL212.AutoSize = True
        Me.LBxL212.BackColor = System.Drawing.Color.Gold
        Me.LBxL212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL212.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL212.Location = New System.Drawing.Point(190, 1051)
        Me.LBxL212.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL212.Name = "LBxL212"
        Me.LBxL212.Size = New System.Drawing.Size(22, 20)
        Me.LBxL212.TabIndex = 409
        Me.LBxL212.Text = "貳"
        Me.LBxL212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL213
        '
        Me.LBxL213.AutoSize = True
        Me.LBxL213.BackColor = System.Drawing.Color.Gold
        Me.LBxL213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL213.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL213.Location = New System.Drawing.Point(213, 1051)
        Me.LBxL213.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL213.Name = "LBxL213"
        Me.LBxL213.Size = New System.Drawing.Size(22, 20)
        Me.LBxL213.TabIndex = 408
        Me.LBxL213.Text = "叄"
        Me.LBxL213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL214
        '
        Me.LBxL214.AutoSize = True
        Me.LBxL214.BackColor = System.Drawing.Color.Gold
        Me.LBxL214.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL214.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL214.Location = New System.Drawing.Point(236, 1051)
        Me.LBxL214.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL214.Name = "LBxL214"
        Me.LBxL214.Size = New System.Drawing.Size(22, 20)
        Me.LBxL214.TabIndex = 407
        Me.LBxL214.Text = "肆"
        Me.LBxL214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL229
        '
        Me.LBxL229.AutoSize = True
        Me.LBxL229.BackColor = System.Drawing.Color.Gold
        Me.LBxL229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL229.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL229.Location = New System.Drawing.Point(351, 1072)
        Me.LBxL229.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL229.Name = "LBxL229"
        Me.LBxL229.Size = New System.Drawing.Size(22, 20)
        Me.LBxL229.TabIndex = 412
        Me.LBxL229.Text = "玖"
        Me.LBxL229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL228
        '
        Me.LBxL228.AutoSize = True
        Me.LBxL228.BackColor = System.Drawing.Color.Gold
        Me.LBxL228.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL228.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL228.Location = New System.Drawing.Point(328, 1072)
        Me.LBxL228.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL228.Name = "LBxL228"
        Me.LBxL228.Size = New System.Drawing.Size(22, 20)
        Me.LBxL228.TabIndex = 413
        Me.LBxL228.Text = "捌"
        Me.LBxL228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL227
        '
        Me.LBxL227.AutoSize = True
        Me.LBxL227.BackColor = System.Drawing.Color.Gold
        Me.LBxL227.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL227.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL227.Location = New System.Drawing.Point(305, 1072)
        Me.LBxL227.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL227.Name = "LBxL227"
        Me.LBxL227.Size = New System.Drawing.Size(22, 20)
        Me.LBxL227.TabIndex = 414
        Me.LBxL227.Text = "柒"
        Me.LBxL227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL226
        '
        Me.LBxL226.AutoSize = True
        Me.LBxL226.BackColor = System.Drawing.Color.Gold
        Me.LBxL226.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL226.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL226.Location = New System.Drawing.Point(282, 1072)
        Me.LBxL226.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL226.Name = "LBxL226"
        Me.LBxL226.Size = New System.Drawing.Size(22, 20)
        Me.LBxL226.TabIndex = 415
        Me.LBxL226.Text = "陆"
        Me.LBxL226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL225
        '
        Me.LBxL225.AutoSize = True
        Me.LBxL225.BackColor = System.Drawing.Color.Gold
        Me.LBxL225.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL225.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL225.Location = New System.Drawing.Point(259, 1072)
        Me.LBxL225.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL225.Name = "LBxL225"
        Me.LBxL225.Size = New System.Drawing.Size(22, 20)
        Me.LBxL225.TabIndex = 416
        Me.LBxL225.Text = "伍"
        Me.LBxL225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL224
        '
        Me.LBxL224.AutoSize = True
        Me.LBxL224.BackColor = System.Drawing.Color.Gold
        Me.LBxL224.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL224.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL224.Location = New System.Drawing.Point(236, 1072)
        Me.LBxL224.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL224.Name = "LBxL224"
        Me.LBxL224.Size = New System.Drawing.Size(22, 20)
        Me.LBxL224.TabIndex = 417
        Me.LBxL224.Text = "肆"
        Me.LBxL224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL223
        '
        Me.LBxL223.AutoSize = True
        Me.LBxL223.BackColor = System.Drawing.Color.Gold
        Me.LBxL223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL223.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL223.Location = New System.Drawing.Point(213, 1072)
        Me.LBxL223.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL223.Name = "LBxL223"
        Me.LBxL223.Size = New System.Drawing.Size(22, 20)
        Me.LBxL223.TabIndex = 418
        Me.LBxL223.Text = "叁"
        Me.LBxL223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL222
        '
        Me.LBxL222.AutoSize = True
        Me.LBxL222.BackColor = System.Drawing.Color.Gold
        Me.LBxL222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL222.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL222.Location = New System.Drawing.Point(190, 1072)
        Me.LBxL222.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL222.Name = "LBxL222"
        Me.LBxL222.Size = New System.Drawing.Size(22, 20)
        Me.LBxL222.TabIndex = 419
        Me.LBxL222.Text = "贰"
        Me.LBxL222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL221
        '
        Me.LBxL221.AutoSize = True
        Me.LBxL221.BackColor = System.Drawing.Color.Gold
        Me.LBxL221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL221.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL221.Location = New System.Drawing.Point(167, 1072)
        Me.LBxL221.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL221.Name = "LBxL221"
        Me.LBxL221.Size = New System.Drawing.Size(22, 20)
        Me.LBxL221.TabIndex = 420
        Me.LBxL221.Text = "壹"
        Me.LBxL221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL220
        '
        Me.LBxL220.AutoSize = True
        Me.LBxL220.BackColor = System.Drawing.Color.Gold
        Me.LBxL220.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL220.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL220.Location = New System.Drawing.Point(144, 1072)
        Me.LBxL220.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL220.Name = "LBxL220"
        Me.LBxL220.Size = New System.Drawing.Size(22, 20)
        Me.LBxL220.TabIndex = 421
        Me.LBxL220.Text = "零"
        Me.LBxL220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL230
        '
        Me.LBxL230.AutoSize = True
        Me.LBxL230.BackColor = System.Drawing.Color.Gold
        Me.LBxL230.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL230.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL230.Location = New System.Drawing.Point(144, 1093)
        Me.LBxL230.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL230.Name = "LBxL230"
        Me.LBxL230.Size = New System.Drawing.Size(22, 20)
        Me.LBxL230.TabIndex = 431
        Me.LBxL230.Text = "〇"
        Me.LBxL230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL231
        '
        Me.LBxL231.AutoSize = True
        Me.LBxL231.BackColor = System.Drawing.Color.Gold
        Me.LBxL231.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL231.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL231.Location = New System.Drawing.Point(167, 1093)
        Me.LBxL231.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL231.Name = "LBxL231"
        Me.LBxL231.Size = New System.Drawing.Size(22, 20)
        Me.LBxL231.TabIndex = 430
        Me.LBxL231.Text = "〡"
        Me.LBxL231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL232
        '
        Me.LBxL232.AutoSize = True
        Me.LBxL232.BackColor = System.Drawing.Color.Gold
        Me.LBxL232.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL232.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL232.Location = New System.Drawing.Point(190, 1093)
        Me.LBxL232.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL232.Name = "LBxL232"
        Me.LBxL232.Size = New System.Drawing.Size(22, 20)
        Me.LBxL232.TabIndex = 429
        Me.LBxL232.Text = "〢"
        Me.LBxL232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL233
        '
        Me.LBxL233.AutoSize = True
        Me.LBxL233.BackColor = System.Drawing.Color.Gold
        Me.LBxL233.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL233.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL233.Location = New System.Drawing.Point(213, 1093)
        Me.LBxL233.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL233.Name = "LBxL233"
        Me.LBxL233.Size = New System.Drawing.Size(22, 20)
        Me.LBxL233.TabIndex = 428
        Me.LBxL233.Text = "〣"
        Me.LBxL233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL234
        '
        Me.LBxL234.AutoSize = True
        Me.LBxL234.BackColor = System.Drawing.Color.Gold
        Me.LBxL234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL234.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL234.Location = New System.Drawing.Point(236, 1093)
        Me.LBxL234.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL234.Name = "LBxL234"
        Me.LBxL234.Size = New System.Drawing.Size(22, 20)
        Me.LBxL234.TabIndex = 427
        Me.LBxL234.Text = "〤"
        Me.LBxL234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL235
        '
        Me.LBxL235.AutoSize = True
        Me.LBxL235.BackColor = System.Drawing.Color.Gold
        Me.LBxL235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL235.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL235.Location = New System.Drawing.Point(259, 1093)
        Me.LBxL235.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL235.Name = "LBxL235"
        Me.LBxL235.Size = New System.Drawing.Size(22, 20)
        Me.LBxL235.TabIndex = 426
        Me.LBxL235.Text = "〥"
        Me.LBxL235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL236
        '
        Me.LBxL236.AutoSize = True
        Me.LBxL236.BackColor = System.Drawing.Color.Gold
        Me.LBxL236.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL236.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
