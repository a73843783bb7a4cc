Partial Public Class Form1

    Public Sub New()
        InitializeComponent()
        ' 設定値の入れ物と表示用の配列（settei は settingsOut の 108 項目、ClickTexts はクリック方法のコード 1～7）
        settei = New String(107) {}
        ClickTexts = New String(6) {"左１", "中１", "右１", "左２", "中２", "右２", "不要"}
        UFO_HelpTexts = New String(5) {}
        wavOrgan4 = New String(3) {}
        wavOrgan8 = New String(7) {}
        dispX = Screen.PrimaryScreen.Bounds.Width
        dispY = Screen.PrimaryScreen.Bounds.Height
        myAppFolder = Application.StartupPath
    End Sub

    ''' <summary>
    ''' 設定値は非表示のラベルに保持します（settingsInn / settingsOut と FormSettings が読み書きします）。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Message = New System.Windows.Forms.Label()
        Me.Timer1_miliSec = New System.Windows.Forms.Timer(Me.components)
        Me.MMTimerDoubleClick = New HongliangSoft.Utilities.MultimediaTimer()
        Me.Timer1_miliSecDX = New HongliangSoft.Utilities.MultimediaTimer()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        Me.LabelmiliSec = New System.Windows.Forms.Label() With {.Name = "LabelmiliSec", .Visible = False}
        Me.LabelnanoSec = New System.Windows.Forms.Label() With {.Name = "LabelnanoSec", .Visible = False}
        Me.LabelidouRyou = New System.Windows.Forms.Label() With {.Name = "LabelidouRyou", .Visible = False}
        Me.Labelspeed = New System.Windows.Forms.Label() With {.Name = "Labelspeed", .Visible = False}
        Me.Labelsw = New System.Windows.Forms.Label() With {.Name = "Labelsw", .Visible = False}
        Me.LabelufoX = New System.Windows.Forms.Label() With {.Name = "LabelufoX", .Text = "***", .Visible = False}
        Me.LabelufoY = New System.Windows.Forms.Label() With {.Name = "LabelufoY", .Visible = False}
        Me.LabelcursorX = New System.Windows.Forms.Label() With {.Name = "LabelcursorX", .Visible = False}
        Me.LabelcursorY = New System.Windows.Forms.Label() With {.Name = "LabelcursorY", .Visible = False}
        Me.LabelcarpetX = New System.Windows.Forms.Label() With {.Name = "LabelcarpetX", .Visible = False}
        Me.LabelcarpetY = New System.Windows.Forms.Label() With {.Name = "LabelcarpetY", .Visible = False}
        Me.LabelcarpetH = New System.Windows.Forms.Label() With {.Name = "LabelcarpetH", .Text = "100", .Visible = False}
        Me.LabelcarpetW = New System.Windows.Forms.Label() With {.Name = "LabelcarpetW", .Text = "100", .Visible = False}
        Me.Labelthrough = New System.Windows.Forms.Label() With {.Name = "Labelthrough", .Visible = False}
        Me.LabelOpacity1 = New System.Windows.Forms.Label() With {.Name = "LabelOpacity1", .Visible = False}
        Me.LabelAreaClockWork = New System.Windows.Forms.Label() With {.Name = "LabelAreaClockWork", .Visible = False}
        Me.LabelcarpetNorm = New System.Windows.Forms.Label() With {.Name = "LabelcarpetNorm", .Visible = False}
        Me.LabelCursorSound = New System.Windows.Forms.Label() With {.Name = "LabelCursorSound", .Visible = False}
        Me.LabelGijiDeka = New System.Windows.Forms.Label() With {.Name = "LabelGijiDeka", .Visible = False}
        Me.LabelCyclePattern = New System.Windows.Forms.Label() With {.Name = "LabelCyclePattern", .Visible = False}
        Me.LabelCycleCROSS = New System.Windows.Forms.Label() With {.Name = "LabelCycleCROSS", .Visible = False}
        Me.LabelCycleMeter = New System.Windows.Forms.Label() With {.Name = "LabelCycleMeter", .Visible = False}
        Me.LabelOpacity2 = New System.Windows.Forms.Label() With {.Name = "LabelOpacity2", .Visible = False}
        Me.LabelOpacity3 = New System.Windows.Forms.Label() With {.Name = "LabelOpacity3", .Visible = False}
        Me.LabelWarpSW = New System.Windows.Forms.Label() With {.Name = "LabelWarpSW", .Visible = False}
        Me.LabelOpacity4 = New System.Windows.Forms.Label() With {.Name = "LabelOpacity4", .Visible = False}
        Me.LabelCursorColor = New System.Windows.Forms.Label() With {.Name = "LabelCursorColor", .Visible = False}
        Me.LabelCarpetSound = New System.Windows.Forms.Label() With {.Name = "LabelCarpetSound", .Visible = False}
        Me.LabelBrinkSlower = New System.Windows.Forms.Label() With {.Name = "LabelBrinkSlower", .Visible = False}
        Me.LabelpercoVol = New System.Windows.Forms.Label() With {.Name = "LabelpercoVol", .Visible = False}
        Me.LabelorganVol = New System.Windows.Forms.Label() With {.Name = "LabelorganVol", .Visible = False}
        Me.LabelCarpetColor = New System.Windows.Forms.Label() With {.Name = "LabelCarpetColor", .Visible = False}
        Me.LabelAreaColor = New System.Windows.Forms.Label() With {.Name = "LabelAreaColor", .Visible = False}
        Me.LabelUFOsColor = New System.Windows.Forms.Label() With {.Name = "LabelUFOsColor", .Visible = False}
        Me.LabelAreaNZwork = New System.Windows.Forms.Label() With {.Name = "LabelAreaNZwork", .Visible = False}
        Me.LabelArea2or4 = New System.Windows.Forms.Label() With {.Name = "LabelArea2or4", .Visible = False}
        Me.Label4CorNZ = New System.Windows.Forms.Label() With {.Name = "Label4CorNZ", .Visible = False}
        Me.LabelLineWidth = New System.Windows.Forms.Label() With {.Name = "LabelLineWidth", .Visible = False}
        Me.LabelClickDepth = New System.Windows.Forms.Label() With {.Name = "LabelClickDepth", .Visible = False}
        Me.LabelCursorForeColor = New System.Windows.Forms.Label() With {.Name = "LabelCursorForeColor", .Visible = False}
        Me.LabelAreaLineColor = New System.Windows.Forms.Label() With {.Name = "LabelAreaLineColor", .Visible = False}
        Me.LabelUFOsForeColor = New System.Windows.Forms.Label() With {.Name = "LabelUFOsForeColor", .Visible = False}
        Me.LabelOpacity5 = New System.Windows.Forms.Label() With {.Name = "LabelOpacity5", .Visible = False}
        Me.LabelpercaVol = New System.Windows.Forms.Label() With {.Name = "LabelpercaVol", .Visible = False}
        Me.LabelUFOsize = New System.Windows.Forms.Label() With {.Name = "LabelUFOsize", .Visible = False}
        Me.LabelRectFill = New System.Windows.Forms.Label() With {.Name = "LabelRectFill", .Visible = False}
        Me.Label_CursolScaner = New System.Windows.Forms.Label() With {.Name = "Label_CursolScaner", .Visible = False}
        Me.LabelLineSlower = New System.Windows.Forms.Label() With {.Name = "LabelLineSlower", .Visible = False}
        Me.LabelUFOslower = New System.Windows.Forms.Label() With {.Name = "LabelUFOslower", .Visible = False}
        Me.LabelUFOshape = New System.Windows.Forms.Label() With {.Name = "LabelUFOshape", .Visible = False}
        Me.LabelMouseCursorMover = New System.Windows.Forms.Label() With {.Name = "LabelMouseCursorMover", .Visible = False}
        Me.LabelUFOcenter = New System.Windows.Forms.Label() With {.Name = "LabelUFOcenter", .Visible = False}
        Me.Label_Area1Tate = New System.Windows.Forms.Label() With {.Name = "Label_Area1Tate", .Visible = False}
        Me.Label_Area1Yoko = New System.Windows.Forms.Label() With {.Name = "Label_Area1Yoko", .Visible = False}
        Me.LabelsettingTabSelectedIdx = New System.Windows.Forms.Label() With {.Name = "LabelsettingTabSelectedIdx", .Visible = False}
        Me.LabelAreaButtonsDisp = New System.Windows.Forms.Label() With {.Name = "LabelAreaButtonsDisp", .Visible = False}
        Me.LabelAreaMessageDisp = New System.Windows.Forms.Label() With {.Name = "LabelAreaMessageDisp", .Visible = False}
        Me.LabelScannerSlower = New System.Windows.Forms.Label() With {.Name = "LabelScannerSlower", .Visible = False}
        Me.LabelAreaRoadZigZag = New System.Windows.Forms.Label() With {.Name = "LabelAreaRoadZigZag", .Visible = False}
        Me.LabelScanModeRough = New System.Windows.Forms.Label() With {.Name = "LabelScanModeRough", .Visible = False}
        Me.LabelMyScreenSizeP2y = New System.Windows.Forms.Label() With {.Name = "LabelMyScreenSizeP2y", .Visible = False}
        Me.LabelMyScreenSizeP2x = New System.Windows.Forms.Label() With {.Name = "LabelMyScreenSizeP2x", .Visible = False}
        Me.LabelMyScreenSizeP1y = New System.Windows.Forms.Label() With {.Name = "LabelMyScreenSizeP1y", .Visible = False}
        Me.LabelMyScreenSizeP1x = New System.Windows.Forms.Label() With {.Name = "LabelMyScreenSizeP1x", .Visible = False}
        Me.LabelUFOSpeedMeter = New System.Windows.Forms.Label() With {.Name = "LabelUFOSpeedMeter", .Visible = False}
        Me.LabelSettingsAllowToEndUser = New System.Windows.Forms.Label() With {.Name = "LabelSettingsAllowToEndUser", .Visible = False}
        Me.LabelUFOplusBigger = New System.Windows.Forms.Label() With {.Name = "LabelUFOplusBigger", .Visible = False}
        Me.LabelUFOxrosBigger = New System.Windows.Forms.Label() With {.Name = "LabelUFOxrosBigger", .Visible = False}
        Me.LabelUFOplusCentering = New System.Windows.Forms.Label() With {.Name = "LabelUFOplusCentering", .Visible = False}
        Me.LabelUFOxrosCentering = New System.Windows.Forms.Label() With {.Name = "LabelUFOxrosCentering", .Visible = False}
        Me.LabelUFOplusChar = New System.Windows.Forms.Label() With {.Name = "LabelUFOplusChar", .Visible = False}
        Me.LabelUFOxrosChar = New System.Windows.Forms.Label() With {.Name = "LabelUFOxrosChar", .Visible = False}
        Me.LabelCursorShapeL = New System.Windows.Forms.Label() With {.Name = "LabelCursorShapeL", .Visible = False}
        Me.LabelCursorCharBigger = New System.Windows.Forms.Label() With {.Name = "LabelCursorCharBigger", .Visible = False}
        Me.LabelCursorChar = New System.Windows.Forms.Label() With {.Name = "LabelCursorChar", .Visible = False}
        Me.LabelCursorShapeS = New System.Windows.Forms.Label() With {.Name = "LabelCursorShapeS", .Visible = False}
        Me.LabelArrowsDriver = New System.Windows.Forms.Label() With {.Name = "LabelArrowsDriver", .Visible = False}
        Me.LabelAreaDriver = New System.Windows.Forms.Label() With {.Name = "LabelAreaDriver", .Visible = False}
        Me.LabelClicksCrsrSWs = New System.Windows.Forms.Label() With {.Name = "LabelClicksCrsrSWs", .Visible = False}
        Me.LabelClicksAreaSWs = New System.Windows.Forms.Label() With {.Name = "LabelClicksAreaSWs", .Visible = False}
        Me.LabelCursorClockWork = New System.Windows.Forms.Label() With {.Name = "LabelCursorClockWork", .Visible = False}
        Me.LabelCursorNZwork = New System.Windows.Forms.Label() With {.Name = "LabelCursorNZwork", .Visible = False}
        Me.LabelCursorRoadZigZag = New System.Windows.Forms.Label() With {.Name = "LabelCursorRoadZigZag", .Visible = False}
        Me.Label_Area2Tate = New System.Windows.Forms.Label() With {.Name = "Label_Area2Tate", .Visible = False}
        Me.Label_Area2Yoko = New System.Windows.Forms.Label() With {.Name = "Label_Area2Yoko", .Visible = False}
        Me.LabelModeSW = New System.Windows.Forms.Label() With {.Name = "LabelModeSW", .Visible = False}
        Me.LabelTransmission = New System.Windows.Forms.Label() With {.Name = "LabelTransmission", .Visible = False}
        Me.LabelUFOSpeedMeterColor = New System.Windows.Forms.Label() With {.Name = "LabelUFOSpeedMeterColor", .Visible = False}
        Me.Label_AfterScaner = New System.Windows.Forms.Label() With {.Name = "Label_AfterScaner", .Visible = False}
        Me.Label_LordOfCarpet = New System.Windows.Forms.Label() With {.Name = "Label_LordOfCarpet", .Visible = False}
        Me.LabelCarpetSpeedMeterColor = New System.Windows.Forms.Label() With {.Name = "LabelCarpetSpeedMeterColor", .Visible = False}
        Me.LabelCarpetSpeedMeter = New System.Windows.Forms.Label() With {.Name = "LabelCarpetSpeedMeter", .Visible = False}
        Me.LabelCyclePatternSW = New System.Windows.Forms.Label() With {.Name = "LabelCyclePatternSW", .Visible = False}
        Me.LabelClicksMacroSWs = New System.Windows.Forms.Label() With {.Name = "LabelClicksMacroSWs", .Visible = False}
        Me.LabelMacroColor = New System.Windows.Forms.Label() With {.Name = "LabelMacroColor", .Visible = False}
        Me.LabelMacroForeColor = New System.Windows.Forms.Label() With {.Name = "LabelMacroForeColor", .Visible = False}
        Me.LabelMacroLine = New System.Windows.Forms.Label() With {.Name = "LabelMacroLine", .Visible = False}
        Me.LabelMacroSWs = New System.Windows.Forms.Label() With {.Name = "LabelMacroSWs", .Visible = False}
        Me.LabelMacroSlower = New System.Windows.Forms.Label() With {.Name = "LabelMacroSlower", .Visible = False}
        Me.LabelMacroPoints = New System.Windows.Forms.Label() With {.Name = "LabelMacroPoints", .Visible = False}
        Me.LabelMacroSound = New System.Windows.Forms.Label() With {.Name = "LabelMacroSound", .Visible = False}
        Me.LabelMacroCharPts = New System.Windows.Forms.Label() With {.Name = "LabelMacroCharPts", .Visible = False}
        Me.LabelAreaMesgAlign = New System.Windows.Forms.Label() With {.Name = "LabelAreaMesgAlign", .Visible = False}
        Me.Label_Restart = New System.Windows.Forms.Label() With {.Name = "Label_Restart", .Visible = False}
        Me.LabelCarpetMessageDisp = New System.Windows.Forms.Label() With {.Name = "LabelCarpetMessageDisp", .Visible = False}
        Me.LabelCarpetMessageColor = New System.Windows.Forms.Label() With {.Name = "LabelCarpetMessageColor", .Visible = False}
        Me.LabelAreaSound = New System.Windows.Forms.Label() With {.Name = "LabelAreaSound", .Visible = False}
        Me.Label_SelectedAreaSW = New System.Windows.Forms.Label() With {.Name = "Label_SelectedAreaSW", .Visible = False}
        Me.LabelClickDepth2 = New System.Windows.Forms.Label() With {.Name = "LabelClickDepth2", .Visible = False}
        Me.Label_MovingLimitCarpet = New System.Windows.Forms.Label() With {.Name = "Label_MovingLimitCarpet", .Visible = False}
        Me.Label_ClickMouseUP = New System.Windows.Forms.Label() With {.Name = "Label_ClickMouseUP", .Visible = False}
        Me.Label_PrecisionTimerSW = New System.Windows.Forms.Label() With {.Name = "Label_PrecisionTimerSW", .Visible = False}
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "終了"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "設定"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(160, 30)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label_Message
        '
        Me.Label_Message.BackColor = System.Drawing.Color.Transparent
        Me.Label_Message.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.Label_Message.Name = "Label_Message"
        '
        'MMTimerDoubleClick, Timer1_miliSecDX
        '
        Me.MMTimerDoubleClick.AutoReset = False
        Me.MMTimerDoubleClick.SynchronizingObject = Me
        Me.Timer1_miliSecDX.SynchronizingObject = Me
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label_Message)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "UFOcursor"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
