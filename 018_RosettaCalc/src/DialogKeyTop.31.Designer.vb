Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogKeyTop))
        '
        'ExButtonL_waru
        '
        Me.ExButtonL_waru.TabIndex = 38
        Me.ExButtonL_waru.Text = "÷"
        Me.ExButtonL_waru.UseVisualStyleBackColor = False
        '
        'ExButtonS_Mminus
        '
        Me.ExButtonS_Mminus.BackColor = System.Drawing.Color.RoyalBlue
        Me.ExButtonS_Mminus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonS_Mminus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonS_Mminus.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ExButtonS_Mminus.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonS_Mminus.Location = New System.Drawing.Point(293, 75)
        Me.ExButtonS_Mminus.Name = "ExButtonS_Mminus"
        Me.ExButtonS_Mminus.Size = New System.Drawing.Size(56, 30)
        Me.ExButtonS_Mminus.TabIndex = 41
        Me.ExButtonS_Mminus.Text = "M－"
        Me.ExButtonS_Mminus.UseVisualStyleBackColor = False
        '
        'ExButtonS_Mplus
        '
        Me.ExButtonS_Mplus.BackColor = System.Drawing.Color.RoyalBlue
        Me.ExButtonS_Mplus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonS_Mplus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonS_Mplus.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ExButtonS_Mplus.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonS_Mplus.Location = New System.Drawing.Point(293, 111)
        Me.ExButtonS_Mplus.Name = "ExButtonS_Mplus"
        Me.ExButtonS_Mplus.Size = New System.Drawing.Size(56, 30)
        Me.ExButtonS_Mplus.TabIndex = 42
        Me.ExButtonS_Mplus.Text = "M＋"
        Me.ExButtonS_Mplus.UseVisualStyleBackColor = False
        '
        'ExButtonSS_plusminus
        '
        Me.ExButtonSS_plusminus.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonSS_plusminus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonSS_plusminus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonSS_plusminus.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.55!, System.Drawing.FontStyle.Bold)
        Me.ExButtonSS_plusminus.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonSS_plusminus.Location = New System.Drawing.Point(3, 3)
        Me.ExButtonSS_plusminus.Name = "ExButtonSS_plusminus"
        Me.ExButtonSS_plusminus.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonSS_plusminus.TabIndex = 46
        Me.ExButtonSS_plusminus.Text = "＋/－"
        Me.ExButtonSS_plusminus.UseVisualStyleBackColor = False
        '
        'ExButtonL_C
        '
        Me.ExButtonL_C.BackColor = System.Drawing.Color.OrangeRed
        Me.ExButtonL_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_C.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_C.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_C.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_C.Location = New System.Drawing.Point(3, 75)
        Me.ExButtonL_C.Name = "ExButtonL_C"
        Me.ExButtonL_C.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_C.TabIndex = 44
        Me.ExButtonL_C.Text = "Ｃ"
        Me.ExButtonL_C.UseVisualStyleBackColor = False
        '
        'ExButtonSS_MRC
        '
        Me.ExButtonSS_MRC.BackColor = System.Drawing.Color.RoyalBlue
        Me.ExButtonSS_MRC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonSS_MRC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonSS_MRC.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.55!, System.Drawing.FontStyle.Bold)
        Me.ExButtonSS_MRC.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonSS_MRC.Location = New System.Drawing.Point(293, 39)
        Me.ExButtonSS_MRC.Name = "ExButtonSS_MRC"
        Me.ExButtonSS_MRC.Size = New System.Drawing.Size(56, 30)
        Me.ExButtonSS_MRC.TabIndex = 47
        Me.ExButtonSS_MRC.Text = "ＭＲＣ"
        Me.ExButtonSS_MRC.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 19
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(352, 177)
        Me.ListBox1.TabIndex = 48
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel6.ColumnCount = 8
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel9, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel8, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.CheckBoxBaseFont, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(10, 528)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(754, 34)
        Me.TableLayoutPanel6.TabIndex = 55
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.Controls.Add(Me.RBExCA2, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RBExCA1, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RBExCA0, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(553, 2)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(199, 30)
        Me.TableLayoutPanel9.TabIndex = 3
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.Controls.Add(Me.RBExCL1, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RBExCL2, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RBExCL0, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(352, 2)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(197, 30)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RBExBS2, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RBExBS1, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RBExBS0, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(151, 2)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(197, 30)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'DialogKeyTop
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(769, 601)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogKeyTop"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RosettaCalc・テンキー変更"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel37.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridViewSC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.DataGridViewNB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel_dentakuKeys.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
