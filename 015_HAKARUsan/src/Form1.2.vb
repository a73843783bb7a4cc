' Starts up, shows and shuts down the main ruler form. Load detects the OS level, sets up
' owner-drawn combo boxes, tooltips and screen metrics, reads and applies the saved settei array,
' then makes the form visible at zero opacity. Shown finishes layout and measuring, fades the form
' in and, when no settings were read, explains how to calibrate the scale. FormClosing writes
' settei back through the Settings singleton and shows a splash dialog. Cancelled, set when
' brabetroNet.AppVersions() returns True, blocks saving, and so does Initialized until Shown has
' run.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''**************************************************************************************************************************************
    ''
    ''   Form1  メインフォーム
    ''       PartⅥ   Components（Shape以外）、MenuContext、Settings
    ''

    Private WithEvents TimerAttatch As Timer

    ' The window is made before the first Show: under Mono, Load runs inside the creation of a window made
    ' visible, and its ShowInTaskbar (a new window) would leave the form without one.
    Public Sub New()
        InitializeComponent()
        CreateHandle()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' When this returns True the form closes itself at once. Detaching Shown and Activated
        ' keeps Initialized False, and Cancelled makes FormClosing skip the save and show its
        ' temporary-exit text instead.
        If brabetroNet.AppVersions() Then
            Cancelled = True
            TopMost = False
            Visible = False
            RemoveHandler Me.Shown, AddressOf Me.Form1_Shown
            RemoveHandler Me.Activated, AddressOf Me.Form1_Activated
            Me.Close()
            Me.Dispose()
            Return
        End If

        Visible = False

        Me.Location = New Point(0, 0)

        Dim osVersion As OperatingSystem = Environment.OSVersion
        ' Marks the system as old for NT kernels below major 6, or major 6 with minor 0. For
        ' example 5.1 and 6.0 set VistaXP, while 6.1, 6.2 and 10.0 leave it False.
        If osVersion.Platform = PlatformID.Win32NT Then
            If osVersion.Version.Major >= 6 Then
                If osVersion.Version.Major < 10 Then '' windows 7 〜 8.1 ?
                    If osVersion.Version.Minor < 1 Then
                        VistaXP = True
                    End If
                End If
            Else
                VistaXP = True
            End If
        End If

        ' Sets a first ShowInTaskbar value from VistaXP. The tbsw check further down overrides it.
        VistaXP_orLater()

        OSverSW = osVer() '' 2016/05/21 AdjustFormSize()の戻り幅についての応急処置

        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox4.DropDownStyle = ComboBoxStyle.DropDownList

        ''**************************************************
        ''
        ''    Shown からこちらへ
        ''
        ComboBox1.DrawMode = DrawMode.OwnerDrawVariable
        ComboBox2.DrawMode = DrawMode.OwnerDrawVariable
        ComboBox3.DrawMode = DrawMode.OwnerDrawVariable
        ComboBox4.DrawMode = DrawMode.OwnerDrawVariable

        AddHandler ComboBox1.DrawItem, AddressOf ComboBoxS_DrawItem
        AddHandler ComboBox2.DrawItem, AddressOf ComboBoxS_DrawItem
        AddHandler ComboBox3.DrawItem, AddressOf ComboBoxS_DrawItem
        AddHandler ComboBox4.DrawItem, AddressOf ComboBoxS_DrawItem


        AddHandler Me.Activated, AddressOf Form1_Activated

        frameSZ = SystemInformation.FrameBorderSize
        Dim g As Graphics = CreateGraphics()
        gX = g.DpiX : gY = g.DpiY
        g.Dispose()
        ' Rounds the DPI values to integers. gX and gY keep the exact values for the first-run
        ' message.
        dpiX = CInt(gX) : dpiY = CInt(gY)
        PMSZ = Screen.PrimaryScreen.Bounds.Size
        WASZ = Screen.PrimaryScreen.WorkingArea.Size
        ww = frameSZ.Width
        Win10sw = (OSverSW = "10")
        TimerAttatch = New Timer()
        SMF = New Font(SystemInformation.MenuFont.Name, SystemInformation.MenuFont.Size, FontStyle.Regular)

        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0

        TableLayoutPanel_Settings.Visible = False
        TableLayoutPanel_Formats.Visible = False
        RBSC = {RadioButton_pixel, RadioButton_centi, RadioButton_inch4, RadioButton_inch3, RadioButton_inch5,
                RadioButton_snJP, RadioButton_snCN, RadioButton_snWH, RadioButton_angle}

        ToolTip1.SetToolTip(Me.NumericUpDown1, My.Resources.num_ud)
        ToolTip1.SetToolTip(RadioButton_pixel, My.Resources.rb_pixel)
        ToolTip1.SetToolTip(RadioButton_centi, My.Resources.rb_cm)
        ToolTip1.SetToolTip(RadioButton_inch4, My.Resources.rb_inch4)
        ToolTip1.SetToolTip(RadioButton_inch3, My.Resources.rb_inch3)
        ToolTip1.SetToolTip(RadioButton_inch5, My.Resources.rb_inch5)
        ToolTip1.SetToolTip(RadioButton_snJP, My.Resources.rb_sunJP)
        ToolTip1.SetToolTip(RadioButton_snCN, My.Resources.rb_sunCN)
        ToolTip1.SetToolTip(RadioButton_snWH, My.Resources.rb_sunWH)
        ' End Shown から

        images = {My.Resources.HAKARUsan_70, My.Resources.HAKARUsan_70W, My.Resources.HAKARUsan_70H}

        ' Must run before the settei(17) check and before the tbsw choice, since both depend on
        ' what the settings load and settingsInn leave behind.
        ReadSetteiXML()
        settingsInn()


        ' An empty entry counts as off. When it is on, Form2 is shown, and Shown later hides this
        ' form.
        If settei(17) <> "" AndAlso CBool(settei(17)) Then
            TopMost = False
            Form2.Show()
            F2Available = True
        End If

        If tbsw Then
            ShowInTaskbar = True
        Else
            ShowInTaskbar = False
        End If

        OuterFrameSett()
        OuterFrame10()

        ' Becomes visible while fully transparent, so Shown can lay out, measure and center the
        ' form before it appears at 0.85 opacity.
        Me.Opacity = 0
        Me.Visible = True

    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Saving on close is allowed only from here on, so an aborted start cannot overwrite
        ' stored settings.
        Initialized = True

        TableLayout()
        KeiSoKu()

        CenterPositioning()

        ' Under Mono Shown runs inside the first Show, which then shows the form again: the hide waits for it.
        If settei(17) <> "" AndAlso CBool(settei(17)) Then BeginInvoke(New MethodInvoker(AddressOf Hide))

        Me.Opacity = 0.85

        ' syoki stays False when ReadSetteiXML did not copy any stored settings. In that case the
        ' user gets the guidance on calibrating the scale.
        If syoki = False Then
            ' The screen sizes pass through strings and back into Int32 by implicit conversion.
            Dim h As Int32 = PMSZ.Height.ToString
            Dim w As Int32 = PMSZ.Width.ToString
            Dim max As Int32 = GetMaxDev(New Int64() {h, w})
            Dim wa As Int32 = 1
            Dim wb As Int32 = 1
            ' A nonzero divisor reduces both sides to the aspect pair. For example, 1920 by 1080
            ' divided by 120 gives 16:9. Int32 assignment rounds any fraction.
            If max Then
                wa = h / max
                wb = w / max
            Else
                wa = h
                wb = w
            End If
            Dim rw As Single = 0
            ' Always divides the longer side by the shorter one, so 1920 by 1080 shows as 1.778.
            If h > w Then
                rw = h / w
            Else
                rw = w / h
            End If

            Dim s As String
            s = "[HAKARUsan] をご利用いただき、ありがとうございます。" & vbCrLf & vbCrLf _
                & "当アプリは現在、補助設定値のない初期状態で動作しています。" & vbCrLf _
                & "（次回以降は初期化しない限り本メッセージは表示されません。）" & vbCrLf & vbCrLf _
                & "只今お使いのディスプレイは、横 " & w.ToString & " pixel × 縦 " & h.ToString _
                & " pixel" & vbCrLf _
                & "（縦横比: [" & rw.ToString("F3") & "] ; アスペクト比: [" & wb.ToString & ":" & wa.ToString & "]）となっています。" & vbCrLf & vbCrLf _
                & "解像度は、横 " & gX.ToString & "・縦 " & gY.ToString & " (dpi = dot per inch) の値がありますが" & vbCrLf _
                & "実際にはお使いのディスプレイの製造上の精度等に依存するため" & vbCrLf _
                & "この値を単純倍しても、１インチにはならない場合があります。" & vbCrLf & vbCrLf _
                & "当アプリでは定規を表示しますが、その目盛りの精度についても" & vbCrLf _
                & "ピクセル以外の現実世界の長さ（cm,inch,寸など）の目盛りは" & vbCrLf _
                & "初期値のままでは正確性を欠いたものになる場合があります。" & vbCrLf _
                & "（ピクセル定規（pixel）に関しては常に正確に表示されます。）" & vbCrLf & vbCrLf _
                & "まず初めに当アプリの定規で長さの種類を選び（日本国内ならcm）" & vbCrLf _
                & "別途お手持ちの定規を用意して、当アプリの定規の目盛りが" & vbCrLf _
                & "実際の定規の目盛りと一致しているかどうか、ご確認ください。" & vbCrLf & vbCrLf _
                & "当アプリの目盛りの精度を調節するには、設定画面の「倍率」で" & vbCrLf _
                & "目盛りの間隔を、お手持ちの実際の定規と揃うように設定します。" & vbCrLf _
                & "（目盛りは実際の定規と揃えた長さが長いほど高精度になります。）" & vbCrLf & vbCrLf _
                & "目盛りは普段よく使う１種類（日本国内ならcm）で揃えれば良く、" & vbCrLf _
                & "揃えた倍率は、他の定規（inch,寸など）でもそのまま有効です。"

            MessageBox.Show(s, "初期値起動時の確認事項", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Records the size after layout and positioning are done.
        saveSize = Me.Size


    End Sub

    Private Sub VistaXP_orLater()
        If VistaXP Then
            ShowInTaskbar = False
        Else
            ShowInTaskbar = True
        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object,
                                  ByVal e As System.Windows.Forms.FormClosingEventArgs
                                  ) Handles Me.FormClosing

        ' Settings are written only when the start was not aborted.
        If Cancelled = False Then SaveSetteiXML()

        Dim ss As New SplashScreen1

        ss.TopMost = True
        If Cancelled Then
            ss.LabelLicence.Text = "バージョンアップ用に" & vbCrLf & "臨時終了中"
            ss.LabelLicence.Visible = True
        End If
        ss.Label1.Visible = True
        ss.Timer1.Start()
        ' Modal, so closing waits until the splash dialog ends, which its started timer can do.
        ss.ShowDialog()


    End Sub

    Private Sub ReadSetteiXML()
        If Cancelled Then Return

        Dim nXML As Boolean = True

        ' nXML is passed as a variable. If the loader clears it, nothing is copied and syoki stays
        ' False.
        Settings.LoadFromXmlFile(nXML)

        If nXML = False Then Return
        syoki = True

        ' Copies into a fresh array, so later edits to settei do not change
        ' Settings.Instance.Settei until the save.
        ReDim settei(Settings.Instance.Settei.Length - 1)
        Settings.Instance.Settei.CopyTo(settei, 0)
    End Sub

    Private Sub SaveSetteiXML()
        ' Skips the save when Shown never ran.
        If Initialized = False Then Exit Sub

        settingsOut()

        ' Assigns the array reference itself, not a copy, just before writing the file.
        Settings.Instance.Settei = settei

        Settings.SaveToXmlFile()
    End Sub


End Class
