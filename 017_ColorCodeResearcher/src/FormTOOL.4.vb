Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

#Region "프로그램 초기설정"
    Private Sub FormTOOL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Only sett(19) and sett(20) are read in this file.
        sett = New String() {"0", "1", "0", "1", _
                             "1", "0", "1", "1", _
                             "0", "1", "1", "1", _
                             "1", "1", "1", "1", _
                             "0", "0", "0", _
                             "1325", "50"}
        AddHandler Button_ColorTrackSync.Paint, AddressOf Button_ColorTrackFixing_Paint '버튼 이미지

        Label1.Font = New Font(SystemInformation.MenuFont.Name, SystemInformation.MenuFont.Size, FontStyle.Bold)
        Label2.Font = New Font(SystemInformation.MenuFont.Name, 9, FontStyle.Bold)
        ComboBox1.Font = New Font(SystemInformation.MenuFont.Name, 9, FontStyle.Regular)
        ComboBox1.SelectedIndex = 0

        ' Double-buffered user painting with AllPaintingInWmPaint keeps the form from flickering
        ' when it is resized.
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.DoubleBuffer Or _
                         ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer _
                         , True)

        Dim outPut As String = System.Reflection.Assembly.GetExecutingAssembly.Location '실행파일 위치 확인
        ' This only checks the path text, case-sensitively, so any install folder whose path
        ' contains "Debug" also shows the box.
        If outPut.Contains("Debug") Then '디버그(물론 솔루션 구성을 디버그로 해야한다)
            CheckBoxDEBUG.Enabled = True
            CheckBoxDEBUG.Visible = True
        Else
            CheckBoxDEBUG.Enabled = False
            CheckBoxDEBUG.Visible = False
        End If

        ' Mono's NumericUpDown raises KeyDown but no KeyUp for the keys typed into its text box, and
        ' the KeyUp handlers end each box's *_Operation mark: the text box's KeyUp is handed on. Their
        ' reading of Value rewrites the text ("2" becomes "2.00") and Mono then leaves the caret at 0,
        ' so the caret is put back where the typing left it. Deleting is not handed on: that reading
        ' would put an emptied text's old value back, or "25.00" back for "25."; leaving the box hands
        ' a KeyUp on instead, so that a delete's mark ends there too. Where that rewrite leaves the text
        ' as it was ("6" stays "6"), Mono keeps its own changing-text mark and takes the next typed key
        ' for its own change, so "64" stayed 6. .NET clears that mark after each rewrite; here each key
        ' press clears it.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Dim onKeyUp = GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim changingText = GetType(UpDownBase).GetProperty("ChangingText", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim boxes As New Stack(Of Control)(Controls.Cast(Of Control)())
            While boxes.Count > 0
                Dim box As Control = boxes.Pop()
                For Each child As Control In box.Controls : boxes.Push(child) : Next
                If TypeOf box Is NumericUpDown Then
                    AddHandler box.KeyDown, Sub() changingText.SetValue(box, False)
                    AddHandler box.Controls.OfType(Of TextBox)().First().KeyUp,
                        Sub(s, k)
                            If k.KeyCode = Keys.Back OrElse k.KeyCode = Keys.Delete OrElse s.Text = "" Then Exit Sub
                            Dim text As String = s.Text, caret As Integer = s.SelectionStart
                            onKeyUp.Invoke(box, {k})
                            If s.Text <> text Then s.SelectionStart = caret
                        End Sub
                    AddHandler box.Leave, Sub() onKeyUp.Invoke(box, {New KeyEventArgs(Keys.None)})
                End If
            End While
        End If

        ControlSett1()
    End Sub

    Private Sub FormTOOL_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown

        init = True 'controlSett1()에서 Form1.Load() 이벤트로 형성된 값들때문에 반응하는 update함수 안돌리게끔
        Form1.formTOOLsw = True

        Form1ColorINN() '폼1 포탈 이미지 갱신

        DblBfrPanel1_rePaint()

        ControlSett2() '폼 위치 조정후
    End Sub

    Private Sub FormTOOL_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ControlBack() '설정값 돌려주기
        Form1.formTOOLsw = False
    End Sub

    Private Sub ControlSett1()
        Dim bool As Boolean = False
        ' Entries 33 to 53 hold this window's block, so the length must be at least 54. A shorter
        ' array leaves every default in place.
        If Form1.settei.Length >= 54 Then
            For i As Integer = 0 To 20
                ' For a String, "<> Nothing" is also False for "", so empty entries keep their
                ' defaults.
                If Form1.settei(i + 33) <> Nothing Then
                    sett(i) = Form1.settei(i + 33)
                End If
            Next
            bool = True
        End If

        ' The strings become integers here, so a non-numeric X or Y throws.
        Dim Locat = New Point(sett(19), sett(20))
        ' With no saved block, the window sits against the main window's right edge. For example,
        ' main X 100 and width 800 give X 900.
        If bool = False Then
            Locat = New Point(Form1.Location.X + Form1.Width, sett(20))
        End If

        Me.Location = Locat
    End Sub

#End Region

End Class
