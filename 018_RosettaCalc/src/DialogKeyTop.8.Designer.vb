Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャを変更するには、Windows フォーム デザイナを使用してください。  
    'コード エディタを使って、変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL108, 9, 31)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL109, 10, 31)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL090, 1, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL091, 2, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL092, 3, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL093, 4, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL094, 5, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL095, 6, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL096, 7, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL097, 8, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL098, 9, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL099, 10, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL080, 1, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL081, 2, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL082, 3, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL083, 4, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL084, 5, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL085, 6, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL086, 7, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL087, 8, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL088, 9, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL089, 10, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL280, 1, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL281, 2, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL282, 3, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL283, 4, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL284, 5, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL285, 6, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL286, 7, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL287, 8, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL288, 9, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL289, 10, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL070, 1, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL071, 2, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL072, 3, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL073, 4, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL074, 5, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL075, 6, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL076, 7, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL077, 8, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL078, 9, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL079, 10, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL060, 1, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL061, 2, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL062, 3, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL063, 4, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL064, 5, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL065, 6, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL066, 7, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL067, 8, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL068, 9, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL069, 10, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL050, 1, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL051, 2, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL052, 3, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL053, 4, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL054, 5, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL055, 6, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL056, 7, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL057, 8, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL058, 9, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL059, 10, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL040, 1, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL041, 2, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL042, 3, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL043, 4, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL044, 5, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL045, 6, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL046, 7, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL047, 8, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL048, 9, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL049, 10, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL030, 1, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL031, 2, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL032, 3, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL033, 4, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL034, 5, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL035, 6, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL036, 7, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL037, 8, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL038, 9, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL039, 10, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL010, 1, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL011, 2, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL012, 3, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL013, 4, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL014, 5, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL015, 6, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL016, 7, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL017, 8, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL018, 9, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL019, 10, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL009, 10, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL008, 9, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL007, 8, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL006, 7, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL005, 6, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL004, 5, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL003, 4, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL002, 3, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL001, 2, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL00, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL01, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL03, 0, 10)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL04, 0, 16)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL05, 0, 8)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL06, 0, 27)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL07, 0, 7)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL28, 0, 22)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL08, 0, 26)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL09, 0, 17)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL10, 0, 31)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL11, 0, 6)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL12, 0, 15)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL29, 0, 35)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL30, 0, 21)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL13, 0, 3)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL18, 0, 38)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL27, 0, 36)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL31, 0, 29)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL17, 0, 25)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL16, 0, 32)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL15, 0, 18)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL14, 0, 12)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL000, 1, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL20, 0, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL21, 0, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL22, 0, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL23, 0, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL24, 0, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL195, 6, 48)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL196, 7, 48)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL197, 8, 48)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL198, 9, 48)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL199, 10, 48)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL209, 10, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL208, 9, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL207, 8, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL206, 7, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL205, 6, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL204, 5, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL203, 4, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL202, 3, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL201, 2, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL200, 1, 49)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL219, 10, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL218, 9, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL217, 8, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL216, 7, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL210, 1, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL211, 2, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL215, 6, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL212, 3, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL213, 4, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL214, 5, 50)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL229, 10, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL228, 9, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL227, 8, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL226, 7, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL225, 6, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL224, 5, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL223, 4, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL222, 3, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL221, 2, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL220, 1, 51)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL230, 1, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL231, 2, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL232, 3, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL233, 4, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL234, 5, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL235, 6, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL236, 7, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL237, 8, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL238, 9, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL239, 10, 52)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL240, 1, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL241, 2, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL242, 3, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL244, 5, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL243, 4, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL245, 6, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL246, 7, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL249, 10, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL248, 9, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL247, 8, 53)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL029, 10, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL028, 9, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL027, 8, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL026, 7, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL025, 6, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL024, 5, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL023, 4, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL022, 3, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL021, 2, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL020, 1, 2)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL320, 1, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL321, 2, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL322, 3, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL323, 4, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL324, 5, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL325, 6, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL326, 7, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL327, 8, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL328, 9, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL329, 10, 43)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL330, 1, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL331, 2, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL332, 3, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL333, 4, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL334, 5, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL335, 6, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL336, 7, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL337, 8, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL338, 9, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL339, 10, 44)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL340, 1, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL341, 2, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL342, 3, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL343, 4, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL344, 5, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL345, 6, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL346, 7, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL347, 8, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL348, 9, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL349, 10, 45)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL350, 1, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL351, 2, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL352, 3, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL353, 4, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL354, 5, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL355, 6, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL356, 7, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL357, 8, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL358, 9, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL359, 10, 46)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL360, 1, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL361, 2, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL362, 3, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL363, 4, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL364, 5, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL365, 6, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL366, 7, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL367, 8, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL368, 9, 47)
        Me.TableLayoutPanel37.Controls.Add(Me.LabelSeparatorRed, 0, 66)
        Me.TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 168
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(377, 3494)
        Me.TableLayoutPanel37.TabIndex = 43
        '
        'LBxx909
        '
        Me.LBxx909.AutoSize = True
        Me.LBxx909.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx909.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx909.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx909.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx909.Location = New System.Drawing.Point(354, 3073)
        Me.LBxx909.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx909.Name = "LBxx909"
        Me.LBxx909.Size = New System.Drawing.Size(22, 20)
        Me.LBxx909.TabIndex = 1951
        Me.LBxx909.Text = ChrW(&HE3D9)
        Me.LBxx909.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx908
        '
        Me.LBxx908.AutoSize = True
        Me.LBxx908.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx908.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx908.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx908.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx908.Location = New System.Drawing.Point(331, 3073)
        Me.LBxx908.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx908.Name = "LBxx908"
        Me.LBxx908.Size = New System.Drawing.Size(22, 20)
        Me.LBxx908.TabIndex = 1950
        Me.LBxx908.Text = ChrW(&HE3D8)
        Me.LBxx908.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx907
        '
        Me.LBxx907.AutoSize = True
        Me.LBxx907.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx907.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx907.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx907.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx907.Location = New System.Drawing.Point(308, 3073)
        Me.LBxx907.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx907.Name = "LBxx907"
        Me.LBxx907.Size = New System.Drawing.Size(22, 20)
        Me.LBxx907.TabIndex = 1949
        Me.LBxx907.Text = ChrW(&HE3D7)
        Me.LBxx907.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx906
        '
        Me.LBxx906.AutoSize = True
        Me.LBxx906.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx906.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx906.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx906.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx906.Location = New System.Drawing.Point(285, 3073)
        Me.LBxx906.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx906.Name = "LBxx906"
        Me.LBxx906.Size = New System.Drawing.Size(22, 20)
        Me.LBxx906.TabIndex = 1948
        Me.LBxx906.Text = ChrW(&HE3D6)
        Me.LBxx906.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx905
        '
        Me.LBxx905.AutoSize = True
        Me.LBxx905.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx905.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx905.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx905.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx905.Location = New System.Drawing.Point(262, 3073)
        Me.LBxx905.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx905.Name = "LBxx905"
        Me.LBxx905.Size = New System.Drawing.Size(22, 20)
        Me.LBxx905.TabIndex = 1947
        Me.LBxx905.Text = ChrW(&HE3D5)
        Me.LBxx905.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx904
        '
        Me.LBxx904.AutoSize = True
        Me.LBxx904.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx904.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx904.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx904.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx904.Location = New System.Drawing.Point(239, 3073)
        Me.LBxx904.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx904.Name = "LBxx904"
        Me.LBxx904.Size = New System.Drawing.Size(22, 20)
        Me.LBxx904.TabIndex = 1946
        Me.LBxx904.Text = ChrW(&HE3D4)
        Me.LBxx904.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx903
        '
        Me.LBxx903.AutoSize = True
        Me.LBxx903.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx903.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx903.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx903.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx903.Location = New System.Drawing.Point(216, 3073)
        Me.LBxx903.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx903.Name = "LBxx903"
        Me.LBxx903.Size = New System.Drawing.Size(22, 20)
        Me.LBxx903.TabIndex = 1945
        Me.LBxx903.Text = ChrW(&HE3D3)
        Me.LBxx903.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx902
        '
        Me.LBxx902.AutoSize = True
        Me.LBxx902.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx902.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx902.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx902.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx902.Location = New System.Drawing.Point(193, 3073)
        Me.LBxx902.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx902.Name = "LBxx902"
        Me.LBxx902.Size = New System.Drawing.Size(22, 20)
        Me.LBxx902.TabIndex = 1944
        Me.LBxx902.Text = ChrW(&HE3D2)
        Me.LBxx902.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx901
        '
        Me.LBxx901.AutoSize = True
        Me.LBxx901.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx901.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx901.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx901.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx901.Location = New System.Drawing.Point(170, 3073)
        Me.LBxx901.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx901.Name = "LBxx901"
        Me.LBxx901.Size = New System.Drawing.Size(22, 20)
        Me.LBxx901.TabIndex = 1943
        Me.LBxx901.Text = ChrW(&HE3D1)
        Me.LBxx901.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx900
        '
        Me.LBxx900.AutoSize = True
        Me.LBxx900.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.LBxx900.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx900.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx900.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx900.Location = New System.Drawing.Point(147, 3073)
        Me.LBxx900.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx900.Name = "LBxx900"
        Me.LBxx900.Size = New System.Drawing.Size(22, 20)
        Me.LBxx900.TabIndex = 1942
        Me.LBxx900.Text = ChrW(&HE3D0)
        Me.LBxx900.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL659
        '
        Me.LBxL659.AutoSize = True
        Me.LBxL659.BackColor = System.Drawing.Color.Silver
        Me.LBxL659.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL659.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL659.Location = New System.Drawing.Point(354, 1366)
        Me.LBxL659.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL659.Name = "LBxL659"
        Me.LBxL659.Size = New System.Drawing.Size(22, 20)
        Me.LBxL659.TabIndex = 1940
        Me.LBxL659.Text = "𑜹"
        Me.LBxL659.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL658
        '
        Me.LBxL658.AutoSize = True
        Me.LBxL658.BackColor = System.Drawing.Color.Silver
        Me.LBxL658.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL658.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL658.Location = New System.Drawing.Point(331, 1366)
        Me.LBxL658.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL658.Name = "LBxL658"
        Me.LBxL658.Size = New System.Drawing.Size(22, 20)
        Me.LBxL658.TabIndex = 1939
        Me.LBxL658.Text = "𑜸"
        Me.LBxL658.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL657
        '
        Me.LBxL657.AutoSize = True
        Me.LBxL657.BackColor = System.Drawing.Color.Silver
        Me.LBxL657.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL657.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL657.Location = New System.Drawing.Point(308, 1366)
        Me.LBxL657.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL657.Name = "LBxL657"
        Me.LBxL657.Size = New System.Drawing.Size(22, 20)
        Me.LBxL657.TabIndex = 1938
        Me.LBxL657.Text = "𑜷"
        Me.LBxL657.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL656
        '
        Me.LBxL656.AutoSize = True
        Me.LBxL656.BackColor = System.Drawing.Color.Silver
        Me.LBxL656.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL656.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL656.Location = New System.Drawing.Point(285, 1366)
        Me.LBxL656.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL656.Name = "LBxL656"
        Me.LBxL656.Size = New System.Drawing.Size(22, 20)
        Me.LBxL656.TabIndex = 1937
        Me.LBxL656.Text = "𑜶"
        Me.LBxL656.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL655
        '
        Me.LBxL655.AutoSize = True
        Me.LBxL655.BackColor = System.Drawing.Color.Silver
        Me.LBxL655.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL655.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL655.Location = New System.Drawing.Point(262, 1366)
        Me.LBxL655.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL655.Name = "LBxL655"
        Me.LBxL655.Size = New System.Drawing.Size(22, 20)
        Me.LBxL655.TabIndex = 1936
        Me.LBxL655.Text = "𑜵"
        Me.LBxL655.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL654
        '
        Me.LBxL654.AutoSize = True
        Me.LBxL654.BackColor = System.Drawing.Color.Silver
        Me.LBxL654.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL654.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL654.Location = New System.Drawing.Point(239, 1366)
        Me.LBxL654.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL654.Name = "LBxL654"
        Me.LBxL654.Size = New System.Drawing.Size(22, 20)
        Me.LBxL654.TabIndex = 1935
        Me.LBxL654.Text = "𑜴"
        Me.LBxL654.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL653
        '
        Me.LBxL653.AutoSize = True
        Me.LBxL653.BackColor = System.Drawing.Color.Silver
        Me.LBxL653.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL653.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL653.Location = New System.Drawing.Point(216, 1366)
    End Sub

End Class
