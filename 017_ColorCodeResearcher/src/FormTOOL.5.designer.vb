Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTOOL))
        '
        'NumericUpDownHSL_L
        '
        Me.NumericUpDownHSL_L.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSL_L.TabIndex = 44
        Me.NumericUpDownHSL_L.TabStop = False
        Me.NumericUpDownHSL_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarHSL_H
        '
        Me.TrackBarHSL_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSL_H.LargeChange = 1
        Me.TrackBarHSL_H.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarHSL_H.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSL_H.Maximum = 100
        Me.TrackBarHSL_H.Name = "TrackBarHSL_H"
        Me.TrackBarHSL_H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarHSL_H.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarHSL_H.TabIndex = 52
        Me.TrackBarHSL_H.TabStop = False
        Me.TrackBarHSL_H.TickFrequency = 25
        Me.TrackBarHSL_H.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.LabelCMYK_K, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelCMYK_Y, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelCMYK_M, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.LabelCMYK_C, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.TrackBarCMYK_K, 2, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.NumericUpDownCMYK_K, 1, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.TrackBarCMYK_Y, 2, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.TrackBarCMYK_M, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.NumericUpDownCMYK_C, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.NumericUpDownCMYK_M, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.NumericUpDownCMYK_Y, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.TrackBarCMYK_C, 2, 0)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(34, 397)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 4
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(323, 97)
        Me.TableLayoutPanel12.TabIndex = 7
        '
        'TrackBarCMYK_K
        '
        Me.TrackBarCMYK_K.BackColor = System.Drawing.Color.Black
        Me.TrackBarCMYK_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarCMYK_K.LargeChange = 1
        Me.TrackBarCMYK_K.Location = New System.Drawing.Point(98, 73)
        Me.TrackBarCMYK_K.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarCMYK_K.Maximum = 100
        Me.TrackBarCMYK_K.Name = "TrackBarCMYK_K"
        Me.TrackBarCMYK_K.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarCMYK_K.TabIndex = 68
        Me.TrackBarCMYK_K.TabStop = False
        Me.TrackBarCMYK_K.TickFrequency = 25
        Me.TrackBarCMYK_K.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownCMYK_K
        '
        Me.NumericUpDownCMYK_K.BackColor = System.Drawing.Color.Black
        Me.NumericUpDownCMYK_K.DecimalPlaces = 2
        Me.NumericUpDownCMYK_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownCMYK_K.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCMYK_K.ForeColor = System.Drawing.Color.White
        Me.NumericUpDownCMYK_K.Location = New System.Drawing.Point(25, 73)
        Me.NumericUpDownCMYK_K.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownCMYK_K.Name = "NumericUpDownCMYK_K"
        Me.NumericUpDownCMYK_K.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownCMYK_K.TabIndex = 66
        Me.NumericUpDownCMYK_K.TabStop = False
        Me.NumericUpDownCMYK_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarCMYK_Y
        '
        Me.TrackBarCMYK_Y.BackColor = System.Drawing.Color.Yellow
        Me.TrackBarCMYK_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarCMYK_Y.LargeChange = 1
        Me.TrackBarCMYK_Y.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarCMYK_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarCMYK_Y.Maximum = 100
        Me.TrackBarCMYK_Y.Name = "TrackBarCMYK_Y"
        Me.TrackBarCMYK_Y.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarCMYK_Y.TabIndex = 54
        Me.TrackBarCMYK_Y.TabStop = False
        Me.TrackBarCMYK_Y.TickFrequency = 25
        Me.TrackBarCMYK_Y.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarCMYK_M
        '
        Me.TrackBarCMYK_M.BackColor = System.Drawing.Color.Magenta
        Me.TrackBarCMYK_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarCMYK_M.LargeChange = 1
        Me.TrackBarCMYK_M.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarCMYK_M.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarCMYK_M.Maximum = 100
        Me.TrackBarCMYK_M.Name = "TrackBarCMYK_M"
        Me.TrackBarCMYK_M.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarCMYK_M.TabIndex = 53
        Me.TrackBarCMYK_M.TabStop = False
        Me.TrackBarCMYK_M.TickFrequency = 25
        Me.TrackBarCMYK_M.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownCMYK_C
        '
        Me.NumericUpDownCMYK_C.BackColor = System.Drawing.Color.Cyan
        Me.NumericUpDownCMYK_C.DecimalPlaces = 2
        Me.NumericUpDownCMYK_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownCMYK_C.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCMYK_C.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownCMYK_C.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownCMYK_C.Name = "NumericUpDownCMYK_C"
        Me.NumericUpDownCMYK_C.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownCMYK_C.TabIndex = 42
        Me.NumericUpDownCMYK_C.TabStop = False
        Me.NumericUpDownCMYK_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownCMYK_M
        '
        Me.NumericUpDownCMYK_M.BackColor = System.Drawing.Color.Magenta
        Me.NumericUpDownCMYK_M.DecimalPlaces = 2
        Me.NumericUpDownCMYK_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownCMYK_M.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCMYK_M.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownCMYK_M.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownCMYK_M.Name = "NumericUpDownCMYK_M"
        Me.NumericUpDownCMYK_M.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownCMYK_M.TabIndex = 43
        Me.NumericUpDownCMYK_M.TabStop = False
        Me.NumericUpDownCMYK_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownCMYK_Y
        '
        Me.NumericUpDownCMYK_Y.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownCMYK_Y.DecimalPlaces = 2
        Me.NumericUpDownCMYK_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownCMYK_Y.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCMYK_Y.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownCMYK_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownCMYK_Y.Name = "NumericUpDownCMYK_Y"
        Me.NumericUpDownCMYK_Y.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownCMYK_Y.TabIndex = 44
        Me.NumericUpDownCMYK_Y.TabStop = False
        Me.NumericUpDownCMYK_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarCMYK_C
        '
        Me.TrackBarCMYK_C.BackColor = System.Drawing.Color.Cyan
        Me.TrackBarCMYK_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarCMYK_C.LargeChange = 1
        Me.TrackBarCMYK_C.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarCMYK_C.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarCMYK_C.Maximum = 100
        Me.TrackBarCMYK_C.Name = "TrackBarCMYK_C"
        Me.TrackBarCMYK_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarCMYK_C.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarCMYK_C.TabIndex = 52
        Me.TrackBarCMYK_C.TabStop = False
        Me.TrackBarCMYK_C.TickFrequency = 25
        Me.TrackBarCMYK_C.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(484, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "#FFFFFF"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel18.ColumnCount = 4
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.cbxOUT, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.btnINN, 3, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.btnOUT, 3, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.LabelTXT, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.ComboBox1, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.cbxINN, 2, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 553)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(484, 50)
        Me.TableLayoutPanel18.TabIndex = 11
        '
        'ComboBox1
        '
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.DropDownHeight = 650
        Me.ComboBox1.DropDownWidth = 262
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Items.AddRange(New Object() {"RGB: 十進(実数)表記－カンマ空き", "RGB: 十進(実数)表記－カンマ詰め", "RGB: 十進(実数)表記－空白区切り", "RGB: 十進(実数)表記－タブ区切り", "ARGB: 十進(実数)表記－カンマ空き", "ARGB: 十進(実数)表記－カンマ詰め", "ARGB: 十進(実数)表記－空白区切り", "ARGB: 十進(実数)表記－タブ区切り", "RGB/CSS: #16進表記－小文字", "RGB/CSS: #16進表記－大文字", "CSS-rgb: 十進(実数)表記－カンマ空き", "CSS-rgb: 十進(実数)表記－カンマ詰め", "CSS-rgb: 十進(実数)表記－空白区切り", "CSS-rgb: 百分率(％)表記－カンマ空き", "CSS-rgb: 百分率(％)表記－カンマ詰め", "CSS-rgba: #16進表記－小文字", "CSS-rgba: #16進表記－大文字", "CSS-rgba: 十進(実数)表記－カンマ空き_割合", "CSS-rgba: 十進(実数)表記－空白区切り/割合", "CSS-rgba: 十進(実数)表記－空白区切り/％", "CSS-hsl（解析）: カンマ空き", "CSS-hsl（解析）: カンマ詰め", "CSS-hsl（解析）: 空白区切り", "CSS-hsla（解析）: カンマ空き_割合", "CSS-hsla（解析）: 空白区切り/割合", "CSS-hsla（解析）: 空白区切り/％", "CSS-hsl（指定）: カンマ空き", "CSS-hsl（指定）: カンマ詰め", "CSS-hsl（指定）: 空白区切り", "CSS-hsla（指定）: カンマ空き_割合", "CSS-hsla（指定）: 空白区切り/割合", "CSS-hsla（指定）: 空白区切り/％", "NTSC-Luminance: 加重平均法－％", "NTSC-Luminance: 加重平均法－255", ".NET-ARGB", "各種色名"})
        Me.ComboBox1.Location = New System.Drawing.Point(3, 25)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(286, 20)
        Me.ComboBox1.TabIndex = 3
        '
        'FormTOOL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 603)
        Me.Controls.Add(Me.TableLayoutPanel_Base)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormTOOL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "色調整ツール"
        Me.TableLayoutPanel_Base.ResumeLayout(False)
        Me.DblBfrPanel1.ResumeLayout(False)
        Me.DblBfrPanel1.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        CType(Me.TrackBarYPbPr_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarYPbPr_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYPbPr_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYPbPr_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYPbPr_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarYPbPr_Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        CType(Me.TrackBarYCbCr_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarYCbCr_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYCbCr_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYCbCr_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYCbCr_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarYCbCr_Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        CType(Me.TrackBarYUV_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarYUV_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYUV_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYUV_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYUV_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarYUV_Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel28.PerformLayout()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        CType(Me.TrackBarLab_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarLab_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLab_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLab_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLab_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarLab_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel27.PerformLayout()
        CType(Me.TrackBarXYZ_Z, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarXYZ_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownXYZ_X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownXYZ_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownXYZ_Z, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarXYZ_X, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        CType(Me.NumericUpDown_Bx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Gx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Rx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ColorB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ColorG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ColorR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        CType(Me.TrackBar_ColorA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.TrackBarHSV_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHSV_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSV_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSV_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSV_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHSV_H, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        CType(Me.TrackBarHSI_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHSI_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSI_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSI_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSI_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHSI_H, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelHSL.ResumeLayout(False)
        Me.TableLayoutPanelHSL.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.TrackBarHSL_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHSL_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSL_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSL_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHSL_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHSL_H, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        CType(Me.TrackBarCMYK_K, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCMYK_K, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCMYK_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCMYK_M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCMYK_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCMYK_M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCMYK_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCMYK_C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
