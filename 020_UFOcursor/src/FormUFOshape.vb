Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

#Region "変数定義"
    'UFO色定義
    Private colorDefault As Color = Color.FromArgb(Form1.LabelUFOsColor.Text)
    ''' <summary>
    ''' These initializers run before InitializeComponent and convert label text implicitly, so any
    ''' non-numeric text throws during construction.
    ''' </summary>
    Private colorSelect As Color = Color.FromArgb(Form1.LabelCursorColor.Text)
    ''' <summary>
    ''' Like the two colors above, these are read from the labels once per instance, so later edits
    ''' to the labels do not change this form's fields.
    ''' </summary>
    Private colorDefaultFore As Color = Color.FromArgb(Form1.LabelUFOsForeColor.Text)
    Private colorSelectFore As Color = Color.FromArgb(Form1.LabelCursorForeColor.Text)
    Private UFOsSpeedmeterColor As Color = Color.FromArgb(Form1.LabelUFOSpeedMeterColor.Text)
    Private counter As Integer = 0
    Private TimerSW As String = "1"
    Private swMetronome As Boolean = True
    Private swIdou As Boolean = False
    Private player As SoundPlayer = Nothing
    ''' <summary>
    ''' Field initializers run before the constructor body, so p1 and q1 take the form's location
    ''' before InitializeComponent or any positioning, and p2 and q2 take the pointer position at
    ''' construction.
    ''' </summary>
    Private p1 As Point = Me.Location
    Private p2 As Point = Cursor.Position
    Private q1 As Point = Me.Location
    Private q2 As Point = Cursor.Position
    'ONCEの位置・大きさ・色 キャッチパターン
    Private CyclePattern As Integer = Form1.LabelCyclePattern.Text
    ''' <summary>
    ''' The label text must convert to Boolean, such as "True" or "False", or construction fails.
    ''' </summary>
    Private CyclePatternSW As Boolean = Form1.LabelCyclePatternSW.Text
    Private CycleCROSS As Boolean = Form1.LabelCycleCROSS.Text
    ''' <summary>
    ''' LabelCycleMeter.Text must hold at least three digits, one per setting, or Substring throws
    ''' while the form is being built; "432" gives meter 4, repeat 3 and third 2.
    ''' </summary>
    Private CycleMeter As Integer = Form1.LabelCycleMeter.Text.Substring(0, 1)
    Private CycleRepeat As Integer = Form1.LabelCycleMeter.Text.Substring(1, 1)
    Private CycleThird As Integer = Form1.LabelCycleMeter.Text.Substring(2, 1)
    ''' <summary>
    ''' In CycleInitializer, True selects the C arrow strings and False the R ones.
    ''' </summary>
    Private ClockWorkSW As Boolean = Form1.LabelCursorClockWork.Text
    Private MetroSoundSW As Boolean = Form1.LabelCursorSound.Text
    'UFOの速度・大きさ
    Private miliSec As Integer = Form1.LabelmiliSec.Text
    Private nanoSec As Integer = Form1.LabelnanoSec.Text
    Private idouRyou As Integer = Form1.LabelidouRyou.Text
    Private speed As Integer = Form1.Labelspeed.Text
    'UFO透明度
    Private opacity1 As Integer = Form1.LabelOpacity1.Text
    'UFO：突き抜け速度
    Private through As Integer = Form1.Labelthrough.Text
    Private thruCNT As Integer = 1
    Private q As Point
    'UFO：単振動の単純化
    Private GijiDekaSW As Boolean = Form1.LabelGijiDeka.Text
    Private UFOcenter As Integer = Form1.LabelUFOcenter.Text
    Private UFOSlower As Double = Form1.LabelUFOslower.Text
    'UFO：大きさ
    Private UFOsize As Integer = Form1.LabelUFOsize.Text
    ''' <summary>
    ''' A VB As clause covers every name in its list, so both UFOpt3 and UFOrt2 are Integer and
    ''' start at 0, as do the BTN fields below.
    ''' </summary>
    Private UFOpt3, UFOrt2 As Integer
    'BTN: 象限・大きさ・色
    Private BTNmargin, BTNdiffer, BTNsize, BTNpt3, BTNrt2, BTNdiffRnd As Integer
    Private BTNstringH As Integer
    Private UFOshape As String = Form1.LabelUFOshape.Text
    Private Asz As Single
    ''' <summary>
    ''' Both pointA and pointB are Point arrays, and each stays Nothing until an array is assigned
    ''' to it.
    ''' </summary>
    Private pointA(), pointB() As Drawing.Point
    'UFOshapeForm 実行済
    Private Initialized As Boolean = False
    '回転
    Private manualcycle As Integer = -1
    Private manualrepeat As Integer = 0
    Private manualcounter As Integer = 0
    Private cycle As Integer = -1
    Private repeat As Integer = 0
    Private CycleTXT As String = ""
    ''' <summary>
    ''' Each R string and its C string hold the same arrows in reverse order; the C strings turn
    ''' clockwise on screen.
    ''' </summary>
    Private arw4pR As String = "←↓→↑"
    ''' <summary>
    ''' The p strings hold the four straight arrows and replace ✚, and ❖ when CycleCROSS is set; the
    ''' x strings hold the diagonals and replace ✖, and ❖ otherwise; the 8 strings hold all eight
    ''' arrows and replace ✳.
    ''' </summary>
    Private arw4pC As String = "→↓←↑"
    Private arw4xR As String = "↖↙↘↗"
    Private arw4xC As String = "↗↘↙↖"
    Private arw8R As String = "↖←↙↓↘→↗↑"
    Private arw8C As String = "↗→↘↓↙←↖↑"
    ''' <summary>
    ''' The table has 33 entries, and empty ones separate the groups. Symbols other than the four
    ''' markers ✚ ✖ ✳ ❖ pass through unchanged, so entry 0 "◎□✚◎□✖" becomes "◎□", four straight
    ''' arrows, "◎□", then four diagonal arrows: 12 characters in all.
    ''' </summary>
    Private CycleStr() As String =
        {
            "◎□✚◎□✖",
            "◎□✚■▼✖",
            "",
            "■▼□✳",
            "■□✳",
            "▼□✳",
            "□✳",
            "□✳✳",
            "",
            "■▼□✚",
            "■□✚",
            "▼□✚",
            "□✚",
            "□✚✚",
            "",
            "■▼◆□❖",
            "■◆□❖",
            "▼◆□❖",
            "◆□❖",
            "◆□❖❖",
            "",
            "◎□✚♯□✖",
            "◎□✚♯▼✖",
            "",
            "♯▼□✳",
            "♯□✳",
            "",
            "♯▼□✚",
            "♯□✚",
            "",
            "♯▼◆□❖",
            "♯◆□❖",
            ""
        }
    ''' <summary>
    ''' This is 4 or 8, the size of the arrow group substituted last.
    ''' </summary>
    Private Arrows As Integer = 0   '専用
    Private ArrowCNT As Integer = 0 'ボタン表示用
