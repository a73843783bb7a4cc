' Builds and sizes the UFO-shaped overlay form and turns settings held in Form1's labels into its
' timers, geometry and cycle text. On Load it picks one of two timers, makes the form
' semi-transparent, hooks the nine buttons' Paint handlers, moves each button caption into Tag,
' then sets Initialized and calls CycleInitializer. The Initialized flag gates CyclePatternCustom,
' UFOsizeCompute and ArrowCharGraphPoints, so they do nothing before Load finishes. On Shown,
' UFOsizeCompute derives the form and button sizes from the shape code and then calls
' ArrowCharGraphPoints to rebuild the pointA/pointB polygons, before the form is moved to Form1's
' UFO position.
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Win32.SafeHandles
Imports System.Threading
Imports UFOcursor.CalmeDor.Utilities

Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets CycleTXT either from the preset CycleStr table or from a comma-separated list of symbol
    ''' indexes stored in Form1.LabelCyclePattern.Tag.
    ''' </summary>
    Private Sub CyclePatternCustom()

        Dim tempInt As Integer
        Dim tempCycleStrTag As String
        Dim StrTag As String
        Dim tempCycleNum As Integer
        Dim dotFind As Integer
        Dim CycleStrTag() As String
        Dim PatternNum As Integer

        If Initialized = False Then Exit Sub

        tempCycleStrTag = Form1.LabelCyclePattern.Tag.ToString()

        ' An empty Tag means no custom list, so the preset string for CyclePattern is used
        ' unchanged.
        If tempCycleStrTag = "" Then
            CycleTXT = CycleStr(CyclePattern)

        Else
            ' Valid indexes run from 0 to 18. A larger value in the Tag makes the CycleStrTag
            ' lookup below throw IndexOutOfRangeException.
            ReDim CycleStrTag(18)
            CycleStrTag(0) = "◎"    '0 加減線は、描画でなく文字の連結で表示
            CycleStrTag(1) = "□"    '1
            CycleStrTag(2) = "♯"    '2
            CycleStrTag(3) = "✚"    '3
            CycleStrTag(4) = "✖"    '4
            CycleStrTag(5) = "✳"    '5
            CycleStrTag(6) = "▽"    '6
            CycleStrTag(7) = "★"    '7
            CycleStrTag(8) = "■"    '8
            CycleStrTag(9) = "▼"    '9
            CycleStrTag(10) = "◆"   '10 加減線は、描画でなく文字の連結で表示
            CycleStrTag(11) = "↖"   '11 方向
            CycleStrTag(12) = "←"   '12 方向
            CycleStrTag(13) = "↙"   '13 方向
            CycleStrTag(14) = "↓"   '14 方向
            CycleStrTag(15) = "↘"   '15 方向
            CycleStrTag(16) = "→"   '16 方向
            CycleStrTag(17) = "↗"   '17 方向
            CycleStrTag(18) = "↑"   '18 方向

            StrTag = ""
            dotFind = 0
            tempCycleNum = 0
            tempInt = 0

            Dim value(-1) As Integer

            ' Tag "3,10,16": at 0 the comma is at 1, so "3" is read and the scan resumes at 2. The
            ' comma at 4 yields "10" and the scan resumes at 5. No comma remains, so "16" is read
            ' to the end. A non-numeric item makes CInt throw.
            For charLocation As Integer = 0 To tempCycleStrTag.Length - 1
                dotFind = tempCycleStrTag.IndexOf(",", charLocation)

                If dotFind = -1 Then
                    ' With no comma anywhere, the whole Tag is one index, e.g. "7" gives a single
                    ' value 7.
                    If tempCycleNum = 0 Then
                        tempInt = CInt(tempCycleStrTag.Substring(0, tempCycleStrTag.Length))
                    Else
                        tempInt = CInt(tempCycleStrTag.Substring(charLocation, tempCycleStrTag.Length - charLocation))
                    End If

                    ReDim Preserve value(tempCycleNum)
                    value(tempCycleNum) = CInt(tempInt)
                    Exit For
                Else
                    tempInt = CInt(tempCycleStrTag.Substring(charLocation, dotFind - charLocation))
                    ReDim Preserve value(tempCycleNum)
                    value(tempCycleNum) = CInt(tempInt)
                    tempCycleNum += 1
                End If
                ' The Next step adds one, so the following search starts just past the comma that
                ' was found.
                charLocation = dotFind
            Next

            PatternNum = 0
            For i As Integer = 0 To value.Length - 1
                ' Negative indexes are skipped, so an entry such as -1 contributes no symbol.
                If value(i) >= 0 Then
                    PatternNum = CInt(value(i))
                    If StrTag = "" Then
                        StrTag = CycleStrTag(PatternNum)
                    Else
                        StrTag = StrTag & CycleStrTag(PatternNum)
                    End If
                End If
            Next
            ' When "◆" is present, the three cross-like symbols become "❖". For "3,10,16", "✚◆→"
            ' becomes "❖◆→".
            If StrTag.Contains("◆") = True Then
                StrTag = StrTag.Replace("✚", "❖")
                StrTag = StrTag.Replace("✖", "❖")
                StrTag = StrTag.Replace("✳", "❖")
            End If
            CycleTXT = StrTag
        End If


    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the "Auto" driver sets TimerSW to "1". In any other mode, CycleMeter and
        ' CycleRepeat restart at 1.
        If Form1.LabelArrowsDriver.Text = "Auto" Then
            TimerSW = "1"
        Else
            TimerSW = "0"
            CycleMeter = 1
            CycleRepeat = 1
        End If

        ' Both timers get the same period, miliSec scaled by UFOSlower and rounded by CInt to
        ' whole milliseconds.
        Timer1_miliSec.Interval = CInt(miliSec * UFOSlower)
        Timer1_miliSecDX.Interval = CInt(miliSec * UFOSlower)
        Timer1_miliSecDX.AutoReset = True
        ' Setting SynchronizingObject to the form makes the Elapsed handler run on the form's UI
        ' thread, so it can touch controls.
        Timer1_miliSecDX.SynchronizingObject = Me  '通知イベントの同期に使うオブジェクト

        ' Only one timer is started. Label text compared with False selects the ordinary timer,
        ' otherwise the precision timer runs.
        If Form1.Label_PrecisionTimerSW.Text = False Then
            Timer1_miliSec.Start()
        Else
            Timer1_miliSecDX.Enabled = True       'タイマーを有効にする
        End If

        ' opacity1 is a percentage, e.g. 80 gives Opacity 0.8.
        Me.Opacity() = opacity1 / 100

        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.BackColor = Color.Transparent

        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Handlers are attached here in code, so each of the nine buttons is painted by its own
        ' routine.
        AddHandler ExButtonCenter.Paint, AddressOf ExButtonCenter_Paint
        AddHandler ExButtonUL.Paint, AddressOf ExButtonUL_Paint
        AddHandler ExButtonML.Paint, AddressOf ExButtonML_Paint
        AddHandler ExButtonBL.Paint, AddressOf ExButtonBL_Paint
        AddHandler ExButtonBM.Paint, AddressOf ExButtonBM_Paint
        AddHandler ExButtonBR.Paint, AddressOf ExButtonBR_Paint
        AddHandler ExButtonMR.Paint, AddressOf ExButtonMR_Paint
        AddHandler ExButtonUR.Paint, AddressOf ExButtonUR_Paint
        AddHandler ExButtonUM.Paint, AddressOf ExButtonUM_Paint

        ColorDefaultProc()

        ' Each caption is saved in Tag before Text is blanked, so code that needs the caption
        ' afterwards must read Tag.
        ExButtonCenter.Tag = ExButtonCenter.Text()
        ExButtonUL.Tag = ExButtonUL.Text()
        ExButtonML.Tag = ExButtonML.Text()
        ExButtonBL.Tag = ExButtonBL.Text()
        ExButtonBM.Tag = ExButtonBM.Text()
        ExButtonBR.Tag = ExButtonBR.Text()
        ExButtonMR.Tag = ExButtonMR.Text()
        ExButtonUR.Tag = ExButtonUR.Text()
        ExButtonUM.Tag = ExButtonUM.Text()

        ExButtonCenter.Text = ""
        ExButtonUL.Text = ""
        ExButtonML.Text = ""
        ExButtonBL.Text = ""
        ExButtonBM.Text = ""
        ExButtonBR.Text = ""
        ExButtonMR.Text = ""
        ExButtonUR.Text = ""
        ExButtonUM.Text = ""

        ' Setting Initialized before CycleInitializer lets the guarded methods it reaches do their
        ' work.
        Initialized = True
        CycleInitializer()
    End Sub

    ''' <summary>
    ''' 形と大きさを整え、Form1 が決めた UFO の位置に置いてから、疑似カーソル（FormUFOcursor）を出します。
    ''' </summary>
    Private Sub FormUFOshape_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Sizing runs before UFOshapeMake and before Location is set, and the coordinates are
        ' parsed with CInt, so a non-numeric label throws.
        UFOsizeCompute()
        UFOshapeMake()
        Me.Location = New Point(CInt(Form1.LabelufoX.Text), CInt(Form1.LabelufoY.Text))
        FormUFOcursor.Show()
    End Sub

    ''' <summary>
    ''' Puts all nine buttons back to the default back and fore colours.
    ''' </summary>
    Private Sub ColorDefaultProc()

        ExButtonCenter.BackColor = colorDefault
        ExButtonUM.BackColor = colorDefault
        ExButtonUR.BackColor = colorDefault
        ExButtonMR.BackColor = colorDefault
        ExButtonBR.BackColor = colorDefault
        ExButtonBM.BackColor = colorDefault
        ExButtonBL.BackColor = colorDefault
        ExButtonML.BackColor = colorDefault
        ExButtonUL.BackColor = colorDefault

        ExButtonCenter.ForeColor = colorDefaultFore
        ExButtonUM.ForeColor = colorDefaultFore
        ExButtonUR.ForeColor = colorDefaultFore
        ExButtonMR.ForeColor = colorDefaultFore
        ExButtonBR.ForeColor = colorDefaultFore
        ExButtonBM.ForeColor = colorDefaultFore
        ExButtonBL.ForeColor = colorDefaultFore
        ExButtonML.ForeColor = colorDefaultFore
        ExButtonUL.ForeColor = colorDefaultFore
    End Sub

    ''' <summary>
    ''' Derives the form size, the button size and the segment lengths UFOpt3/UFOrt2 and
    ''' BTNpt3/BTNrt2 from UFOsize, UFOcenter (a percentage) and the shape code. Some shapes round
    ''' UFOsize itself down.
    ''' </summary>
    Private Sub UFOsizeCompute()

        Dim tempHalfSize As Double
        Dim tempFiveStarHalfSize As Double

        If Initialized = False Then Exit Sub

        Select Case UFOshape
            ' UFOsize 100, UFOcenter 40 gives UFOpt3 33, BTNpt3 31 and UFOsize snapped to 99.
            ' BTNsize = CInt(39.6 + 15.5) = 55, BTNmargin 22, BTNdiffer 9.
            Case "4"
                UFOpt3 = CInt(UFOsize / 3)
                UFOrt2 = 0
                BTNpt3 = CInt((UFOsize - 6) / 3)
                BTNrt2 = 0
                UFOsize = (UFOpt3 * 3)
                BTNsize = CInt(UFOsize * UFOcenter / 100 + (BTNpt3 * (100 - UFOcenter - 10) / 100))
                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = BTNpt3 - BTNmargin

            ' Half the size is split as pt + rt2 with rt2 = pt·√2. UFOsize 100, center 40 gives
            ' UFOpt3 15, UFOrt2 21, BTNsize 40, BTNpt3 6, BTNrt2 8, BTNmargin 30, BTNdiffer
            ' CInt(6.5) = 6, because CInt rounds halves to even.
            Case "5", "9"
                BTNsize = CInt(UFOsize * UFOcenter / 100)
                tempFiveStarHalfSize = 0 '必要
                tempFiveStarHalfSize = UFOsize / 2 / (2 + 1.41421356)
                UFOpt3 = CInt(tempFiveStarHalfSize)
                UFOrt2 = CInt(tempFiveStarHalfSize * 1.41421356)

                tempFiveStarHalfSize = BTNsize / 2 / (2 + 1.41421356)
                BTNpt3 = CInt(tempFiveStarHalfSize)
                BTNrt2 = CInt(tempFiveStarHalfSize * 1.41421356)

                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = CInt((UFOrt2 - BTNrt2) / 2)

            ' Each side is split as pt + rt2 + pt, so size = pt·(2+√2). For 100 and center 40:
            ' UFOpt3 29, UFOrt2 41, UFOsize 99, BTNpt3 12, BTNrt2 17, BTNsize 41, BTNmargin 29,
            ' BTNdiffer 12.
            Case "8"
                BTNsize = CInt(UFOsize * UFOcenter / 100)
                tempHalfSize = 0
                tempHalfSize = UFOsize / (2 + 1.41421356)
                UFOpt3 = CInt(tempHalfSize)
                UFOrt2 = CInt(tempHalfSize * 1.41421356)

                tempHalfSize = BTNsize / (2 + 1.41421356)
                BTNpt3 = CInt(tempHalfSize)
                BTNrt2 = CInt(tempHalfSize * 1.41421356)
                UFOsize = (UFOpt3 * 2) + UFOrt2
                BTNsize = (BTNpt3 * 2) + BTNrt2
                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = CInt((UFOrt2 - BTNrt2) / 2)

            ' Same split as "8", plus two values scaled from the final BTNsize. BTNsize 41 gives
            ' BTNdiffRnd 2 and BTNstringH 13.
            Case "0"

                BTNsize = CInt(UFOsize * UFOcenter / 100)
                tempHalfSize = 0
                tempHalfSize = UFOsize / (2 + 1.41421356)
                UFOpt3 = CInt(tempHalfSize)
                UFOrt2 = CInt(tempHalfSize * 1.41421356)

                tempHalfSize = BTNsize / (2 + 1.41421356)
                BTNpt3 = CInt(tempHalfSize)
                BTNrt2 = CInt(tempHalfSize * 1.41421356)
                UFOsize = (UFOpt3 * 2) + UFOrt2
                BTNsize = (BTNpt3 * 2) + BTNrt2
                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = CInt((UFOrt2 - BTNrt2) / 2)

                BTNdiffRnd = CInt(BTNsize * 0.038)      '2017/1/19
                BTNstringH = CInt(BTNsize * 0.309)      '2017/1/19

        End Select

        ' The form is kept square. Any other shape code changes no values and leaves UFOsize as it
        ' was.
        Me.Height() = UFOsize
        Me.Width() = UFOsize

        ' Must follow the Select, because the arrow points scale with the UFOpt3 just computed.
        ArrowCharGraphPoints()

    End Sub

    ''' <summary>
    ''' Fills pointA (cross character) and pointB (plus character) with polygons around the origin
    ''' for the letter chosen in Form1. An unlisted letter leaves the previous array in place.
    ''' </summary>
    Private Sub ArrowCharGraphPoints()
        If Initialized = False Then Exit Sub

        ' The factors below act as percentages of UFOpt3, so 50 places a vertex about half a
        ' segment from the origin.
        Asz = UFOpt3 / 100

        Select Case Form1.LabelUFOxrosChar.Text
            Case "A"
                ReDim pointA(8)
                pointA(0) = New Point(CInt(-Asz * 50), CInt(-Asz * 50))   ' A / Right-Top
                pointA(1) = New Point(CInt(-Asz * 2), CInt(-Asz * 40))
                pointA(2) = New Point(CInt(-Asz * 2), CInt(-Asz * 35))
                pointA(3) = New Point(CInt(-Asz * 20), CInt(-Asz * 30))
                pointA(4) = New Point(CInt(Asz * 50), CInt(Asz * 40))
                pointA(5) = New Point(CInt(Asz * 40), CInt(Asz * 50))
                pointA(6) = New Point(CInt(-Asz * 30), CInt(-Asz * 20))
                pointA(7) = New Point(CInt(-Asz * 35), CInt(-Asz * 2))
                pointA(8) = New Point(CInt(-Asz * 40), CInt(-Asz * 2))

            Case "T"
                'A / Right-Top
                'black Triangle
                ReDim pointA(2)
                pointA(0) = New Point(CInt(-Asz * 40), CInt(-Asz * 40))
                pointA(1) = New Point(CInt(Asz * 60), CInt(-Asz * 10))
                pointA(2) = New Point(CInt(-Asz * 10), CInt(Asz * 60))
            Case "C"
                'A / Right-Top
                'black circle
                ReDim pointA(3)
                pointA(0) = New Point(CInt(-Asz * 45), CInt(-Asz * 45))
                pointA(1) = New Point(CInt(Asz * 55), CInt(-Asz * 5))
                pointA(2) = New Point(CInt(Asz * 10), CInt(Asz * 10))
                pointA(3) = New Point(CInt(-Asz * 5), CInt(Asz * 55))

            ' "N" yields a one-pixel triangle at the origin, independent of size.
            Case "N"
                ReDim pointA(2)
                pointA(0) = New Point(0, 0)
                pointA(1) = New Point(1, 0)
                pointA(2) = New Point(0, 1)
        End Select


        ' Uses the same tables as pointA, so equal letters give equal polygons.
        Select Case Form1.LabelUFOplusChar.Text
            Case "A"
                ReDim pointB(8)
                pointB(0) = New Point(CInt(-Asz * 50), CInt(-Asz * 50))   ' A / Right-Top
                pointB(1) = New Point(CInt(-Asz * 2), CInt(-Asz * 40))
                pointB(2) = New Point(CInt(-Asz * 2), CInt(-Asz * 35))
                pointB(3) = New Point(CInt(-Asz * 20), CInt(-Asz * 30))
                pointB(4) = New Point(CInt(Asz * 50), CInt(Asz * 40))
                pointB(5) = New Point(CInt(Asz * 40), CInt(Asz * 50))
                pointB(6) = New Point(CInt(-Asz * 30), CInt(-Asz * 20))
                pointB(7) = New Point(CInt(-Asz * 35), CInt(-Asz * 2))
                pointB(8) = New Point(CInt(-Asz * 40), CInt(-Asz * 2))
            Case "T"
                'A / Right-Top
                'black Triangle
                ReDim pointB(2)
                pointB(0) = New Point(CInt(-Asz * 40), CInt(-Asz * 40))
                pointB(1) = New Point(CInt(Asz * 60), CInt(-Asz * 10))
                pointB(2) = New Point(CInt(-Asz * 10), CInt(Asz * 60))
            Case "C"
                'A / Right-Top
                'black circle
                ReDim pointB(3)
                pointB(0) = New Point(CInt(-Asz * 45), CInt(-Asz * 45))
                pointB(1) = New Point(CInt(Asz * 55), CInt(-Asz * 5))
                pointB(2) = New Point(CInt(Asz * 10), CInt(Asz * 10))
                pointB(3) = New Point(CInt(-Asz * 5), CInt(Asz * 55))

            Case "N"
                ReDim pointB(2)
                pointB(0) = New Point(0, 0)
                pointB(1) = New Point(1, 0)
                pointB(2) = New Point(0, 1)
        End Select

    End Sub

End Class
