Imports System.Math
Imports System.Numerics
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart63()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'LbsHexa
        '
        Me.ToolTip2.SetToolTip(Me.LbsHexa, resources.GetString("LbsHexa.ToolTip"))
        '
        'TableLayoutPanel247
        '
        Me.TableLayoutPanel247.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel247.ColumnCount = 2
        Me.TableLayoutPanel247.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel247.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.99999!))
        Me.TableLayoutPanel247.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel247.Controls.Add(Me.rbhxCmpl1, 1, 0)
        Me.TableLayoutPanel247.Controls.Add(Me.rbhxCmpl0, 0, 0)
        Me.TableLayoutPanel247.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel247.Location = New System.Drawing.Point(87, 252)
        Me.TableLayoutPanel247.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel247.Name = "TableLayoutPanel247"
        Me.TableLayoutPanel247.RowCount = 1
        Me.TableLayoutPanel247.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel247.Size = New System.Drawing.Size(288, 22)
        Me.TableLayoutPanel247.TabIndex = 478
        '
        'rbhxCmpl1
        '
        Me.rbhxCmpl1.AutoCheck = False
        Me.rbhxCmpl1.AutoSize = True
        Me.rbhxCmpl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.rbhxCmpl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbhxCmpl1.FlatAppearance.BorderSize = 0
        Me.rbhxCmpl1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbhxCmpl1.Location = New System.Drawing.Point(144, 1)
        Me.rbhxCmpl1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbhxCmpl1.Name = "rbhxCmpl1"
        Me.rbhxCmpl1.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbhxCmpl1.Size = New System.Drawing.Size(143, 20)
        Me.rbhxCmpl1.TabIndex = 3
        Me.rbhxCmpl1.Text = "小文字"
        Me.rbhxCmpl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbhxCmpl1, "十進法でいう [ 10 ] ～ [ 15 ] の値を１６進の１桁で表現するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示上では英小文字の [ a ] ～ [ f ] を用いま" &
        "す。")
        Me.rbhxCmpl1.UseVisualStyleBackColor = False
        '
        'rbhxCmpl0
        '
        Me.rbhxCmpl0.AutoCheck = False
        Me.rbhxCmpl0.AutoSize = True
        Me.rbhxCmpl0.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.rbhxCmpl0.Checked = True
        Me.rbhxCmpl0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbhxCmpl0.FlatAppearance.BorderSize = 0
        Me.rbhxCmpl0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbhxCmpl0.Location = New System.Drawing.Point(1, 1)
        Me.rbhxCmpl0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbhxCmpl0.Name = "rbhxCmpl0"
        Me.rbhxCmpl0.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbhxCmpl0.Size = New System.Drawing.Size(142, 20)
        Me.rbhxCmpl0.TabIndex = 2
        Me.rbhxCmpl0.TabStop = True
        Me.rbhxCmpl0.Text = "大文字"
        Me.rbhxCmpl0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbhxCmpl0, "十進法でいう [ 10 ] ～ [ 15 ] の値を１６進の１桁で表現するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示上では英大文字の [ A ] ～ [ F ] を用いま" &
        "す。")
        Me.rbhxCmpl0.UseVisualStyleBackColor = False
        '
        'rbCmplB
        '
        Me.rbCmplB.AutoSize = True
        Me.rbCmplB.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rbCmplB.Checked = True
        Me.rbCmplB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbCmplB.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightYellow
        Me.rbCmplB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbCmplB.Location = New System.Drawing.Point(2, 2)
        Me.rbCmplB.Margin = New System.Windows.Forms.Padding(1)
        Me.rbCmplB.Name = "rbCmplB"
        Me.rbCmplB.Padding = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.rbCmplB.Size = New System.Drawing.Size(83, 59)
        Me.rbCmplB.TabIndex = 505
        Me.rbCmplB.TabStop = True
        Me.rbCmplB.Text = "２進数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "binary"
        Me.rbCmplB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbCmplB, "設定の際、設定項目の共用部分については下段で設定しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで ２・８・１０・１" &
        "６進数を選んでから、個別に設定してください。")
        Me.rbCmplB.UseVisualStyleBackColor = False
        '
        'rbCmplD
        '
        Me.rbCmplD.AutoSize = True
        Me.rbCmplD.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rbCmplD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbCmplD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbCmplD.Location = New System.Drawing.Point(2, 128)
        Me.rbCmplD.Margin = New System.Windows.Forms.Padding(1)
        Me.rbCmplD.Name = "rbCmplD"
        Me.rbCmplD.Padding = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.rbCmplD.Size = New System.Drawing.Size(83, 59)
        Me.rbCmplD.TabIndex = 507
        Me.rbCmplD.Text = "１０進数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decimal"
        Me.rbCmplD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbCmplD, "設定の際、設定項目の共用部分については下段で設定しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで ２・８・１０・１" &
        "６進数を選んでから、個別に設定してください。")
        Me.rbCmplD.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel310
        '
        Me.TableLayoutPanel310.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel310.ColumnCount = 1
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel310, 2)
        Me.TableLayoutPanel310.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel310.Controls.Add(Me.LbsDeci, 0, 0)
        Me.TableLayoutPanel310.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel310.Location = New System.Drawing.Point(87, 127)
        Me.TableLayoutPanel310.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel310.Name = "TableLayoutPanel310"
        Me.TableLayoutPanel310.RowCount = 1
        Me.TableLayoutPanel310.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel310.Size = New System.Drawing.Size(289, 61)
        Me.TableLayoutPanel310.TabIndex = 503
        '
        'LbsDeci
        '
        Me.LbsDeci.BackColor = System.Drawing.Color.GhostWhite
        Me.LbsDeci.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbsDeci.Location = New System.Drawing.Point(1, 1)
        Me.LbsDeci.Margin = New System.Windows.Forms.Padding(0)
        Me.LbsDeci.Name = "LbsDeci"
        Me.LbsDeci.Size = New System.Drawing.Size(287, 59)
        Me.LbsDeci.TabIndex = 486
        Me.LbsDeci.Text = "92.84375"
        Me.LbsDeci.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LbsDeci, resources.GetString("LbsDeci.ToolTip"))
        '
        'rbCmplO
        '
        Me.rbCmplO.AutoSize = True
        Me.rbCmplO.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rbCmplO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbCmplO.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbCmplO.Location = New System.Drawing.Point(2, 65)
        Me.rbCmplO.Margin = New System.Windows.Forms.Padding(1)
        Me.rbCmplO.Name = "rbCmplO"
        Me.rbCmplO.Padding = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.rbCmplO.Size = New System.Drawing.Size(83, 59)
        Me.rbCmplO.TabIndex = 506
        Me.rbCmplO.Text = "８進数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "octal"
        Me.rbCmplO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbCmplO, "設定の際、設定項目の共用部分については下段で設定しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで ２・８・１０・１" &
        "６進数を選んでから、個別に設定してください。")
        Me.rbCmplO.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel309
        '
        Me.TableLayoutPanel309.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel309.ColumnCount = 1
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel309, 2)
        Me.TableLayoutPanel309.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel309.Controls.Add(Me.LbsOcta, 0, 0)
        Me.TableLayoutPanel309.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel309.Location = New System.Drawing.Point(87, 64)
        Me.TableLayoutPanel309.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel309.Name = "TableLayoutPanel309"
        Me.TableLayoutPanel309.RowCount = 1
        Me.TableLayoutPanel309.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel309.Size = New System.Drawing.Size(289, 61)
        Me.TableLayoutPanel309.TabIndex = 502
        '
        'LbsOcta
        '
        Me.LbsOcta.BackColor = System.Drawing.Color.GhostWhite
        Me.LbsOcta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbsOcta.Location = New System.Drawing.Point(1, 1)
        Me.LbsOcta.Margin = New System.Windows.Forms.Padding(0)
        Me.LbsOcta.Name = "LbsOcta"
        Me.LbsOcta.Size = New System.Drawing.Size(287, 59)
        Me.LbsOcta.TabIndex = 485
        Me.LbsOcta.Text = "134.66"
        Me.LbsOcta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LbsOcta, resources.GetString("LbsOcta.ToolTip"))
        '
        'TableLayoutPanel172
        '
        Me.TableLayoutPanel172.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TableLayoutPanel172.ColumnCount = 5
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel172, 3)
        Me.TableLayoutPanel172.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel172.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel172.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel172.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel172.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci06, 4, 0)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci00, 0, 0)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci14, 4, 2)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci11, 1, 2)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci12, 2, 2)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci13, 3, 2)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci07, 1, 1)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci08, 2, 1)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci09, 3, 1)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci03, 0, 2)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci01, 1, 0)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci02, 2, 0)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci05, 3, 0)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci10, 4, 1)
        Me.TableLayoutPanel172.Controls.Add(Me.rbdDeci04, 0, 1)
        Me.TableLayoutPanel172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel172.Location = New System.Drawing.Point(377, 127)
        Me.TableLayoutPanel172.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel172.Name = "TableLayoutPanel172"
        Me.TableLayoutPanel172.RowCount = 3
        Me.TableLayoutPanel172.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel172.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel172.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel172.Size = New System.Drawing.Size(311, 61)
        Me.TableLayoutPanel172.TabIndex = 495
        '
        'TableLayoutPanel139
        '
        Me.TableLayoutPanel139.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TableLayoutPanel139.ColumnCount = 5
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel139, 3)
        Me.TableLayoutPanel139.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel139.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel139.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel139.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel139.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina06, 4, 0)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina14, 4, 2)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina13, 3, 2)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina12, 2, 2)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina11, 1, 2)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina07, 1, 1)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina08, 2, 1)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina09, 3, 1)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina10, 4, 1)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina01, 1, 0)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina02, 2, 0)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina05, 3, 0)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina03, 0, 2)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina00, 0, 0)
        Me.TableLayoutPanel139.Controls.Add(Me.rbdBina04, 0, 1)
        Me.TableLayoutPanel139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel139.Location = New System.Drawing.Point(377, 1)
        Me.TableLayoutPanel139.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel139.Name = "TableLayoutPanel139"
        Me.TableLayoutPanel139.RowCount = 3
        Me.TableLayoutPanel139.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel139.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel139.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel139.Size = New System.Drawing.Size(311, 61)
        Me.TableLayoutPanel139.TabIndex = 491
        '
        'TableLayoutPanel141
        '
        Me.TableLayoutPanel141.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TableLayoutPanel141.ColumnCount = 5
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel141, 3)
        Me.TableLayoutPanel141.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel141.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel141.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel141.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel141.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta11, 1, 2)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta12, 2, 2)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta14, 4, 2)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta13, 3, 2)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta06, 4, 0)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta00, 0, 0)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta09, 3, 1)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta07, 1, 1)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta01, 1, 0)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta02, 2, 0)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta08, 2, 1)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta05, 3, 0)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta03, 0, 2)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta10, 4, 1)
        Me.TableLayoutPanel141.Controls.Add(Me.rbdOcta04, 0, 1)
        Me.TableLayoutPanel141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel141.Location = New System.Drawing.Point(377, 64)
        Me.TableLayoutPanel141.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel141.Name = "TableLayoutPanel141"
        Me.TableLayoutPanel141.RowCount = 3
        Me.TableLayoutPanel141.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel141.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel141.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel141.Size = New System.Drawing.Size(311, 61)
        Me.TableLayoutPanel141.TabIndex = 494
        '
        'TableLayoutPanel142
        '
        Me.TableLayoutPanel142.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.TableLayoutPanel142.ColumnCount = 5
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel142, 3)
        Me.TableLayoutPanel142.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel142.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel142.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel142.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel142.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa06, 4, 0)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa00, 0, 0)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa14, 4, 2)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa11, 1, 2)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa12, 2, 2)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa13, 3, 2)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa07, 1, 1)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa08, 2, 1)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa09, 3, 1)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa03, 0, 2)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa01, 1, 0)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa02, 2, 0)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa05, 3, 0)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa10, 4, 1)
        Me.TableLayoutPanel142.Controls.Add(Me.rbdHexa04, 0, 1)
        Me.TableLayoutPanel142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel142.Location = New System.Drawing.Point(377, 190)
        Me.TableLayoutPanel142.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel142.Name = "TableLayoutPanel142"
        Me.TableLayoutPanel142.RowCount = 3
        Me.TableLayoutPanel116.SetRowSpan(Me.TableLayoutPanel142, 2)
        Me.TableLayoutPanel142.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel142.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel142.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel142.Size = New System.Drawing.Size(311, 84)
        Me.TableLayoutPanel142.TabIndex = 495
        '
        'TableLayoutPanel308
        '
        Me.TableLayoutPanel308.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel308.ColumnCount = 1
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel308, 2)
        Me.TableLayoutPanel308.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel308.Controls.Add(Me.LbsBina, 0, 0)
        Me.TableLayoutPanel308.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel308.Location = New System.Drawing.Point(87, 1)
        Me.TableLayoutPanel308.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel308.Name = "TableLayoutPanel308"
        Me.TableLayoutPanel308.RowCount = 1
        Me.TableLayoutPanel308.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel308.Size = New System.Drawing.Size(289, 61)
        Me.TableLayoutPanel308.TabIndex = 501
        '
        'LbsBina
        '
        Me.LbsBina.BackColor = System.Drawing.Color.GhostWhite
        Me.LbsBina.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbsBina.Location = New System.Drawing.Point(1, 1)
        Me.LbsBina.Margin = New System.Windows.Forms.Padding(0)
        Me.LbsBina.Name = "LbsBina"
        Me.LbsBina.Size = New System.Drawing.Size(287, 59)
        Me.LbsBina.TabIndex = 484
        Me.LbsBina.Text = "1011100.11011"
        Me.LbsBina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LbsBina, resources.GetString("LbsBina.ToolTip"))
        '
        'ButtonBinOctHex
        '
        Me.ButtonBinOctHex.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.ButtonBinOctHex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBinOctHex.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBinOctHex.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBinOctHex.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonBinOctHex.Location = New System.Drawing.Point(1, 1)
        Me.ButtonBinOctHex.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBinOctHex.Name = "ButtonBinOctHex"
        Me.ButtonBinOctHex.Size = New System.Drawing.Size(689, 20)
        Me.ButtonBinOctHex.TabIndex = 477
        Me.ButtonBinOctHex.Text = "２・８・１０・１６進数　（補数対応・進法入力対応）"
        Me.ToolTip2.SetToolTip(Me.ButtonBinOctHex, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonBinOctHex.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel283
        '
        Me.TableLayoutPanel283.ColumnCount = 5
        Me.TableLayoutPanel283.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel283.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel283.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel283.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel283.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel283.Controls.Add(Me.TableLayoutPanel318, 2, 1)
        Me.TableLayoutPanel283.Controls.Add(Me.TableLayoutPanel316, 2, 0)
        Me.TableLayoutPanel283.Controls.Add(Me.TableLayoutPanel134, 1, 0)
        Me.TableLayoutPanel283.Controls.Add(Me.TableLayoutPanel22, 0, 0)
        Me.TableLayoutPanel283.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel283.Location = New System.Drawing.Point(1, 298)
        Me.TableLayoutPanel283.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel283.Name = "TableLayoutPanel283"
        Me.TableLayoutPanel283.RowCount = 3
        Me.TableLayoutPanel283.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel283.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel283.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel283.Size = New System.Drawing.Size(689, 80)
        Me.TableLayoutPanel283.TabIndex = 479
        '
        'TableLayoutPanel318
        '
        Me.TableLayoutPanel318.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel318.ColumnCount = 5
        Me.TableLayoutPanel283.SetColumnSpan(Me.TableLayoutPanel318, 3)
        Me.TableLayoutPanel318.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel318.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel318.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel318.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel318.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel318.Controls.Add(Me.rbmnCmpl1, 1, 1)
        Me.TableLayoutPanel318.Controls.Add(Me.rbmnCmpl0, 1, 0)
        Me.TableLayoutPanel318.Controls.Add(Me.LabelBODH05, 0, 0)
        Me.TableLayoutPanel318.Controls.Add(Me.rbmnCmpl2, 3, 0)
        Me.TableLayoutPanel318.Controls.Add(Me.rbmnCmpl3, 3, 1)
        Me.TableLayoutPanel318.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel318.Location = New System.Drawing.Point(377, 26)
        Me.TableLayoutPanel318.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel318.Name = "TableLayoutPanel318"
        Me.TableLayoutPanel318.RowCount = 2
        Me.TableLayoutPanel283.SetRowSpan(Me.TableLayoutPanel318, 2)
        Me.TableLayoutPanel318.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel318.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel318.Size = New System.Drawing.Size(312, 54)
        Me.TableLayoutPanel318.TabIndex = 502
        '
        'rbmnCmpl1
        '
        Me.rbmnCmpl1.AutoSize = True
        Me.rbmnCmpl1.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.TableLayoutPanel318.SetColumnSpan(Me.rbmnCmpl1, 2)
        Me.rbmnCmpl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbmnCmpl1.FlatAppearance.BorderSize = 0
        Me.rbmnCmpl1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbmnCmpl1.Location = New System.Drawing.Point(62, 27)
        Me.rbmnCmpl1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbmnCmpl1.Name = "rbmnCmpl1"
        Me.rbmnCmpl1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbmnCmpl1.Size = New System.Drawing.Size(123, 26)
        Me.rbmnCmpl1.TabIndex = 2
        Me.rbmnCmpl1.Text = "符号ビット"
        Me.rbmnCmpl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbmnCmpl1, resources.GetString("rbmnCmpl1.ToolTip"))
        Me.rbmnCmpl1.UseVisualStyleBackColor = False
        '
        'rbmnCmpl0
        '
        Me.rbmnCmpl0.AutoSize = True
        Me.rbmnCmpl0.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.rbmnCmpl0.Checked = True
        Me.TableLayoutPanel318.SetColumnSpan(Me.rbmnCmpl0, 2)
        Me.rbmnCmpl0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbmnCmpl0.FlatAppearance.BorderSize = 0
        Me.rbmnCmpl0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbmnCmpl0.Location = New System.Drawing.Point(62, 1)
        Me.rbmnCmpl0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbmnCmpl0.Name = "rbmnCmpl0"
        Me.rbmnCmpl0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbmnCmpl0.Size = New System.Drawing.Size(123, 25)
        Me.rbmnCmpl0.TabIndex = 1
        Me.rbmnCmpl0.TabStop = True
        Me.rbmnCmpl0.Text = "一般 (マイナス符号)"
        Me.rbmnCmpl0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbmnCmpl0, resources.GetString("rbmnCmpl0.ToolTip"))
        Me.rbmnCmpl0.UseVisualStyleBackColor = False
        '
        'LabelBODH05
        '
        Me.LabelBODH05.AutoSize = True
        Me.LabelBODH05.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelBODH05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBODH05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBODH05.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelBODH05.Location = New System.Drawing.Point(1, 1)
        Me.LabelBODH05.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBODH05.Name = "LabelBODH05"
        Me.TableLayoutPanel318.SetRowSpan(Me.LabelBODH05, 2)
        Me.LabelBODH05.Size = New System.Drawing.Size(60, 52)
        Me.LabelBODH05.TabIndex = 0
        Me.LabelBODH05.Text = "負数表現"
        Me.LabelBODH05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBODH05, resources.GetString("LabelBODH05.ToolTip"))
        '
        'rbmnCmpl2
        '
        Me.rbmnCmpl2.AutoSize = True
        Me.rbmnCmpl2.BackColor = System.Drawing.Color.MidnightBlue
        Me.TableLayoutPanel318.SetColumnSpan(Me.rbmnCmpl2, 2)
        Me.rbmnCmpl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbmnCmpl2.FlatAppearance.BorderSize = 0
        Me.rbmnCmpl2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbmnCmpl2.Location = New System.Drawing.Point(186, 1)
        Me.rbmnCmpl2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbmnCmpl2.Name = "rbmnCmpl2"
        Me.rbmnCmpl2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbmnCmpl2.Size = New System.Drawing.Size(125, 25)
        Me.rbmnCmpl2.TabIndex = 2
        Me.rbmnCmpl2.Text = "減基数の補数"
        Me.rbmnCmpl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbmnCmpl2, resources.GetString("rbmnCmpl2.ToolTip"))
        Me.rbmnCmpl2.UseVisualStyleBackColor = False
        '
        'rbmnCmpl3
        '
        Me.rbmnCmpl3.AutoSize = True
        Me.rbmnCmpl3.BackColor = System.Drawing.Color.MidnightBlue
        Me.TableLayoutPanel318.SetColumnSpan(Me.rbmnCmpl3, 2)
        Me.rbmnCmpl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbmnCmpl3.FlatAppearance.BorderSize = 0
        Me.rbmnCmpl3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbmnCmpl3.Location = New System.Drawing.Point(186, 27)
        Me.rbmnCmpl3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbmnCmpl3.Name = "rbmnCmpl3"
        Me.rbmnCmpl3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbmnCmpl3.Size = New System.Drawing.Size(125, 26)
        Me.rbmnCmpl3.TabIndex = 3
        Me.rbmnCmpl3.Text = "基数の補数"
        Me.rbmnCmpl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbmnCmpl3, resources.GetString("rbmnCmpl3.ToolTip"))
        Me.rbmnCmpl3.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel316
        '
        Me.TableLayoutPanel316.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel316.ColumnCount = 5
        Me.TableLayoutPanel283.SetColumnSpan(Me.TableLayoutPanel316, 3)
        Me.TableLayoutPanel316.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel316.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel316.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel316.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel316.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel316.Controls.Add(Me.cbdpCmplSyousu, 3, 0)
        Me.TableLayoutPanel316.Controls.Add(Me.rbdpCmplNEGATIVE, 2, 0)
        Me.TableLayoutPanel316.Controls.Add(Me.rbdpCmplPOSITIVE, 1, 0)
        Me.TableLayoutPanel316.Controls.Add(Me.LabelBODH04, 0, 0)
        Me.TableLayoutPanel316.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel316.Location = New System.Drawing.Point(377, 0)
        Me.TableLayoutPanel316.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel316.Name = "TableLayoutPanel316"
        Me.TableLayoutPanel316.RowCount = 1
        Me.TableLayoutPanel316.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel316.Size = New System.Drawing.Size(312, 26)
        Me.TableLayoutPanel316.TabIndex = 501
        '
        'cbdpCmplSyousu
        '
        Me.cbdpCmplSyousu.AutoSize = True
        Me.cbdpCmplSyousu.BackColor = System.Drawing.Color.MidnightBlue
        Me.cbdpCmplSyousu.Checked = True
        Me.cbdpCmplSyousu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel316.SetColumnSpan(Me.cbdpCmplSyousu, 2)
        Me.cbdpCmplSyousu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbdpCmplSyousu.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cbdpCmplSyousu.Location = New System.Drawing.Point(186, 1)
        Me.cbdpCmplSyousu.Margin = New System.Windows.Forms.Padding(0)
        Me.cbdpCmplSyousu.Name = "cbdpCmplSyousu"
        Me.cbdpCmplSyousu.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cbdpCmplSyousu.Size = New System.Drawing.Size(125, 24)
        Me.cbdpCmplSyousu.TabIndex = 507
        Me.cbdpCmplSyousu.Text = "小数部"
        Me.cbdpCmplSyousu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.cbdpCmplSyousu, resources.GetString("cbdpCmplSyousu.ToolTip"))
        Me.cbdpCmplSyousu.UseVisualStyleBackColor = False
        '
        'rbdpCmplNEGATIVE
        '
        Me.rbdpCmplNEGATIVE.AutoCheck = False
        Me.rbdpCmplNEGATIVE.AutoSize = True
        Me.rbdpCmplNEGATIVE.BackColor = System.Drawing.Color.MidnightBlue
        Me.rbdpCmplNEGATIVE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdpCmplNEGATIVE.FlatAppearance.BorderSize = 0
        Me.rbdpCmplNEGATIVE.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbdpCmplNEGATIVE.Location = New System.Drawing.Point(124, 1)
        Me.rbdpCmplNEGATIVE.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdpCmplNEGATIVE.Name = "rbdpCmplNEGATIVE"
        Me.rbdpCmplNEGATIVE.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdpCmplNEGATIVE.Size = New System.Drawing.Size(61, 24)
        Me.rbdpCmplNEGATIVE.TabIndex = 5
        Me.rbdpCmplNEGATIVE.Text = "負"
        Me.rbdpCmplNEGATIVE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbdpCmplNEGATIVE, resources.GetString("rbdpCmplNEGATIVE.ToolTip"))
        Me.rbdpCmplNEGATIVE.UseVisualStyleBackColor = False
        '
        'rbdpCmplPOSITIVE
        '
        Me.rbdpCmplPOSITIVE.AutoCheck = False
        Me.rbdpCmplPOSITIVE.AutoSize = True
        Me.rbdpCmplPOSITIVE.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.rbdpCmplPOSITIVE.Checked = True
        Me.rbdpCmplPOSITIVE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdpCmplPOSITIVE.FlatAppearance.BorderSize = 0
        Me.rbdpCmplPOSITIVE.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbdpCmplPOSITIVE.Location = New System.Drawing.Point(62, 1)
        Me.rbdpCmplPOSITIVE.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdpCmplPOSITIVE.Name = "rbdpCmplPOSITIVE"
        Me.rbdpCmplPOSITIVE.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdpCmplPOSITIVE.Size = New System.Drawing.Size(61, 24)
        Me.rbdpCmplPOSITIVE.TabIndex = 1
        Me.rbdpCmplPOSITIVE.TabStop = True
        Me.rbdpCmplPOSITIVE.Text = "正"
        Me.rbdpCmplPOSITIVE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbdpCmplPOSITIVE, resources.GetString("rbdpCmplPOSITIVE.ToolTip"))
        Me.rbdpCmplPOSITIVE.UseVisualStyleBackColor = False
        '
        'LabelBODH04
        '
        Me.LabelBODH04.AutoSize = True
        Me.LabelBODH04.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelBODH04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBODH04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBODH04.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelBODH04.Location = New System.Drawing.Point(1, 1)
        Me.LabelBODH04.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBODH04.Name = "LabelBODH04"
        Me.LabelBODH04.Size = New System.Drawing.Size(60, 24)
        Me.LabelBODH04.TabIndex = 0
        Me.LabelBODH04.Text = "例示切替"
        Me.LabelBODH04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBODH04, "例示切替" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　左上４箇所の「表現シミュレーショ" &
        "ンウインドウ」にて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　例示する数値 (10進絶対値で[92.84375]の正/負) の表現形式を選べま" &
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(この選択は、電卓向けの" &
        "設定ではなく、あくまで例示表現の切替用です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ここで選択した表現形式を、電卓画面で実際に利" &
        "用するかどうかの設定は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「基本」ページでおこなってください。)")
        '
        'TableLayoutPanel134
        '
        Me.TableLayoutPanel134.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel134.ColumnCount = 2
        Me.TableLayoutPanel134.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel134.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel134.Controls.Add(Me.TableLayoutPanel138, 0, 0)
        Me.TableLayoutPanel134.Controls.Add(Me.TableLayoutPanel144, 1, 0)
        Me.TableLayoutPanel134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel134.Location = New System.Drawing.Point(86, 0)
        Me.TableLayoutPanel134.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.TableLayoutPanel134.Name = "TableLayoutPanel134"
        Me.TableLayoutPanel134.RowCount = 1
        Me.TableLayoutPanel283.SetRowSpan(Me.TableLayoutPanel134, 3)
        Me.TableLayoutPanel134.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel134.Size = New System.Drawing.Size(290, 80)
        Me.TableLayoutPanel134.TabIndex = 483
        '
        'TableLayoutPanel138
        '
        Me.TableLayoutPanel138.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanel138.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel138.ColumnCount = 2
        Me.TableLayoutPanel138.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel138.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel138.Controls.Add(Me.LabelBODH01, 0, 0)
        Me.TableLayoutPanel138.Controls.Add(Me.rbkCmpl1, 1, 1)
        Me.TableLayoutPanel138.Controls.Add(Me.rbkCmpl0, 0, 1)
        Me.TableLayoutPanel138.Controls.Add(Me.TableLayoutPanel150, 0, 2)
        Me.TableLayoutPanel138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel138.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel138.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel138.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel138.Name = "TableLayoutPanel138"
        Me.TableLayoutPanel138.RowCount = 3
        Me.TableLayoutPanel138.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel138.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel138.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel138.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel138.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel138.Size = New System.Drawing.Size(172, 78)
        Me.TableLayoutPanel138.TabIndex = 494
        '
        'LabelBODH01
        '
        Me.LabelBODH01.AutoSize = True
        Me.TableLayoutPanel138.SetColumnSpan(Me.LabelBODH01, 2)
        Me.LabelBODH01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBODH01.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelBODH01.Location = New System.Drawing.Point(1, 1)
        Me.LabelBODH01.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBODH01.Name = "LabelBODH01"
        Me.LabelBODH01.Size = New System.Drawing.Size(170, 20)
        Me.LabelBODH01.TabIndex = 491
        Me.LabelBODH01.Text = "桁区切り"
        Me.LabelBODH01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBODH01, "桁区切り (分かち書き)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここで「する」を選ぶと、表現された" &
        "数値の「整数部」および「小数部」が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下段スライダを用いて [0]～[10] の範囲で" &
        "変更可能な「桁区切り桁数」により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　小数点の位置を基準に、等間隔に分割されます。")
        '
        'rbkCmpl1
        '
        Me.rbkCmpl1.AutoCheck = False
        Me.rbkCmpl1.AutoSize = True
        Me.rbkCmpl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbkCmpl1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbkCmpl1.Location = New System.Drawing.Point(86, 22)
        Me.rbkCmpl1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbkCmpl1.Name = "rbkCmpl1"
        Me.rbkCmpl1.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbkCmpl1.Size = New System.Drawing.Size(85, 20)
        Me.rbkCmpl1.TabIndex = 2
        Me.rbkCmpl1.Text = "する"
        Me.rbkCmpl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbkCmpl1.UseVisualStyleBackColor = False
        '
        'rbkCmpl0
        '
        Me.rbkCmpl0.AutoCheck = False
        Me.rbkCmpl0.AutoSize = True
        Me.rbkCmpl0.Checked = True
        Me.rbkCmpl0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbkCmpl0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbkCmpl0.Location = New System.Drawing.Point(1, 22)
        Me.rbkCmpl0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbkCmpl0.Name = "rbkCmpl0"
        Me.rbkCmpl0.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbkCmpl0.Size = New System.Drawing.Size(84, 20)
        Me.rbkCmpl0.TabIndex = 1
        Me.rbkCmpl0.TabStop = True
        Me.rbkCmpl0.Text = "しない"
        Me.rbkCmpl0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbkCmpl0.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel150
        '
        Me.TableLayoutPanel150.ColumnCount = 2
        Me.TableLayoutPanel138.SetColumnSpan(Me.TableLayoutPanel150, 2)
        Me.TableLayoutPanel150.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel150.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel150.Controls.Add(Me.TbkCmpl, 0, 0)
        Me.TableLayoutPanel150.Controls.Add(Me.LbkCmpl, 1, 0)
        Me.TableLayoutPanel150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel150.Location = New System.Drawing.Point(1, 43)
        Me.TableLayoutPanel150.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel150.Name = "TableLayoutPanel150"
        Me.TableLayoutPanel150.RowCount = 1
        Me.TableLayoutPanel150.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel150.Size = New System.Drawing.Size(170, 34)
        Me.TableLayoutPanel150.TabIndex = 492
        '
        'TbkCmpl
        '
        Me.TbkCmpl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbkCmpl.LargeChange = 1
        Me.TbkCmpl.Location = New System.Drawing.Point(0, 0)
        Me.TbkCmpl.Margin = New System.Windows.Forms.Padding(0)
        Me.TbkCmpl.Name = "TbkCmpl"
        Me.TbkCmpl.Size = New System.Drawing.Size(135, 34)
        Me.TbkCmpl.TabIndex = 487
        Me.TbkCmpl.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip2.SetToolTip(Me.TbkCmpl, "等間隔に分割する「桁区切りの桁数」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "[0]～[10] の範囲で指定できます。")
        Me.TbkCmpl.Value = 4
        '
        'LbkCmpl
        '
        Me.LbkCmpl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbkCmpl.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbkCmpl.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LbkCmpl.Location = New System.Drawing.Point(135, 0)
        Me.LbkCmpl.Margin = New System.Windows.Forms.Padding(0)
        Me.LbkCmpl.Name = "LbkCmpl"
        Me.LbkCmpl.Size = New System.Drawing.Size(35, 34)
        Me.LbkCmpl.TabIndex = 488
        Me.LbkCmpl.Text = "4"
    End Sub

End Class