#End Region

    ''' <summary>
    ''' Nothing here sets Initialized, so CycleInitializer returns at once until other code sets it
    ''' to True.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The Nothing check covers a form whose InitializeComponent never got as far as
            ' creating the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form is disposed in Finally, so it still runs when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Labelsw = New System.Windows.Forms.Label()
        Me.Timer1_miliSec = New System.Windows.Forms.Timer(Me.components)
        Me.ExButtonUL = New UFOcursor.ExButton()
        Me.ExButtonCenter = New UFOcursor.ExButton()
        Me.ExButtonBR = New UFOcursor.ExButton()
        Me.ExButtonUR = New UFOcursor.ExButton()
        Me.ExButtonBL = New UFOcursor.ExButton()
        Me.ExButtonBM = New UFOcursor.ExButton()
        Me.ExButtonUM = New UFOcursor.ExButton()
        Me.ExButtonML = New UFOcursor.ExButton()
        Me.ExButtonMR = New UFOcursor.ExButton()
        Me.Timer1_miliSecDX = New UFOcursor.PridenexSoft.Utilities.MultimediaTimer()
        Me.SuspendLayout()
        '
        'Labelsw
        '
        Me.Labelsw.AutoSize = True
        Me.Labelsw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Labelsw.Location = New System.Drawing.Point(84, 83)
        Me.Labelsw.Name = "Labelsw"
        Me.Labelsw.Size = New System.Drawing.Size(0, 12)
        Me.Labelsw.TabIndex = 1
        Me.Labelsw.Visible = False
        '
        'Timer1_miliSec
        '
        '
        'ExButtonUL
        '
        Me.ExButtonUL.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonUL.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ExButtonUL.FlatAppearance.BorderSize = 0
        Me.ExButtonUL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonUL.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonUL.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonUL.Location = New System.Drawing.Point(10, 10)
        Me.ExButtonUL.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonUL.Name = "ExButtonUL"
        Me.ExButtonUL.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonUL.TabIndex = 15
        Me.ExButtonUL.Tag = "↖"
        Me.ExButtonUL.Text = "↖"
        Me.ExButtonUL.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ExButtonUL.UseVisualStyleBackColor = False
        '
        'ExButtonCenter
        '
        Me.ExButtonCenter.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ExButtonCenter.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ExButtonCenter.FlatAppearance.BorderSize = 0
        Me.ExButtonCenter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonCenter.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExButtonCenter.Location = New System.Drawing.Point(46, 46)
        Me.ExButtonCenter.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonCenter.Name = "ExButtonCenter"
        Me.ExButtonCenter.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonCenter.TabIndex = 14
        Me.ExButtonCenter.UseVisualStyleBackColor = False
        '
        'ExButtonBR
        '
        Me.ExButtonBR.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonBR.FlatAppearance.BorderSize = 0
        Me.ExButtonBR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonBR.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.8125!, System.Drawing.FontStyle.Bold)
        Me.ExButtonBR.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonBR.Location = New System.Drawing.Point(82, 82)
        Me.ExButtonBR.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonBR.Name = "ExButtonBR"
        Me.ExButtonBR.Size = New System.Drawing.Size(35, 35)
        Me.ExButtonBR.TabIndex = 11
        Me.ExButtonBR.Tag = "↘"
        Me.ExButtonBR.Text = "↘"
        Me.ExButtonBR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ExButtonBR.UseVisualStyleBackColor = False
        '
        'ExButtonUR
        '
        Me.ExButtonUR.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonUR.FlatAppearance.BorderSize = 0
        Me.ExButtonUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonUR.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonUR.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonUR.Location = New System.Drawing.Point(82, 10)
        Me.ExButtonUR.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonUR.Name = "ExButtonUR"
        Me.ExButtonUR.Size = New System.Drawing.Size(35, 34)
        Me.ExButtonUR.TabIndex = 9
        Me.ExButtonUR.Tag = "↗"
        Me.ExButtonUR.Text = "↗"
        Me.ExButtonUR.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ExButtonUR.UseVisualStyleBackColor = False
        '
        'ExButtonBL
        '
        Me.ExButtonBL.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonBL.FlatAppearance.BorderSize = 0
        Me.ExButtonBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonBL.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!, System.Drawing.FontStyle.Bold)
        Me.ExButtonBL.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonBL.Location = New System.Drawing.Point(10, 82)
        Me.ExButtonBL.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonBL.Name = "ExButtonBL"
        Me.ExButtonBL.Size = New System.Drawing.Size(34, 35)
        Me.ExButtonBL.TabIndex = 17
        Me.ExButtonBL.Tag = "↙"
        Me.ExButtonBL.Text = "↙"
        Me.ExButtonBL.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ExButtonBL.UseVisualStyleBackColor = False
        '
        'ExButtonBM
        '
        Me.ExButtonBM.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonBM.FlatAppearance.BorderSize = 0
        Me.ExButtonBM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonBM.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!)
        Me.ExButtonBM.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonBM.Location = New System.Drawing.Point(46, 82)
        Me.ExButtonBM.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonBM.Name = "ExButtonBM"
        Me.ExButtonBM.Size = New System.Drawing.Size(34, 35)
        Me.ExButtonBM.TabIndex = 13
        Me.ExButtonBM.Tag = "↓"
        Me.ExButtonBM.Text = "↓"
        Me.ExButtonBM.UseVisualStyleBackColor = False
        '
        'ExButtonUM
        '
        Me.ExButtonUM.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonUM.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ExButtonUM.FlatAppearance.BorderSize = 0
        Me.ExButtonUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonUM.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!)
        Me.ExButtonUM.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonUM.Location = New System.Drawing.Point(46, 10)
        Me.ExButtonUM.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonUM.Name = "ExButtonUM"
        Me.ExButtonUM.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonUM.TabIndex = 12
        Me.ExButtonUM.Tag = "↑"
        Me.ExButtonUM.Text = "↑"
        Me.ExButtonUM.UseVisualStyleBackColor = False
        '
        'ExButtonML
        '
        Me.ExButtonML.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonML.FlatAppearance.BorderSize = 0
        Me.ExButtonML.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonML.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!)
        Me.ExButtonML.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonML.Location = New System.Drawing.Point(10, 46)
        Me.ExButtonML.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonML.Name = "ExButtonML"
        Me.ExButtonML.Size = New System.Drawing.Size(34, 34)
        Me.ExButtonML.TabIndex = 16
        Me.ExButtonML.Tag = "←"
        Me.ExButtonML.Text = "←"
        Me.ExButtonML.UseVisualStyleBackColor = False
        '
        'ExButtonMR
        '
        Me.ExButtonMR.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonMR.FlatAppearance.BorderSize = 0
        Me.ExButtonMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExButtonMR.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 11.475!)
        Me.ExButtonMR.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonMR.Location = New System.Drawing.Point(82, 46)
        Me.ExButtonMR.Margin = New System.Windows.Forms.Padding(1)
        Me.ExButtonMR.Name = "ExButtonMR"
        Me.ExButtonMR.Size = New System.Drawing.Size(35, 34)
        Me.ExButtonMR.TabIndex = 10
        Me.ExButtonMR.Tag = "→"
        Me.ExButtonMR.Text = "→"
        Me.ExButtonMR.UseVisualStyleBackColor = False
        '
        'Timer1_miliSecDX
        '
        Me.Timer1_miliSecDX.SynchronizingObject = Me
        '
        'FormUFOshape
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(128, 128)
        Me.ControlBox = False
        Me.Controls.Add(Me.ExButtonCenter)
        Me.Controls.Add(Me.Labelsw)
        Me.Controls.Add(Me.ExButtonBR)
        Me.Controls.Add(Me.ExButtonUR)
        Me.Controls.Add(Me.ExButtonBL)
        Me.Controls.Add(Me.ExButtonBM)
        Me.Controls.Add(Me.ExButtonUM)
        Me.Controls.Add(Me.ExButtonML)
        Me.Controls.Add(Me.ExButtonMR)
        Me.Controls.Add(Me.ExButtonUL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormUFOshape"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "1"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Labelsw As System.Windows.Forms.Label
    ''' <summary>
    ''' This timer is created with Me.components, so components.Dispose in Dispose also disposes it.
    ''' </summary>
    Friend WithEvents Timer1_miliSec As System.Windows.Forms.Timer
    Friend WithEvents ExButtonUR As UFOcursor.ExButton
    Friend WithEvents ExButtonBL As UFOcursor.ExButton
    Friend WithEvents ExButtonML As UFOcursor.ExButton
    Friend WithEvents ExButtonUL As UFOcursor.ExButton
    Friend WithEvents ExButtonCenter As UFOcursor.ExButton
    Friend WithEvents ExButtonBM As UFOcursor.ExButton
    Friend WithEvents ExButtonUM As UFOcursor.ExButton
    Friend WithEvents ExButtonBR As UFOcursor.ExButton
    Friend WithEvents ExButtonMR As UFOcursor.ExButton
    Friend WithEvents Timer1_miliSecDX As PridenexSoft.Utilities.MultimediaTimer

    ''' <summary>
    ''' Turns the chosen pattern into CycleTXT by expanding each marker into an arrow string whose
    ''' direction depends on ClockWorkSW. Arrows records the arrow group size. For example,
    ''' CyclePattern 13 "□✚✚" with ClockWorkSW True gives "□→↓←↑→↓←↑" and Arrows 4.
    ''' </summary>
    Private Sub CycleInitializer()
        ' Until Initialized is True, CycleTXT and Arrows are left untouched.
        If Not Initialized Then
            Exit Sub
        End If
        ' With CyclePatternSW set, CyclePattern and CycleStr are not used, and the substitution
        ' below runs on whatever CycleTXT holds after CyclePatternCustom.
        If CyclePatternSW Then
            CyclePatternCustom()
        Else
            ' CyclePattern must index CycleStr from 0 to 32; an empty entry leaves CycleTXT empty,
            ' so nothing is substituted and Arrows keeps its earlier value.
            CycleTXT = CycleStr(CyclePattern)
        End If
        ' Replace expands every marker, so "□✳✳" grows to sixteen arrows; each matching check
        ' overwrites Arrows, so the last marker found decides the count.
        If CycleTXT.Contains("✚") Then
            ' Entry 0 contains both ✚ and ✖, and both checks set Arrows to 4, so the result is 4
            ' whichever check comes last.
            Arrows = 4
            If ClockWorkSW Then
                CycleTXT = CycleTXT.Replace("✚", arw4pC)
            Else
                CycleTXT = CycleTXT.Replace("✚", arw4pR)
            End If
        End If
        If CycleTXT.Contains("✖") Then
            Arrows = 4
            If ClockWorkSW Then
                CycleTXT = CycleTXT.Replace("✖", arw4xC)
            Else
                CycleTXT = CycleTXT.Replace("✖", arw4xR)
            End If
        End If
        ' The checks run in the order ✚, ✖, ✳, ❖. A text holding both ✳ and ❖ therefore ends with
        ' Arrows 4, because ❖ is checked after ✳. Entry 3 "■▼□✳" becomes 11 characters.
        If CycleTXT.Contains("✳") Then
            Arrows = 8
            If ClockWorkSW Then
                CycleTXT = CycleTXT.Replace("✳", arw8C)
            Else
                CycleTXT = CycleTXT.Replace("✳", arw8R)
            End If
        End If
        If CycleTXT.Contains("❖") Then
            ' ❖ always expands to four arrows, straight or diagonal, so Arrows is 4 in both
            ' branches.
            Arrows = 4
            ' CycleCROSS makes ❖ use the straight arrows instead of the diagonal ones.
            If CycleCROSS Then
                If ClockWorkSW Then
                    CycleTXT = CycleTXT.Replace("❖", arw4pC)
                Else
                    CycleTXT = CycleTXT.Replace("❖", arw4pR)
                End If
            ElseIf ClockWorkSW Then
                CycleTXT = CycleTXT.Replace("❖", arw4xC)
            Else
                CycleTXT = CycleTXT.Replace("❖", arw4xR)
            End If
        End If
    End Sub

End Class
