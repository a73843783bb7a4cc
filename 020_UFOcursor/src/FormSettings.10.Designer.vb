Partial Class FormSettings
    Inherits System.Windows.Forms.Form



    'メモ:  以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSettings))
        Me.Label166.Location = New System.Drawing.Point(738, 381)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(22, 15)
        Me.Label166.TabIndex = 94
        Me.Label166.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.Location = New System.Drawing.Point(423, 334)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(254, 16)
        Me.Label167.TabIndex = 93
        Me.Label167.Text = "ＵＦＯカーソルでの方向自動切替の１拍"
        '
        'Label_miliSecAreaLine
        '
        Me.Label_miliSecAreaLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_miliSecAreaLine.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_miliSecAreaLine.Location = New System.Drawing.Point(680, 312)
        Me.Label_miliSecAreaLine.Name = "Label_miliSecAreaLine"
        Me.Label_miliSecAreaLine.Size = New System.Drawing.Size(59, 18)
        Me.Label_miliSecAreaLine.TabIndex = 92
        Me.Label_miliSecAreaLine.Text = "0"
        Me.Label_miliSecAreaLine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(738, 334)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(22, 15)
        Me.Label129.TabIndex = 91
        Me.Label129.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.Location = New System.Drawing.Point(378, 312)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(299, 16)
        Me.Label164.TabIndex = 90
        Me.Label164.Text = "初期エリア選択画面での枠線自動進行の１拍"
        '
        'Label_miliSec2
        '
        Me.Label_miliSec2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_miliSec2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_miliSec2.Location = New System.Drawing.Point(680, 270)
        Me.Label_miliSec2.Name = "Label_miliSec2"
        Me.Label_miliSec2.Size = New System.Drawing.Size(59, 18)
        Me.Label_miliSec2.TabIndex = 85
        Me.Label_miliSec2.Text = "0"
        Me.Label_miliSec2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(738, 313)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 15)
        Me.Label55.TabIndex = 84
        Me.Label55.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(490, 270)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(187, 16)
        Me.Label56.TabIndex = 83
        Me.Label56.Text = "基準となるメトロノームの１拍"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(738, 271)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(22, 15)
        Me.Label47.TabIndex = 81
        Me.Label47.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(284, 380)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(393, 16)
        Me.Label36.TabIndex = 80
        Me.Label36.Text = "（参考）コントロールパネルで設定済の、ダブルクリック許容間隔"
        '
        'ButtonControlpanelMouse
        '
        Me.ButtonControlpanelMouse.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonControlpanelMouse.Location = New System.Drawing.Point(474, 398)
        Me.ButtonControlpanelMouse.Name = "ButtonControlpanelMouse"
        Me.ButtonControlpanelMouse.Size = New System.Drawing.Size(282, 25)
        Me.ButtonControlpanelMouse.TabIndex = 8
        Me.ButtonControlpanelMouse.Text = "コントロールパネルの「マウスのプロパティ」を開く"
        Me.ButtonControlpanelMouse.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(29, 226)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(645, 13)
        Me.Label127.TabIndex = 86
        Me.Label127.Text = "コントロールパネルで設定済のダブルクリックの間隔は、数値では示されないことが多いので、参考のために下に表示しています。"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.Location = New System.Drawing.Point(45, 314)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(239, 48)
        Me.Label219.TabIndex = 115
        Me.Label219.Text = "移動速度の上記数値は「█ (高速)」の場合です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「▆ (中速)」　では２倍、" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「▃ (低速)」　では４倍、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「▂ (超低速)」では" & _
            "８倍、の数値になります。"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'ExButtonCenter
        '
        Me.ExButtonCenter.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ExButtonCenter.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ExButtonCenter.FlatAppearance.BorderSize = 0
        Me.ExButtonCenter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonCenter.Font = New System.Drawing.Font("MS UI Gothic", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExButtonCenter.Location = New System.Drawing.Point(46, 46)
        Me.ExButtonCenter.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonCenter.Name = "ExButtonCenter"
        Me.ExButtonCenter.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonCenter.TabIndex = 96
        Me.ExButtonCenter.TabStop = False
        Me.ExButtonCenter.UseVisualStyleBackColor = False
        '
        'ExButtonUL
        '
        Me.ExButtonUL.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonUL.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ExButtonUL.FlatAppearance.BorderSize = 0
        Me.ExButtonUL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonUL.Font = New System.Drawing.Font("MS UI Gothic", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonUL.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonUL.Location = New System.Drawing.Point(10, 10)
        Me.ExButtonUL.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonUL.Name = "ExButtonUL"
        Me.ExButtonUL.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonUL.TabIndex = 97
        Me.ExButtonUL.TabStop = False
        Me.ExButtonUL.Text = "↖"
        Me.ExButtonUL.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ExButtonUL.UseVisualStyleBackColor = False
        '
        'ExButtonBL
        '
        Me.ExButtonBL.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonBL.FlatAppearance.BorderSize = 0
        Me.ExButtonBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonBL.Font = New System.Drawing.Font("MS UI Gothic", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonBL.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonBL.Location = New System.Drawing.Point(10, 82)
        Me.ExButtonBL.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonBL.Name = "ExButtonBL"
        Me.ExButtonBL.Size = New System.Drawing.Size(34, 35)
        Me.ExButtonBL.TabIndex = 99
        Me.ExButtonBL.TabStop = False
        Me.ExButtonBL.Text = "↙"
        Me.ExButtonBL.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ExButtonBL.UseVisualStyleBackColor = False
        '
        'ExButtonBR
        '
        Me.ExButtonBR.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonBR.FlatAppearance.BorderSize = 0
        Me.ExButtonBR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonBR.Font = New System.Drawing.Font("MS UI Gothic", 11.8125!, System.Drawing.FontStyle.Bold)
        Me.ExButtonBR.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonBR.Location = New System.Drawing.Point(82, 82)
        Me.ExButtonBR.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonBR.Name = "ExButtonBR"
        Me.ExButtonBR.Size = New System.Drawing.Size(35, 35)
        Me.ExButtonBR.TabIndex = 93
        Me.ExButtonBR.TabStop = False
        Me.ExButtonBR.Text = "↘"
        Me.ExButtonBR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ExButtonBR.UseVisualStyleBackColor = False
        '
        'ExButtonML
        '
        Me.ExButtonML.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonML.FlatAppearance.BorderSize = 0
        Me.ExButtonML.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonML.Font = New System.Drawing.Font("MS UI Gothic", 11.475!)
        Me.ExButtonML.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonML.Location = New System.Drawing.Point(10, 46)
        Me.ExButtonML.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonML.Name = "ExButtonML"
        Me.ExButtonML.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonML.TabIndex = 98
        Me.ExButtonML.TabStop = False
        Me.ExButtonML.Text = "←"
        Me.ExButtonML.UseVisualStyleBackColor = False
        '
        'ExButtonUM
        '
        Me.ExButtonUM.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonUM.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ExButtonUM.FlatAppearance.BorderSize = 0
        Me.ExButtonUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonUM.Font = New System.Drawing.Font("MS UI Gothic", 11.475!)
        Me.ExButtonUM.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonUM.Location = New System.Drawing.Point(46, 10)
        Me.ExButtonUM.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonUM.Name = "ExButtonUM"
        Me.ExButtonUM.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonUM.TabIndex = 94
        Me.ExButtonUM.TabStop = False
        Me.ExButtonUM.Text = "↑"
        Me.ExButtonUM.UseVisualStyleBackColor = False
        '
        'ExButtonMR
        '
        Me.ExButtonMR.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonMR.FlatAppearance.BorderSize = 0
        Me.ExButtonMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonMR.Font = New System.Drawing.Font("MS UI Gothic", 11.475!)
        Me.ExButtonMR.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonMR.Location = New System.Drawing.Point(82, 46)
        Me.ExButtonMR.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonMR.Name = "ExButtonMR"
        Me.ExButtonMR.Size = New System.Drawing.Size(35, 34)
        Me.ExButtonMR.TabIndex = 92
        Me.ExButtonMR.TabStop = False
        Me.ExButtonMR.Text = "→"
        Me.ExButtonMR.UseVisualStyleBackColor = False
        '
        'ExButtonBM
        '
        Me.ExButtonBM.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonBM.FlatAppearance.BorderSize = 0
        Me.ExButtonBM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonBM.Font = New System.Drawing.Font("MS UI Gothic", 11.475!)
        Me.ExButtonBM.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonBM.Location = New System.Drawing.Point(46, 82)
        Me.ExButtonBM.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonBM.Name = "ExButtonBM"
        Me.ExButtonBM.Size = New System.Drawing.Size(34, 35)
        Me.ExButtonBM.TabIndex = 95
        Me.ExButtonBM.TabStop = False
        Me.ExButtonBM.Text = "↓"
        Me.ExButtonBM.UseVisualStyleBackColor = False
        '
        'ExButtonUR
        '
        Me.ExButtonUR.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonUR.FlatAppearance.BorderSize = 0
        Me.ExButtonUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonUR.Font = New System.Drawing.Font("MS UI Gothic", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonUR.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonUR.Location = New System.Drawing.Point(82, 10)
        Me.ExButtonUR.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonUR.Name = "ExButtonUR"
        Me.ExButtonUR.Size = New System.Drawing.Size(35, 34)
        Me.ExButtonUR.TabIndex = 91
        Me.ExButtonUR.TabStop = False
        Me.ExButtonUR.Text = "↗"
        Me.ExButtonUR.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ExButtonUR.UseVisualStyleBackColor = False
        '
        'Timer1_miliSecDX
        '
        Me.Timer1_miliSecDX.SynchronizingObject = Me
        '
        'FormSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ClientSize = New System.Drawing.Size(784, 610)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UFOカーソル　設定画面"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.NumericUpDownCycleRepeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar_miliSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_organ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_perco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_perca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.NumericUpDown_Area2Yoko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Area2Tate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ClickDepth2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDownP1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownP2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownP1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownP2x, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDown_Area1Tate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Area1Yoko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox_AreaNZworkDisp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown_ClickDepth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.NumericUpDown_LineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.NumericUpDown_lineSlower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown_brinkSlower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCarpetBlinkSample.ResumeLayout(False)
        Me.PanelCarpetBlinkSample.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown_through, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_speed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        CType(Me.DataGridViewCSP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.PictureBox_CursorNZworkDisp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ScannerSlower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.NumericUpDown_UFOslower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.TrackBarUFOcenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.PanelUFOsizeSample.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        CType(Me.NumericUpDownMacroCharPts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_MacroSlower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMacroLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBoxDoubleClick.ResumeLayout(False)
        Me.GroupBoxDoubleClick.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
