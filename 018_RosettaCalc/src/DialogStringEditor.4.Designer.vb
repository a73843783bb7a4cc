Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogStringEditor))
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_LRE, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_RLE, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label74, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label75, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(753, 113)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label82, 2)
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Location = New System.Drawing.Point(380, 38)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(150, 36)
        Me.Label82.TabIndex = 66
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label81, 2)
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Location = New System.Drawing.Point(595, 38)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label81.Size = New System.Drawing.Size(157, 36)
        Me.Label81.TabIndex = 65
        Me.Label81.Text = "First Strong Isolate"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label81, "U+2068 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "First Strong Isolate (FSI)")
        '
        'ButtonEx_FSI
        '
        Me.ButtonEx_FSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_FSI.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_FSI.Location = New System.Drawing.Point(534, 38)
        Me.ButtonEx_FSI.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_FSI.Name = "ButtonEx_FSI"
        Me.ButtonEx_FSI.Size = New System.Drawing.Size(60, 36)
        Me.ButtonEx_FSI.TabIndex = 64
        Me.ButtonEx_FSI.Text = "FSI"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_FSI, "U+2068 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "First Strong Isolate (FSI)")
        Me.ButtonEx_FSI.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label80, 2)
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Location = New System.Drawing.Point(595, 75)
        Me.Label80.Margin = New System.Windows.Forms.Padding(0)
        Me.Label80.Name = "Label80"
        Me.Label80.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label80.Size = New System.Drawing.Size(157, 37)
        Me.Label80.TabIndex = 63
        Me.Label80.Text = "Pop Directional Isolate"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label80, "U+2069 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pop Directional Isolate (PDI)")
        '
        'ButtonEx_PDI
        '
        Me.ButtonEx_PDI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_PDI.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_PDI.Location = New System.Drawing.Point(534, 75)
        Me.ButtonEx_PDI.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_PDI.Name = "ButtonEx_PDI"
        Me.ButtonEx_PDI.Size = New System.Drawing.Size(60, 37)
        Me.ButtonEx_PDI.TabIndex = 62
        Me.ButtonEx_PDI.Text = "PDI"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_PDI, "U+2069 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pop Directional Isolate (PDI)")
        Me.ButtonEx_PDI.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label79, 2)
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Location = New System.Drawing.Point(1, 75)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(156, 37)
        Me.Label79.TabIndex = 60
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Location = New System.Drawing.Point(659, 1)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(90, 36)
        Me.Label78.TabIndex = 59
        Me.Label78.Text = "Right-to-Left Isolate"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label78, "U+2067 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Isolate (RLI)")
        '
        'ButtonEx_RLI
        '
        Me.ButtonEx_RLI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_RLI.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_RLI.Location = New System.Drawing.Point(595, 1)
        Me.ButtonEx_RLI.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_RLI.Name = "ButtonEx_RLI"
        Me.ButtonEx_RLI.Size = New System.Drawing.Size(60, 36)
        Me.ButtonEx_RLI.TabIndex = 58
        Me.ButtonEx_RLI.Text = "RLI"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_RLI, "U+2067 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Isolate (RLI)")
        Me.ButtonEx_RLI.UseVisualStyleBackColor = True
        '
        'ButtonEx_LRI
        '
        Me.ButtonEx_LRI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_LRI.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_LRI.Location = New System.Drawing.Point(473, 1)
        Me.ButtonEx_LRI.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_LRI.Name = "ButtonEx_LRI"
        Me.ButtonEx_LRI.Size = New System.Drawing.Size(60, 36)
        Me.ButtonEx_LRI.TabIndex = 57
        Me.ButtonEx_LRI.Text = "LRI"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_LRI, "U+2066 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Isolate (LRI)")
        Me.ButtonEx_LRI.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Location = New System.Drawing.Point(380, 1)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(89, 36)
        Me.Label77.TabIndex = 56
        Me.Label77.Text = "Left-to-Right Isolate"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label77, "U+2066 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Isolate (LRI)")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label7, 2)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(219, 75)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(156, 37)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Pop Directional Format"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label7, "U+202C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pop Directional Format (PDF)")
        '
        'ButtonEx_PDF
        '
        Me.ButtonEx_PDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_PDF.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_PDF.Location = New System.Drawing.Point(158, 75)
        Me.ButtonEx_PDF.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_PDF.Name = "ButtonEx_PDF"
        Me.ButtonEx_PDF.Size = New System.Drawing.Size(60, 37)
        Me.ButtonEx_PDF.TabIndex = 52
        Me.ButtonEx_PDF.Text = "PDF"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_PDF, "U+202C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pop Directional Format (PDF)")
        Me.ButtonEx_PDF.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(283, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 36)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Right-to-Left Override"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label6, "U+202E 　　　　　【非推奨】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Override (RLO)")
        '
        'ButtonEx_RLO
        '
        Me.ButtonEx_RLO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_RLO.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_RLO.Location = New System.Drawing.Point(219, 38)
        Me.ButtonEx_RLO.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_RLO.Name = "ButtonEx_RLO"
        Me.ButtonEx_RLO.Size = New System.Drawing.Size(60, 36)
        Me.ButtonEx_RLO.TabIndex = 50
        Me.ButtonEx_RLO.Text = "RLO"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_RLO, "U+202E 　　　　　【非推奨】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Override (RLO)")
        Me.ButtonEx_RLO.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(4, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 36)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Left-to-Right Override"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label5, "U+202D 　　　　　【非推奨】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Override (LRO)")
        '
        'ButtonEx_LRO
        '
        Me.ButtonEx_LRO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_LRO.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_LRO.Location = New System.Drawing.Point(97, 38)
        Me.ButtonEx_LRO.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_LRO.Name = "ButtonEx_LRO"
        Me.ButtonEx_LRO.Size = New System.Drawing.Size(60, 36)
        Me.ButtonEx_LRO.TabIndex = 48
        Me.ButtonEx_LRO.Text = "LRO"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_LRO, "U+202D 　　　　　【非推奨】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Override (LRO)")
        Me.ButtonEx_LRO.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(283, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 36)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Right-to-Left Embedding"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label4, "U+202B " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Embedding (RLE)")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(4, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 36)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Left-to-Right Embedding"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label3, "U+202A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Embedding (LRE)")
        '
        'ButtonEx_LRE
        '
        Me.ButtonEx_LRE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_LRE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_LRE.Location = New System.Drawing.Point(97, 1)
        Me.ButtonEx_LRE.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_LRE.Name = "ButtonEx_LRE"
        Me.ButtonEx_LRE.Size = New System.Drawing.Size(60, 36)
        Me.ButtonEx_LRE.TabIndex = 43
        Me.ButtonEx_LRE.Text = "LRE"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_LRE, "U+202A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Embedding (LRE)")
        Me.ButtonEx_LRE.UseVisualStyleBackColor = True
        '
        'ButtonEx_RLE
        '
        Me.ButtonEx_RLE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_RLE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_RLE.Location = New System.Drawing.Point(219, 1)
        Me.ButtonEx_RLE.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_RLE.Name = "ButtonEx_RLE"
        Me.ButtonEx_RLE.Size = New System.Drawing.Size(60, 36)
        Me.ButtonEx_RLE.TabIndex = 44
        Me.ButtonEx_RLE.Text = "RLE"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_RLE, "U+202B " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Embedding (RLE)")
        Me.ButtonEx_RLE.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label74, 2)
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Location = New System.Drawing.Point(380, 75)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(150, 37)
        Me.Label74.TabIndex = 54
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Location = New System.Drawing.Point(158, 1)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label75, 2)
        Me.Label75.Size = New System.Drawing.Size(60, 73)
        Me.Label75.TabIndex = 55
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'DialogStringEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 340)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DialogStringEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "文字列編集"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
