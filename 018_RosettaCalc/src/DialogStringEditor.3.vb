Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_tbxAFontReset, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_tbxABColorReset, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_tbxAFColor, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_CopyGraphicsTBX, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_tbxAFColorReset, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_tbxABColor, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_tbxAFont, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_TbxRedo, 5, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonEx_TbxUndo, 4, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(753, 57)
        Me.TableLayoutPanel11.TabIndex = 0
        '
        'ButtonEx_tbxAFontReset
        '
        Me.ButtonEx_tbxAFontReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_tbxAFontReset.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_tbxAFontReset.Location = New System.Drawing.Point(303, 34)
        Me.ButtonEx_tbxAFontReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_tbxAFontReset.Name = "ButtonEx_tbxAFontReset"
        Me.ButtonEx_tbxAFontReset.Size = New System.Drawing.Size(144, 23)
        Me.ButtonEx_tbxAFontReset.TabIndex = 47
        Me.ButtonEx_tbxAFontReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_tbxAFontReset, "全体のフォントを当初のフォントにリセットします。")
        Me.ButtonEx_tbxAFontReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_tbxABColorReset
        '
        Me.ButtonEx_tbxABColorReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_tbxABColorReset.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_tbxABColorReset.Location = New System.Drawing.Point(153, 34)
        Me.ButtonEx_tbxABColorReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_tbxABColorReset.Name = "ButtonEx_tbxABColorReset"
        Me.ButtonEx_tbxABColorReset.Size = New System.Drawing.Size(144, 23)
        Me.ButtonEx_tbxABColorReset.TabIndex = 46
        Me.ButtonEx_tbxABColorReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_tbxABColorReset, "全体の下地色を当初の色にリセットします。")
        Me.ButtonEx_tbxABColorReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_tbxAFColor
        '
        Me.ButtonEx_tbxAFColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_tbxAFColor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_tbxAFColor.Location = New System.Drawing.Point(3, 0)
        Me.ButtonEx_tbxAFColor.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_tbxAFColor.Name = "ButtonEx_tbxAFColor"
        Me.ButtonEx_tbxAFColor.Size = New System.Drawing.Size(144, 34)
        Me.ButtonEx_tbxAFColor.TabIndex = 32
        Me.ButtonEx_tbxAFColor.Text = "文字色"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_tbxAFColor, "全体の文字色の設定画面を開きます。")
        Me.ButtonEx_tbxAFColor.UseVisualStyleBackColor = True
        '
        'ButtonEx_CopyGraphicsTBX
        '
        Me.ButtonEx_CopyGraphicsTBX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_CopyGraphicsTBX.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_CopyGraphicsTBX.Location = New System.Drawing.Point(453, 0)
        Me.ButtonEx_CopyGraphicsTBX.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_CopyGraphicsTBX.Name = "ButtonEx_CopyGraphicsTBX"
        Me.TableLayoutPanel11.SetRowSpan(Me.ButtonEx_CopyGraphicsTBX, 2)
        Me.ButtonEx_CopyGraphicsTBX.Size = New System.Drawing.Size(144, 57)
        Me.ButtonEx_CopyGraphicsTBX.TabIndex = 41
        Me.ButtonEx_CopyGraphicsTBX.Text = "画像コピー"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_CopyGraphicsTBX, "表示域を画像に撮影してクリップボードにコピーします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（文字としてのコピーは最下段にあります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影画像に入力用カーソルの縦線を入れるか入れないかは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カーソルの点滅とボタンを押すタイ" & _
                "ミングにより選ぶことができます。")
        Me.ButtonEx_CopyGraphicsTBX.UseVisualStyleBackColor = True
        '
        'ButtonEx_tbxAFColorReset
        '
        Me.ButtonEx_tbxAFColorReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_tbxAFColorReset.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_tbxAFColorReset.Location = New System.Drawing.Point(3, 34)
        Me.ButtonEx_tbxAFColorReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_tbxAFColorReset.Name = "ButtonEx_tbxAFColorReset"
        Me.ButtonEx_tbxAFColorReset.Size = New System.Drawing.Size(144, 23)
        Me.ButtonEx_tbxAFColorReset.TabIndex = 45
        Me.ButtonEx_tbxAFColorReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_tbxAFColorReset, "全体の文字色を当初の色にリセットします。")
        Me.ButtonEx_tbxAFColorReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_tbxABColor
        '
        Me.ButtonEx_tbxABColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_tbxABColor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_tbxABColor.Location = New System.Drawing.Point(153, 0)
        Me.ButtonEx_tbxABColor.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_tbxABColor.Name = "ButtonEx_tbxABColor"
        Me.ButtonEx_tbxABColor.Size = New System.Drawing.Size(144, 34)
        Me.ButtonEx_tbxABColor.TabIndex = 44
        Me.ButtonEx_tbxABColor.Text = "下地色"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_tbxABColor, "全体の下地色の設定画面を開きます。")
        Me.ButtonEx_tbxABColor.UseVisualStyleBackColor = True
        '
        'ButtonEx_tbxAFont
        '
        Me.ButtonEx_tbxAFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_tbxAFont.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_tbxAFont.Location = New System.Drawing.Point(303, 0)
        Me.ButtonEx_tbxAFont.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_tbxAFont.Name = "ButtonEx_tbxAFont"
        Me.ButtonEx_tbxAFont.Size = New System.Drawing.Size(144, 34)
        Me.ButtonEx_tbxAFont.TabIndex = 33
        Me.ButtonEx_tbxAFont.Text = "フォント"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_tbxAFont, "全体のフォントの設定画面を開きます。")
        Me.ButtonEx_tbxAFont.UseVisualStyleBackColor = True
        '
        'ButtonEx_TbxRedo
        '
        Me.ButtonEx_TbxRedo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_TbxRedo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_TbxRedo.Location = New System.Drawing.Point(678, 0)
        Me.ButtonEx_TbxRedo.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_TbxRedo.Name = "ButtonEx_TbxRedo"
        Me.TableLayoutPanel11.SetRowSpan(Me.ButtonEx_TbxRedo, 2)
        Me.ButtonEx_TbxRedo.Size = New System.Drawing.Size(72, 57)
        Me.ButtonEx_TbxRedo.TabIndex = 38
        Me.ButtonEx_TbxRedo.Text = "→" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "やり直し"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_TbxRedo, "元に戻した編集をやり直します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（リドゥ：ReDo）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※対象は文字のみです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　色やフォントはそのままです。")
        Me.ButtonEx_TbxRedo.UseVisualStyleBackColor = True
        '
        'ButtonEx_TbxUndo
        '
        Me.ButtonEx_TbxUndo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_TbxUndo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_TbxUndo.Location = New System.Drawing.Point(603, 0)
        Me.ButtonEx_TbxUndo.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_TbxUndo.Name = "ButtonEx_TbxUndo"
        Me.TableLayoutPanel11.SetRowSpan(Me.ButtonEx_TbxUndo, 2)
        Me.ButtonEx_TbxUndo.Size = New System.Drawing.Size(69, 57)
        Me.ButtonEx_TbxUndo.TabIndex = 30
        Me.ButtonEx_TbxUndo.Text = "←" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "戻す"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_TbxUndo, "編集内容を元に戻せるか試します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（アンドゥ：UnDo）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※対象は文字のみです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　色やフォントはそのままです。")
        Me.ButtonEx_TbxUndo.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 10
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_RtbReDo, 9, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_RtbUnDo, 8, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbSFontReset, 5, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbSFont, 5, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbAFontReset, 4, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_CopyGraphicsRTB, 6, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbAFont, 4, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbSBColorReset, 3, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbSFColorReset, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbSBColor, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbSFColor, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbABColorReset, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbAFColorReset, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbABColor, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonEx_rtbAFColor, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(96, 100)
        Me.TableLayoutPanel12.TabIndex = 1
        '
        'ButtonEx_RtbReDo
        '
        Me.ButtonEx_RtbReDo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_RtbReDo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_RtbReDo.Location = New System.Drawing.Point(84, 0)
        Me.ButtonEx_RtbReDo.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_RtbReDo.Name = "ButtonEx_RtbReDo"
        Me.TableLayoutPanel12.SetRowSpan(Me.ButtonEx_RtbReDo, 2)
        Me.ButtonEx_RtbReDo.Size = New System.Drawing.Size(9, 100)
        Me.ButtonEx_RtbReDo.TabIndex = 60
        Me.ButtonEx_RtbReDo.Text = "→" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "やり直し"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_RtbReDo, "元に戻した編集をやり直します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（リドゥ：ReDo）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※対象は文字のみです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　色やフォントはそのままです。")
        Me.ButtonEx_RtbReDo.UseVisualStyleBackColor = True
        '
        'ButtonEx_RtbUnDo
        '
        Me.ButtonEx_RtbUnDo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_RtbUnDo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_RtbUnDo.Location = New System.Drawing.Point(75, 0)
        Me.ButtonEx_RtbUnDo.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_RtbUnDo.Name = "ButtonEx_RtbUnDo"
        Me.TableLayoutPanel12.SetRowSpan(Me.ButtonEx_RtbUnDo, 2)
        Me.ButtonEx_RtbUnDo.Size = New System.Drawing.Size(3, 100)
        Me.ButtonEx_RtbUnDo.TabIndex = 59
        Me.ButtonEx_RtbUnDo.Text = "←" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "戻す"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_RtbUnDo, "編集内容を元に戻せるか試します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（アンドゥ：UnDo）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※対象は文字のみです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　色やフォントはそのままです。")
        Me.ButtonEx_RtbUnDo.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbSFontReset
        '
        Me.ButtonEx_rtbSFontReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbSFontReset.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbSFontReset.Location = New System.Drawing.Point(48, 60)
        Me.ButtonEx_rtbSFontReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbSFontReset.Name = "ButtonEx_rtbSFontReset"
        Me.ButtonEx_rtbSFontReset.Size = New System.Drawing.Size(3, 40)
        Me.ButtonEx_rtbSFontReset.TabIndex = 56
        Me.ButtonEx_rtbSFontReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbSFontReset, "選択した部分のフォントを当初のフォントにリセットします。")
        Me.ButtonEx_rtbSFontReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbSFont
        '
        Me.ButtonEx_rtbSFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbSFont.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbSFont.Location = New System.Drawing.Point(48, 0)
        Me.ButtonEx_rtbSFont.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbSFont.Name = "ButtonEx_rtbSFont"
        Me.ButtonEx_rtbSFont.Size = New System.Drawing.Size(3, 60)
        Me.ButtonEx_rtbSFont.TabIndex = 55
        Me.ButtonEx_rtbSFont.Text = "部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォント"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbSFont, "選択した部分のフォントの設定画面を開きます。")
        Me.ButtonEx_rtbSFont.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbAFontReset
        '
        Me.ButtonEx_rtbAFontReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbAFontReset.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbAFontReset.Location = New System.Drawing.Point(39, 60)
        Me.ButtonEx_rtbAFontReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbAFontReset.Name = "ButtonEx_rtbAFontReset"
        Me.ButtonEx_rtbAFontReset.Size = New System.Drawing.Size(3, 40)
        Me.ButtonEx_rtbAFontReset.TabIndex = 54
        Me.ButtonEx_rtbAFontReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbAFontReset, "全体のフォントを当初のフォントにリセットします。")
        Me.ButtonEx_rtbAFontReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_CopyGraphicsRTB
        '
        Me.TableLayoutPanel12.SetColumnSpan(Me.ButtonEx_CopyGraphicsRTB, 2)
        Me.ButtonEx_CopyGraphicsRTB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_CopyGraphicsRTB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_CopyGraphicsRTB.Location = New System.Drawing.Point(57, 0)
        Me.ButtonEx_CopyGraphicsRTB.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_CopyGraphicsRTB.Name = "ButtonEx_CopyGraphicsRTB"
        Me.TableLayoutPanel12.SetRowSpan(Me.ButtonEx_CopyGraphicsRTB, 2)
        Me.ButtonEx_CopyGraphicsRTB.Size = New System.Drawing.Size(12, 100)
        Me.ButtonEx_CopyGraphicsRTB.TabIndex = 53
        Me.ButtonEx_CopyGraphicsRTB.Text = "画像コピー"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_CopyGraphicsRTB, "表示域を画像に撮影してクリップボードにコピーします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（文字としてのコピーは最下段にあります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影画像に入力用カーソルの縦線を入れるか入れないかは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カーソルの点滅とボタンを押す" & _
                "タイミングにより選ぶことができます。")
        Me.ButtonEx_CopyGraphicsRTB.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbAFont
        '
        Me.ButtonEx_rtbAFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbAFont.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbAFont.Location = New System.Drawing.Point(39, 0)
        Me.ButtonEx_rtbAFont.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbAFont.Name = "ButtonEx_rtbAFont"
        Me.ButtonEx_rtbAFont.Size = New System.Drawing.Size(3, 60)
        Me.ButtonEx_rtbAFont.TabIndex = 52
        Me.ButtonEx_rtbAFont.Text = "全体" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォント"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbAFont, "全体のフォントの設定画面を開きます。")
        Me.ButtonEx_rtbAFont.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbSBColorReset
        '
        Me.ButtonEx_rtbSBColorReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbSBColorReset.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbSBColorReset.Location = New System.Drawing.Point(30, 60)
        Me.ButtonEx_rtbSBColorReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbSBColorReset.Name = "ButtonEx_rtbSBColorReset"
        Me.ButtonEx_rtbSBColorReset.Size = New System.Drawing.Size(3, 40)
        Me.ButtonEx_rtbSBColorReset.TabIndex = 51
        Me.ButtonEx_rtbSBColorReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbSBColorReset, "選択した部分の下地色を当初の色にリセットします。")
        Me.ButtonEx_rtbSBColorReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbSFColorReset
        '
        Me.ButtonEx_rtbSFColorReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbSFColorReset.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbSFColorReset.Location = New System.Drawing.Point(12, 60)
        Me.ButtonEx_rtbSFColorReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbSFColorReset.Name = "ButtonEx_rtbSFColorReset"
        Me.ButtonEx_rtbSFColorReset.Size = New System.Drawing.Size(3, 40)
        Me.ButtonEx_rtbSFColorReset.TabIndex = 50
        Me.ButtonEx_rtbSFColorReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbSFColorReset, "選択した部分の文字色を当初の色にリセットします。")
        Me.ButtonEx_rtbSFColorReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbSBColor
        '
        Me.ButtonEx_rtbSBColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbSBColor.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbSBColor.Location = New System.Drawing.Point(30, 0)
        Me.ButtonEx_rtbSBColor.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbSBColor.Name = "ButtonEx_rtbSBColor"
        Me.ButtonEx_rtbSBColor.Size = New System.Drawing.Size(3, 60)
        Me.ButtonEx_rtbSBColor.TabIndex = 49
        Me.ButtonEx_rtbSBColor.Text = "部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下地色"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbSBColor, "選択した部分の下地色に対する設定画面を開きます。")
        Me.ButtonEx_rtbSBColor.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbSFColor
        '
        Me.ButtonEx_rtbSFColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbSFColor.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbSFColor.Location = New System.Drawing.Point(12, 0)
        Me.ButtonEx_rtbSFColor.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbSFColor.Name = "ButtonEx_rtbSFColor"
        Me.ButtonEx_rtbSFColor.Size = New System.Drawing.Size(3, 60)
        Me.ButtonEx_rtbSFColor.TabIndex = 48
        Me.ButtonEx_rtbSFColor.Text = "部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字色"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbSFColor, "選択した部分の文字色に対する設定画面を開きます。")
        Me.ButtonEx_rtbSFColor.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbABColorReset
        '
        Me.ButtonEx_rtbABColorReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbABColorReset.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbABColorReset.Location = New System.Drawing.Point(21, 60)
        Me.ButtonEx_rtbABColorReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbABColorReset.Name = "ButtonEx_rtbABColorReset"
        Me.ButtonEx_rtbABColorReset.Size = New System.Drawing.Size(3, 40)
        Me.ButtonEx_rtbABColorReset.TabIndex = 47
        Me.ButtonEx_rtbABColorReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbABColorReset, "全体の下地色を当初の色にリセットします。")
        Me.ButtonEx_rtbABColorReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbAFColorReset
        '
        Me.ButtonEx_rtbAFColorReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbAFColorReset.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbAFColorReset.Location = New System.Drawing.Point(3, 60)
        Me.ButtonEx_rtbAFColorReset.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbAFColorReset.Name = "ButtonEx_rtbAFColorReset"
        Me.ButtonEx_rtbAFColorReset.Size = New System.Drawing.Size(3, 40)
        Me.ButtonEx_rtbAFColorReset.TabIndex = 46
        Me.ButtonEx_rtbAFColorReset.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbAFColorReset, "全体の文字色を当初の色にリセットします。")
        Me.ButtonEx_rtbAFColorReset.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbABColor
        '
        Me.ButtonEx_rtbABColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbABColor.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbABColor.Location = New System.Drawing.Point(21, 0)
        Me.ButtonEx_rtbABColor.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbABColor.Name = "ButtonEx_rtbABColor"
        Me.ButtonEx_rtbABColor.Size = New System.Drawing.Size(3, 60)
        Me.ButtonEx_rtbABColor.TabIndex = 45
        Me.ButtonEx_rtbABColor.Text = "全体" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下地色"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbABColor, "全体の下地色の設定画面を開きます。")
        Me.ButtonEx_rtbABColor.UseVisualStyleBackColor = True
        '
        'ButtonEx_rtbAFColor
        '
        Me.ButtonEx_rtbAFColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_rtbAFColor.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_rtbAFColor.Location = New System.Drawing.Point(3, 0)
        Me.ButtonEx_rtbAFColor.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_rtbAFColor.Name = "ButtonEx_rtbAFColor"
        Me.ButtonEx_rtbAFColor.Size = New System.Drawing.Size(3, 60)
        Me.ButtonEx_rtbAFColor.TabIndex = 33
        Me.ButtonEx_rtbAFColor.Text = "全体" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字色"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_rtbAFColor, "全体の文字色の設定画面を開きます。")
        Me.ButtonEx_rtbAFColor.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(753, 113)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = Global.Microsoft.VisualBasic.ChrW(&H3000) & "スペース" & Global.Microsoft.VisualBasic.ChrW(&H3000)
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 8
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label25, 7, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label24, 7, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label23, 7, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_IDSP, 6, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_MMSP, 6, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_NNBSP, 6, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label22, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_NBSP, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label21, 5, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label20, 5, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label19, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label18, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label17, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label16, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label15, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label12, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label10, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label9, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_ZWSP, 4, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_HSP, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_THSP, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_PSP, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_FSP, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_6MSP, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_4MSP, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_3MSP, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_EMSP, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_ENSP, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_MQSP, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonEx_NQSP, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(753, 113)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(617, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(132, 27)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "Ideographic Space"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label25, "U+3000 █" & Global.Microsoft.VisualBasic.ChrW(&H3000) & "█ 全角スペース（表意文字スペース）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideographic Space")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(617, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(132, 27)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "Medium Mathematical Space"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label24, "U+205F █" & Global.Microsoft.VisualBasic.ChrW(&H205F) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medium Mathematical Space")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(617, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(132, 27)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "Narrow No-Break Space"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label23, "U+202F █" & Global.Microsoft.VisualBasic.ChrW(&H202F) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Narrow No-Break Space")
        '
        'ButtonEx_IDSP
        '
        Me.ButtonEx_IDSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_IDSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_IDSP.Location = New System.Drawing.Point(548, 85)
        Me.ButtonEx_IDSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_IDSP.Name = "ButtonEx_IDSP"
        Me.ButtonEx_IDSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_IDSP.TabIndex = 71
        Me.ButtonEx_IDSP.Text = "IDSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_IDSP, "U+3000 █" & Global.Microsoft.VisualBasic.ChrW(&H3000) & "█ 全角スペース" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideographic Space")
        Me.ButtonEx_IDSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_MMSP
        '
        Me.ButtonEx_MMSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_MMSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_MMSP.Location = New System.Drawing.Point(548, 57)
        Me.ButtonEx_MMSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_MMSP.Name = "ButtonEx_MMSP"
        Me.ButtonEx_MMSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_MMSP.TabIndex = 70
        Me.ButtonEx_MMSP.Text = "MMSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_MMSP, "U+205F █" & Global.Microsoft.VisualBasic.ChrW(&H205F) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medium Mathematical Space")
        Me.ButtonEx_MMSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_NNBSP
        '
        Me.ButtonEx_NNBSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_NNBSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_NNBSP.Location = New System.Drawing.Point(548, 29)
        Me.ButtonEx_NNBSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_NNBSP.Name = "ButtonEx_NNBSP"
        Me.ButtonEx_NNBSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_NNBSP.TabIndex = 69
        Me.ButtonEx_NNBSP.Text = "NNBSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_NNBSP, "U+202F █" & Global.Microsoft.VisualBasic.ChrW(&H202F) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Narrow No-Break Space")
        Me.ButtonEx_NNBSP.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(617, 1)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 27)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "No-Break Space"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label22, "U+00A0 █" & Global.Microsoft.VisualBasic.ChrW(&HA0) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No-Break Space")
        '
        'ButtonEx_NBSP
        '
        Me.ButtonEx_NBSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_NBSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_NBSP.Location = New System.Drawing.Point(548, 1)
        Me.ButtonEx_NBSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_NBSP.Name = "ButtonEx_NBSP"
        Me.ButtonEx_NBSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_NBSP.TabIndex = 67
        Me.ButtonEx_NBSP.Text = "NBSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_NBSP, "U+00A0 █" & Global.Microsoft.VisualBasic.ChrW(&HA0) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No-Break Space")
        Me.ButtonEx_NBSP.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(425, 85)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 27)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "Zero width Space"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label21, "U+200B █" & Global.Microsoft.VisualBasic.ChrW(&H200B) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zero width Space")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(425, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(119, 27)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "Hair Space"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label20, "U+200A █" & Global.Microsoft.VisualBasic.ChrW(&H200A) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hair Space")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(425, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(119, 27)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "Thin Space"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label19, "U+2009 █" & Global.Microsoft.VisualBasic.ChrW(&H2009) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thin Space")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(425, 1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(119, 27)
        Me.Label18.TabIndex = 63
        Me.Label18.Text = "Punctuation Space"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label18, "U+2008 █" & Global.Microsoft.VisualBasic.ChrW(&H2008) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Punctuation Space")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(233, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(119, 27)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "Figure Space"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label17, "U+2007 █" & Global.Microsoft.VisualBasic.ChrW(&H2007) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Figure Space")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(233, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(119, 27)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "Six-per-Em Space"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label16, "U+2006 █" & Global.Microsoft.VisualBasic.ChrW(&H2006) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Six-per-Em Space")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(233, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(119, 27)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "Four-per-Em Space"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label15, "U+2005 █" & Global.Microsoft.VisualBasic.ChrW(&H2005) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Four-per-Em Space")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(233, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 27)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "Three-per-Em Space"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label12, "U+2004 █" & Global.Microsoft.VisualBasic.ChrW(&H2004) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three-per-Em Space")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(70, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 27)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Em Space"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label11, "U+2003 █" & Global.Microsoft.VisualBasic.ChrW(&H2003) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Em Space")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(70, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 27)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "En Space"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label10, "U+2002 █" & Global.Microsoft.VisualBasic.ChrW(&H2002) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En Space")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(70, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 27)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "Em Quad"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label9, "U+2001 █" & Global.Microsoft.VisualBasic.ChrW(&H2001) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Em Quad")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(70, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 27)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "En Quad"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label8, "U+2000 █" & Global.Microsoft.VisualBasic.ChrW(&H2000) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En Quad")
        '
        'ButtonEx_ZWSP
        '
        Me.ButtonEx_ZWSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_ZWSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_ZWSP.Location = New System.Drawing.Point(356, 85)
        Me.ButtonEx_ZWSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_ZWSP.Name = "ButtonEx_ZWSP"
        Me.ButtonEx_ZWSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_ZWSP.TabIndex = 54
        Me.ButtonEx_ZWSP.Text = "ZWSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_ZWSP, "U+200B █" & Global.Microsoft.VisualBasic.ChrW(&H200B) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zero width Space")
        Me.ButtonEx_ZWSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_HSP
        '
        Me.ButtonEx_HSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_HSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_HSP.Location = New System.Drawing.Point(356, 57)
        Me.ButtonEx_HSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_HSP.Name = "ButtonEx_HSP"
        Me.ButtonEx_HSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_HSP.TabIndex = 53
        Me.ButtonEx_HSP.Text = "HSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_HSP, "U+200A █" & Global.Microsoft.VisualBasic.ChrW(&H200A) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hair Space")
        Me.ButtonEx_HSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_THSP
        '
        Me.ButtonEx_THSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_THSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_THSP.Location = New System.Drawing.Point(356, 29)
        Me.ButtonEx_THSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_THSP.Name = "ButtonEx_THSP"
        Me.ButtonEx_THSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_THSP.TabIndex = 52
        Me.ButtonEx_THSP.Text = "THSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_THSP, "U+2009 █" & Global.Microsoft.VisualBasic.ChrW(&H2009) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thin Space")
        Me.ButtonEx_THSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_PSP
        '
        Me.ButtonEx_PSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_PSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_PSP.Location = New System.Drawing.Point(356, 1)
        Me.ButtonEx_PSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_PSP.Name = "ButtonEx_PSP"
        Me.ButtonEx_PSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_PSP.TabIndex = 51
        Me.ButtonEx_PSP.Text = "PSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_PSP, "U+2008 █" & Global.Microsoft.VisualBasic.ChrW(&H2008) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Punctuation Space")
        Me.ButtonEx_PSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_FSP
        '
        Me.ButtonEx_FSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_FSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_FSP.Location = New System.Drawing.Point(164, 85)
        Me.ButtonEx_FSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_FSP.Name = "ButtonEx_FSP"
        Me.ButtonEx_FSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_FSP.TabIndex = 50
        Me.ButtonEx_FSP.Text = "FSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_FSP, "U+2007 █" & Global.Microsoft.VisualBasic.ChrW(&H2007) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Figure Space")
        Me.ButtonEx_FSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_6MSP
        '
        Me.ButtonEx_6MSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_6MSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_6MSP.Location = New System.Drawing.Point(164, 57)
        Me.ButtonEx_6MSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_6MSP.Name = "ButtonEx_6MSP"
        Me.ButtonEx_6MSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_6MSP.TabIndex = 49
        Me.ButtonEx_6MSP.Text = "6/EMSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_6MSP, "U+2006 █" & Global.Microsoft.VisualBasic.ChrW(&H2006) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Six-per-Em Space")
        Me.ButtonEx_6MSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_4MSP
        '
        Me.ButtonEx_4MSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_4MSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_4MSP.Location = New System.Drawing.Point(164, 29)
        Me.ButtonEx_4MSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_4MSP.Name = "ButtonEx_4MSP"
        Me.ButtonEx_4MSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_4MSP.TabIndex = 48
        Me.ButtonEx_4MSP.Text = "4/EMSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_4MSP, "U+2005 █" & Global.Microsoft.VisualBasic.ChrW(&H2005) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Four-per-Em Space")
        Me.ButtonEx_4MSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_3MSP
        '
        Me.ButtonEx_3MSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_3MSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_3MSP.Location = New System.Drawing.Point(164, 1)
        Me.ButtonEx_3MSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_3MSP.Name = "ButtonEx_3MSP"
        Me.ButtonEx_3MSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_3MSP.TabIndex = 47
        Me.ButtonEx_3MSP.Text = "3/EMSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_3MSP, "U+2004 █" & Global.Microsoft.VisualBasic.ChrW(&H2004) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three-per-Em Space")
        Me.ButtonEx_3MSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_EMSP
        '
        Me.ButtonEx_EMSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_EMSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_EMSP.Location = New System.Drawing.Point(1, 85)
        Me.ButtonEx_EMSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_EMSP.Name = "ButtonEx_EMSP"
        Me.ButtonEx_EMSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_EMSP.TabIndex = 46
        Me.ButtonEx_EMSP.Text = "EMSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_EMSP, "U+2003 █" & Global.Microsoft.VisualBasic.ChrW(&H2003) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Em Space")
        Me.ButtonEx_EMSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_ENSP
        '
        Me.ButtonEx_ENSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_ENSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_ENSP.Location = New System.Drawing.Point(1, 57)
        Me.ButtonEx_ENSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_ENSP.Name = "ButtonEx_ENSP"
        Me.ButtonEx_ENSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_ENSP.TabIndex = 45
        Me.ButtonEx_ENSP.Text = "ENSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_ENSP, "U+2002 █" & Global.Microsoft.VisualBasic.ChrW(&H2002) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En Space")
        Me.ButtonEx_ENSP.UseVisualStyleBackColor = True
    End Sub

End Class
