Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))

        '----<< テーブルレイアウト組み込み >>-----
        TableLayoutPanel_4.Controls.Add(ButtonMLF4, 0, 1)
        TableLayoutPanel_4.Controls.Add(ButtonMBL4, 0, 2)
        TableLayoutPanel_4.Controls.Add(ButtonMTP4, 1, 0)
        TableLayoutPanel_4.Controls.Add(ButtonMBT4, 1, 2)
        TableLayoutPanel_4.Cursor = Cursors.Default
        TableLayoutPanel_4.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel_4.Location = New System.Drawing.Point(5, 4)
        TableLayoutPanel_4.Margin = New System.Windows.Forms.Padding(3, 4, 2, 3)
        TableLayoutPanel_4.Name = "TableLayoutPanel_4"
        TableLayoutPanel_4.RowCount = 3
        TableLayoutPanel_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel_4.Size = New System.Drawing.Size(69, 69)
        TableLayoutPanel_4.TabIndex = 1

        '----<< テーブルレイアウト組み込み >>-----

        Timer1.Interval = 1000                    ' タイマーの間隔を設定(1秒)

        '<<連続撮影間隔2秒間に設定
        BurstTimer.Interval = 2000



        '-----<< タイトルバーの設定 >>-----
        Panel_TitleBar.Controls.Add(TableLayoutPanel_Control)

        Panel_TitleBar.Dock = System.Windows.Forms.DockStyle.Top
        Panel_TitleBar.Location = New System.Drawing.Point(0, 0)
        Panel_TitleBar.Margin = New System.Windows.Forms.Padding(0)
        Panel_TitleBar.Name = "Panel_TitleBar"
        Panel_TitleBar.Size = New System.Drawing.Size(814, 21)
        Panel_TitleBar.TabIndex = 15

        TableLayoutPanel_Control.ColumnCount = 6
        TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        TableLayoutPanel_Control.Controls.Add(Label_ControlTitlebar, 1, 0)
        TableLayoutPanel_Control.Controls.Add(Label_ControlIcon, 0, 0)
        TableLayoutPanel_Control.Controls.Add(Label_ControlMaximize, 3, 0)
        TableLayoutPanel_Control.Controls.Add(Label_ControlMinimize, 2, 0)
        TableLayoutPanel_Control.Controls.Add(Label_ControlClose, 4, 0)
        TableLayoutPanel_Control.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel_Control.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel_Control.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel_Control.Name = "TableLayoutPanel_Control"
        TableLayoutPanel_Control.RowCount = 1
        TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel_Control.Size = New System.Drawing.Size(814, 21)
        TableLayoutPanel_Control.TabIndex = 19

        Label_ControlTitlebar.AutoSize = True
        Label_ControlTitlebar.Dock = System.Windows.Forms.DockStyle.Fill
        Label_ControlTitlebar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label_ControlTitlebar.Location = New System.Drawing.Point(20, 0)
        Label_ControlTitlebar.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Label_ControlTitlebar.Name = "Label_ControlTitlebar"
        Label_ControlTitlebar.Size = New System.Drawing.Size(725, 20)
        Label_ControlTitlebar.TabIndex = 6
        Label_ControlTitlebar.Text = "Frame Capture"

        Label_ControlIcon.AutoSize = True
        Label_ControlIcon.Dock = System.Windows.Forms.DockStyle.Fill
        Label_ControlIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label_ControlIcon.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label_ControlIcon.Image = Global.FrameCapture.My.Resources.Resources.FrameCapture16
        Label_ControlIcon.Location = New System.Drawing.Point(0, 0)
        Label_ControlIcon.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Label_ControlIcon.Name = "Label_ControlIcon"
        Label_ControlIcon.Padding = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Label_ControlIcon.Size = New System.Drawing.Size(20, 19)
        Label_ControlIcon.TabIndex = 5


        '-----<< フォームの設定 >>-----
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 614)

        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainerBase_B)
        Me.Controls.Add(Panel_TitleBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0.85R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "610, 715"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel_BC.ResumeLayout(False)
        Me.Panel_BC.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.NumericUpDownSec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKeta1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel_BR.ResumeLayout(False)
        Me.TableLayoutPanel_BR.PerformLayout()
        Me.TableLayoutPanel_BR2.ResumeLayout(False)
        Me.TableLayoutPanel_BL.ResumeLayout(False)
        Me.TableLayoutPanel_BL.PerformLayout()
        Me.TableLayoutPanel_1.ResumeLayout(False)
        Me.SplitContainer_B.Panel1.ResumeLayout(False)
        Me.SplitContainer_B.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_B.ResumeLayout(False)
        Me.SplitContainer_T.Panel1.ResumeLayout(False)
        Me.SplitContainer_T.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_T, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_T.ResumeLayout(False)
        Me.SplitContainerSub1L.Panel1.ResumeLayout(False)
        Me.SplitContainerSub1L.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerSub1L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerSub1L.ResumeLayout(False)
        Me.SplitContainerSub1R.Panel1.ResumeLayout(False)
        Me.SplitContainerSub1R.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerSub1R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerSub1R.ResumeLayout(False)
        Me.TableLayoutPanel_T.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.SplitContainer_L.Panel1.ResumeLayout(False)
        Me.SplitContainer_L.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_L.ResumeLayout(False)
        Me.TableLayoutPanel_L.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.SplitContainer_R.Panel1.ResumeLayout(False)
        Me.SplitContainer_R.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_R.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel_R.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.SplitContainerSub2L.Panel1.ResumeLayout(False)
        Me.SplitContainerSub2L.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerSub2L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerSub2L.ResumeLayout(False)
        Me.SplitContainerSub2R.Panel1.ResumeLayout(False)
        Me.SplitContainerSub2R.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerSub2R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerSub2R.ResumeLayout(False)
        Me.TableLayoutPanel_B.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.NumericUpDownKeta2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKeta3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKeta4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSec4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSec3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainerBase_B.Panel1.ResumeLayout(False)
        Me.SplitContainerBase_B.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerBase_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerBase_B.ResumeLayout(False)
        Me.SplitContainerBase_T.Panel1.ResumeLayout(False)
        Me.SplitContainerBase_T.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerBase_T, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerBase_T.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_TC.ResumeLayout(False)
        Me.Panel_TC.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel_TR.ResumeLayout(False)
        Me.TableLayoutPanel_TR.PerformLayout()
        Me.TableLayoutPanel_TR2.ResumeLayout(False)
        Me.TableLayoutPanel_TL.ResumeLayout(False)
        Me.TableLayoutPanel_TL.PerformLayout()
        Me.TableLayoutPanel_2.ResumeLayout(False)
        Me.SplitContainerBase_L.Panel1.ResumeLayout(False)
        Me.SplitContainerBase_L.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerBase_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerBase_L.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel_LC.ResumeLayout(False)
        Me.Panel_LC.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel_LB.ResumeLayout(False)
        Me.TableLayoutPanel_LB.PerformLayout()
        Me.TableLayoutPanel_LB2.ResumeLayout(False)
        Me.TableLayoutPanel_LT.ResumeLayout(False)
        Me.TableLayoutPanel_LT.PerformLayout()
        Me.TableLayoutPanel_3.ResumeLayout(False)
        Me.SplitContainerBase_R.Panel1.ResumeLayout(False)
        Me.SplitContainerBase_R.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerBase_R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerBase_R.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel_RC.ResumeLayout(False)
        Me.Panel_RC.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel_RB.ResumeLayout(False)
        Me.TableLayoutPanel_RB.PerformLayout()
        Me.TableLayoutPanel_RB2.ResumeLayout(False)
        Me.TableLayoutPanel_RT.ResumeLayout(False)
        Me.TableLayoutPanel_RT.PerformLayout()
        Me.TableLayoutPanel_4.ResumeLayout(False)
        Me.Panel_TitleBar.ResumeLayout(False)
        Me.TableLayoutPanel_Control.ResumeLayout(False)
        Me.TableLayoutPanel_Control.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
