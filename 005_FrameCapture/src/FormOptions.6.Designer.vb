Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        '
        'ButtonResetPic
        '
        Me.ButtonResetPic.Location = New System.Drawing.Point(176, 0)
        Me.ButtonResetPic.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ButtonResetPic.Name = "ButtonResetPic"
        Me.ButtonResetPic.Size = New System.Drawing.Size(156, 21)
        Me.ButtonResetPic.TabIndex = 32
        Me.ButtonResetPic.Text = "アイコン"
        Me.ToolTip1.SetToolTip(Me.ButtonResetPic, "［アイコン］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリの起動／終了時に表示される、当アプリの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　アイコンにも使っている元画像（大）を用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当画面の画像表示域の画像をリセットします。（本来の大きさ＝150ｘ150px）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "隣の［画像変更］機能で画像を変更したあとに「元に戻す」場合や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当画面の大きさを調節して、アイコン画像の本来の大きさ（等倍迄）や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「拡大可」にして表示し直す場合などにご利用ください。")
        Me.ButtonResetPic.UseVisualStyleBackColor = True
        '
        'ButtonGETpic
        '
        Me.ButtonGETpic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGETpic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonGETpic.Location = New System.Drawing.Point(334, 0)
        Me.ButtonGETpic.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ButtonGETpic.Name = "ButtonGETpic"
        Me.ButtonGETpic.Size = New System.Drawing.Size(139, 21)
        Me.ButtonGETpic.TabIndex = 33
        Me.ButtonGETpic.Text = "画像"
        Me.ToolTip1.SetToolTip(Me.ButtonGETpic, "［画像］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　確認画面で現在表示中の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像を取得して、画質を調整できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当画面の画像表示域は、当初は狭いため、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "多くの場合、自動的に縮小して表示されますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠はドラッグ操作で拡げることができるようになっていますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示域を十分な大きさに拡げてから当機能を使えば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像の大きさによっては等倍でも取り込めるため、画質調整もしやすくなります。")
        Me.ButtonGETpic.UseVisualStyleBackColor = True
        '
        'ButtonDUPpic
        '
        Me.ButtonDUPpic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDUPpic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDUPpic.Location = New System.Drawing.Point(1000, 0)
        Me.ButtonDUPpic.Margin = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.ButtonDUPpic.Name = "ButtonDUPpic"
        Me.ButtonDUPpic.Size = New System.Drawing.Size(128, 21)
        Me.ButtonDUPpic.TabIndex = 38
        Me.ButtonDUPpic.Text = "複製"
        Me.ToolTip1.SetToolTip(Me.ButtonDUPpic, resources.GetString("ButtonDUPpic.ToolTip"))
        Me.ButtonDUPpic.UseVisualStyleBackColor = True
        '
        'CheckBoxGammaPLUS
        '
        Me.CheckBoxGammaPLUS.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxGammaPLUS.AutoSize = True
        Me.CheckBoxGammaPLUS.Checked = True
        Me.CheckBoxGammaPLUS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGammaPLUS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGammaPLUS.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CheckBoxGammaPLUS.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.CheckBoxGammaPLUS.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.CheckBoxGammaPLUS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.CheckBoxGammaPLUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxGammaPLUS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxGammaPLUS.Location = New System.Drawing.Point(735, 0)
        Me.CheckBoxGammaPLUS.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.CheckBoxGammaPLUS.Name = "CheckBoxGammaPLUS"
        Me.CheckBoxGammaPLUS.Size = New System.Drawing.Size(128, 21)
        Me.CheckBoxGammaPLUS.TabIndex = 36
        Me.CheckBoxGammaPLUS.Text = "補正"
        Me.CheckBoxGammaPLUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxGammaPLUS, resources.GetString("CheckBoxGammaPLUS.ToolTip"))
        Me.CheckBoxGammaPLUS.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'FormOptions
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1294, 433)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "FormOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "550, 470"
        Me.Text = "オプション"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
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
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.TableLayoutPanel32.PerformLayout()
        CType(Me.TrackBar_tgtA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_tgtA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        CType(Me.TrackBar_ColorA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownSizeHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSizeWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDownPointX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.NumericUpDownPointY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        CType(Me.TrackBarCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        CType(Me.TrackBarInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel33.PerformLayout()
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel31.PerformLayout()
        CType(Me.TrackBarJOSUU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownJOSUU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel27.PerformLayout()
        CType(Me.TrackBarXB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownXB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel26.PerformLayout()
        CType(Me.TrackBarXG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownXG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        CType(Me.TrackBarXR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownXR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        CType(Me.TrackBarRGBplusB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRGBplusB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        CType(Me.TrackBarRGBplusG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRGBplusG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        CType(Me.TrackBarRGBplusR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRGBplusR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        CType(Me.TrackBarSIKII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSIKII, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        CType(Me.TrackBarGAMMA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownGAMMA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        CType(Me.TrackBarRGBb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRGBb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        CType(Me.TrackBarRGBg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRGBg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.TrackBarRGBr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRGBr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.TrackBarContrast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownContrast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.TrackBarBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.TrackBarSATURATION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSATURATION, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
