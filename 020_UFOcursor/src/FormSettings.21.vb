' Drives the samples on the settings form and stores some of its settings. PointsInitializing
' builds a grid of coordinates (Xs, Ys) inside the carpet sample label and sets the start point
' p1, the current leg end p2 and the final point p3. nanoSec_sample6_proc then moves p1 one step
' per call along that grid, row by row or column by column. It restarts the walk through
' PointsInitializing when p3 is reached, so the grid, indexes and points are shared state and
' PointsInitializing must run before the first step. The remaining handlers change timer intervals
' per tab, write or remove the logon Run value in the registry, take the rectangle from
' FormRectSetting and map radio buttons and grid clicks onto shared fields.
Imports System.Drawing
Imports Microsoft.Win32

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

#Region "UFOスキャナ（カーペットモード）の移動座標を計算する関数"

    ''' <summary>
    ''' Builds the scan path in the label's coordinates. It clamps a negative origin to zero and
    ''' picks a step of 10 (rough) or 5 (smooth). It pads the axis across the rows or columns up to
    ''' a multiple of the step, counts the grid lines and fills Xs/Ys. Example, "ZZ", mx=10, label
    ''' at (20,30) sized 200x103: hm=3 becomes 7, hmk=110 and wmk=200, so f3Ys=11 and f3Xs=20. Xs
    ''' runs 20..210 and Ys runs 30..130, then Ys(10) is snapped to Pb.Y=123.
    ''' </summary>
    Private Sub PointsInitializing()
        ' Leaves all fields untouched until Initialized is True, because several handlers below
        ' call here or into the same sample code.
        If Initialized = False Then
            Return
        End If

        '矩形選択時の始点の座標
        Dim xb, yb As Integer

        '矩形選択時のカーソル位置の座標（幅、高さ）
        Dim wb, hb As Integer

        '余白分割数離れた座標
        Dim wmk, hmk As Integer

        '計算用座標のスピードメータ
        Timer2_nanoSec.Interval = nanoSec * ScannerSlower * Transmission

        '＝＝＝　スタート位置
        '位置管理スタート座標
        xb = Me.LabelCarpetAreaSample.Location.X
        ' Start and size come from the sample label itself, so the path follows wherever the label
        ' currently sits.
        yb = Me.LabelCarpetAreaSample.Location.Y

        hb = Me.LabelCarpetAreaSample.Height
        wb = Me.LabelCarpetAreaSample.Width

        '==== スタート座標の初期値セット（画面内の窓の可能性もあるため）
        Pa.X = xb
        ' Pa is the near corner; it may be replaced just below when the label starts off-screen.
        Pa.Y = yb

        '＝＝＝　終了位置
        '位置管理座標
        Pb.X = xb + wb - 10
        ' Pb is the far corner, 10 pixels in from the label's right and bottom edges. It ends the
        ' last row or column.
        Pb.Y = yb + hb - 10

        '==== スタート座標がマイナスの値の場合、ゼロに修正
        If xb < 0 Then
            ' Clamping keeps Pb unchanged but shrinks the width used for counting. Example:
            ' xb=-30, wb=200 gives wb=170 and Pb.X=160, the same as -30+200-10, so only the
            ' visible part is divided.
            Pa.X = 0
            wb = wb + xb
            Pb.X = wb - 10
        Else
            Pa.X = xb
        End If

        ' Same clamp for Y: the height loses the off-screen part so the row count covers only what
        ' is visible.
        If yb < 0 Then
            Pa.Y = 0
            hb = hb + yb
            Pb.Y = hb - 10
        Else
            Pa.Y = yb
        End If

        ' mx is the grid step in pixels and is also the divisor for the counts below.
        If Me.RadioButton_ScanModeRough.Checked Then
            mx = 10
        Else
            mx = 5
        End If

        ' Remainders of each dimension against the step. Only one of them survives the direction
        ' check below.
        hm = hb Mod mx
        wm = wb Mod mx

        ' For row-wise sweeps ("ZZ"/"ZR") the height remainder becomes the padding needed to reach
        ' the next multiple. Example: 103 mod 10 = 3, so the padding is 7.
        If hm <> 0 AndAlso (CursorNZworkSW = "ZZ" Or CursorNZworkSW = "ZR") Then
            hm = mx - hm
        End If

        ' For column-wise sweeps ("NN"/"NR") the width is padded the same way instead.
        If wm <> 0 AndAlso (CursorNZworkSW = "NN" Or CursorNZworkSW = "NR") Then
            wm = mx - wm
        End If

        '==== カーソルの向き判定
        If CursorNZworkSW = "ZZ" Or CursorNZworkSW = "ZR" Then
            ' Row-wise sweeps never pad the width, so Xs keeps the plain width. The Else branch
            ' clears the height padding for column-wise sweeps.
            wm = 0
        Else
            hm = 0
        End If

        ' Padded sizes. The padded axis divides exactly; the other axis gets one extra line below
        ' when it has a remainder.
        hmk = hb + hm
        wmk = wb + wm

        '==== Ｘ軸、Ｙ軸の分割数算出
        f3Xs = wmk \ mx
        ' Integer division gives the full steps. Example: wmk=205 with mx=10 gives 20, and the
        ' remainder check makes it 21.
        f3Ys = hmk \ mx
        If hmk Mod mx > 0 Then
            f3Ys += 1
        End If
        If wmk Mod mx > 0 Then
            f3Xs += 1
        End If

        '==== カーペット領域に表示する分割数コメント
        If CursorNZworkSW = "ZZ" Or CursorNZworkSW = "ZR" Then
            ' In smooth mode one row (or column, below) is dropped. Because Xs/Ys are dimensioned
            ' from these counts, the arrays shrink too, not just the label text.
            If mx = 5 Then
                '縁を除いた数
                f3Ys = f3Ys - 1
            End If
            ' The label shows h and w, plus the row count for row-wise sweeps or the column count
            ' for column-wise ones.
            Me.LabelCarpetAreaSample.Text = "縦=" & h.ToString & "" &
                vbCrLf & "横=" & w.ToString & "" &
                vbCrLf & "行数=横" & f3Ys.ToString & "行"
        Else
            If mx = 5 Then
                f3Xs = f3Xs - 1
            End If
            Me.LabelCarpetAreaSample.Text = "縦=" & h.ToString & "" &
                vbCrLf & "横=" & w.ToString & "" &
                vbCrLf & "列数=縦" & f3Xs.ToString & "列"
        End If
        ' ModeSW only chooses the second caption line appended to the count.
        If ModeSW = False Then
            Me.LabelCarpetAreaSample.Text = Me.LabelCarpetAreaSample.Text & "" &
                vbCrLf & "[通常時]" & "" &
                vbCrLf & "（画面全体から分割）"
        Else
            Me.LabelCarpetAreaSample.Text = Me.LabelCarpetAreaSample.Text & "" &
                vbCrLf & "[モード切替時]" & "" &
                vbCrLf & "（特定範囲から分割）"
        End If


        ' The code below indexes element f3Xs - 1, so f3Xs and f3Ys must be at least 1 by this
        ' point.
        ReDim Xs(f3Xs - 1)
        Array.Clear(Xs, 0, Xs.Length)
        Dim Xi As Integer

        'X座標軸の補正後座標生成
        If CursorNZworkSW = "NN" Then
            'カーソルの向きが「右下」の時のみＸの並び順番を反転
            For Xi = Xs.Length - 1 To 0 Step -1
                ' In "NN" Xs counts down from the far edge: Xs(0)=Pb.X and each later entry is one
                ' step further left. Columns are therefore visited right to left.
                Xs(Xi) = Pb.X - (mx * Xi)
            Next
        Else
            For Xi = 0 To Xs.Length - 1
                Xs(Xi) = Pa.X + (mx * Xi)
            Next
        End If

        ReDim Ys(f3Ys - 1)
        Array.Clear(Ys, 0, Ys.Length)
        Dim Yi As Integer

        'Y座標軸の補正後座標生成
        For Yi = 0 To Ys.Length - 1
            ' Ys always ascends from the top, whatever the direction.
            Ys(Yi) = Pa.Y + (mx * Yi)
        Next

        '最外周の終点を設定
        Xs(f3Xs - 1) = Pb.X
        Ys(f3Ys - 1) = Pb.Y
        If CursorNZworkSW = "NN" Then
            ' Because "NN" runs backwards, its last X is the near edge Pa.X instead.
            Xs(f3Xs - 1) = Pa.X
        End If

        '移動開始ポイント生成
        Select Case CursorNZworkSW
            ' p1 is the start, p2 the end of the first leg and p3 the final point; f3Xi/f3Yi index
            ' the current column and row. "ZZ" starts top-left and runs rightward along the rows.
            Case "ZZ"
                f3Xi = 0
                f3Yi = 0
                p1.X = Xs(0)
                p1.Y = Ys(0)
                p2.X = Xs(f3Xs - 1)
                p2.Y = Ys(0)
                p3.X = Xs(f3Xs - 1)
                p3.Y = Ys(f3Ys - 1)

                ' In zigzag with an even row count the last row runs right to left, so the walk
                ' ends bottom-left. Example: 4 rows go L→R, R→L, L→R, R→L.
                If RadioButton_CursorRoadZigZag.Checked = True And f3Ys Mod 2 = 0 Then
                    p3.X = Xs(0)
                    p3.Y = Ys(f3Ys - 1)
                End If
            ' "NR" walks columns top to bottom, starting at the left. The final point is the
            ' bottom of the last column.
            Case "NR"
                f3Xi = 0
                f3Yi = 0
                p1.X = Xs(0)
                p1.Y = Ys(0)
                p2.X = Xs(0)
                p2.Y = Ys(f3Ys - 1)
                p3.X = Xs(f3Xs - 1)
                p3.Y = Ys(f3Ys - 1)

                ' In zigzag with an even column count the last column runs upward, so the walk
                ' ends at its top.
                If RadioButton_CursorRoadZigZag.Checked = True And f3Xs Mod 2 = 0 Then
                    p3.X = Xs(f3Xs - 1)
                    p3.Y = Ys(0)
                End If
            ' Same setup as "NR", but Xs is reversed here, so Xs(0) is the right edge and the
            ' sweep moves leftward.
            Case "NN"
                f3Xi = 0
                f3Yi = 0
                p1.X = Xs(0)
                p1.Y = Ys(0)
                p2.X = Xs(0)
                p2.Y = Ys(f3Ys - 1)
                p3.X = Xs(f3Xs - 1)
                p3.Y = Ys(f3Ys - 1)

                If RadioButton_CursorRoadZigZag.Checked = True And f3Xs Mod 2 = 0 Then
                    p3.X = Xs(f3Xs - 1)
                    p3.Y = Ys(0)
                End If
            ' "ZR" mirrors "ZZ": it starts at the top-right and the first row runs leftward,
            ' ending bottom-left.
            Case "ZR"
                f3Xi = f3Xs - 1
                f3Yi = 0
                p1.X = Xs(f3Xs - 1)
                p1.Y = Ys(0)
                p2.X = Xs(0)
                p2.Y = Ys(0)
                p3.X = Xs(0)
                p3.Y = Ys(f3Ys - 1)

                ' An even row count in zigzag makes the last row run left to right, so the walk
                ' ends bottom-right.
                If RadioButton_CursorRoadZigZag.Checked = True And f3Ys Mod 2 = 0 Then
                    p3.X = Xs(f3Xs - 1)
                    p3.Y = Ys(f3Ys - 1)
                End If
        End Select

        ' Places the moving sample at the start point straight away, before any step is taken.
        Me.LabelScannerCursorMoveSample.Location = p1
        ' The macro sample's four points go round the corners of its label, the far ones 10 in like Pb.
        RP = {New Point(0, 0), New Point(LabelMacroSample.Width - 10, 0), New Point(LabelMacroSample.Width - 10, LabelMacroSample.Height - 10), New Point(0, LabelMacroSample.Height - 10)}

    End Sub

    ''' <summary>
    ''' Advances the scanner sample by one call. When p1 reaches p3 the walk stops and restarts.
    ''' When p1 reaches p2 it moves on to the next row or column, jumping p1 to that line's start.
    ''' After the throttle it moves p1 toward p2 by speed on each axis.
    ''' </summary>
    Private Sub nanoSec_sample6_proc()
        ' The end test runs before the leg test. On the last leg p2 equals p3, so the advance
        ' below never runs past the last row or column index.
        If p1.X = p3.X And p1.Y = p3.Y Then
            '終了ポイントまで移動完了
            Call Timer1_SelectedStop()
            ' Rebuilding the points puts p1 back at the start, so the sample loops after
            ' Timer1_SelectedStop.
            Call PointsInitializing()
            Return
        ElseIf p1.X = p2.X And p1.Y = p2.Y Then
            'Ｘ軸またはＹ軸どちらかの終端まで移動

            Select Case CursorNZworkSW
                Case "ZZ"
                    'ジグザグ移動
                    If RadioButton_CursorRoadZigZag.Checked = True And f3Yi Mod 2 = 0 Then
                        f3Xi = f3Xs - 1
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(0)
                        p2.Y = Ys(f3Yi)
                    Else
                        f3Xi = 0
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xs - 1)
                        p2.Y = Ys(f3Yi)
                    End If
                Case "NR"
                    'ジグザグ移動
                    If RadioButton_CursorRoadZigZag.Checked = True And f3Xi Mod 2 = 0 Then
                        f3Xi = f3Xi + 1
                        f3Yi = f3Ys - 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(0)
                    Else
                        f3Xi = f3Xi + 1
                        f3Yi = 0
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(f3Ys - 1)
                    End If
                Case "NN"
                    'ジグザグ移動
                    If RadioButton_CursorRoadZigZag.Checked = True And f3Xi Mod 2 = 0 Then
                        f3Xi = f3Xi + 1
                        f3Yi = f3Ys - 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(0)
                    Else
                        f3Xi = f3Xi + 1
                        f3Yi = 0
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(f3Ys - 1)
                    End If
                Case "ZR"
                    'ジグザグ移動
                    If RadioButton_CursorRoadZigZag.Checked = True And f3Yi Mod 2 = 0 Then
                        f3Xi = 0
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xs - 1)
                        p2.Y = Ys(f3Yi)
                    Else
                        f3Xi = f3Xs - 1
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(0)
                        p2.Y = Ys(f3Yi)
                    End If
            End Select

        End If

        ' Moves only once every few calls. Example: through=2 counts 2 and returns, then counts 3,
        ' resets to 1 and moves. The leg switch above still happens on every call.
        thruCNTb = thruCNTb + 1
        If thruCNTb <= through Then
            Return
        Else
            thruCNTb = 1
        End If

        ' Steps X toward p2 and clamps at p2, so p1 lands exactly on p2 and the equality tests
        ' above can fire. Example: 205 toward 210 with speed 10 gives 210, not 215.
        If p1.X <> p2.X Then
            If p1.X > p2.X Then
                If p1.X - speed <= p2.X Then
                    p1.X = p2.X
                Else
                    p1.X = p1.X - speed
                End If
            Else
                If p1.X + speed >= p2.X Then
                    p1.X = p2.X
                Else
                    p1.X = p1.X + speed
                End If
            End If
        End If
        ' Y is stepped the same way. Within a row only X differs, within a column only Y, except
        ' right after a jump.
        If p1.Y <> p2.Y Then
            If p1.Y > p2.Y Then
                If p1.Y - speed <= p2.Y Then
                    p1.Y = p2.Y
                Else
                    p1.Y = p1.Y - speed
                End If
            Else
                If p1.Y + speed >= p2.Y Then
                    p1.Y = p2.Y
                Else
                    p1.Y = p1.Y + speed
                End If
            End If
        End If

        ' Shows the label each time it moves, since moving alone does not make it visible.
        Me.LabelScannerCursorMoveSample.Location = p1
        Me.LabelScannerCursorMoveSample.Show()
    End Sub

#End Region

#Region "ＵＦＯスキャナのオプション設定タブ＝ Form1.miliSec変更と関係ない設定群"

    ''' <summary>
    ''' The Decimal value becomes ScannerSlower. The interval multiplies it by nanoSec and
    ''' Transmission, so the product must stay at least 1 for the WinForms timer.
    ''' </summary>
    Private Sub NumericUpDown_ScannerSlower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_ScannerSlower.ValueChanged
        'スキャナモードの加速設定値を割り出す

        'カーサーの起動設定のスライダー速度（マイクロ秒）と倍率の設定
        ScannerSlower = NumericUpDown_ScannerSlower.Value

        'カーペットカットのタイマーインターバル設定
        Timer2_nanoSec.Interval = nanoSec * ScannerSlower * Transmission

        ' The readout leaves out Transmission and shows thousandths. Example: a product of 1500
        ' shows "1.500".
        Me.Label_nanoSecScanner.Text = ((nanoSec * ScannerSlower) / 1000).ToString("0.000")

    End Sub

#End Region

#Region "ＵＦＯカーソルをパソコン起動時に自動で起動する・自動で起動しないように設定する"

    ''' <summary>
    ''' After OK, writes a value named after the product with the executable path into the current
    ''' user's Run key. Running it again simply overwrites that value. Cancel changes nothing.
    ''' </summary>
    Private Sub Button_AutoExec_Click(sender As System.Object, e As System.EventArgs) Handles Button_AutoExec.Click
        '「パソコンの起動と同時にＵＦＯカーソルを起動」ボタンが押された場合、レジストリのRunキーに書き込みログインの際に起動するようにする
        Dim DR As DialogResult
        DR = MessageBox.Show("ＵＦＯカーソルを、パソコンを起動するたびに" & vbCrLf &
            "自動で起動するように設定します。" & vbCrLf &
            vbCrLf &
            "（この解除は下のボタンで行います）" & vbCrLf &
            vbCrLf &
            "自動起動に設定してよろしいですか？",
            "ＵＦＯカーソル・自動起動の設定",
        MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        Select Case DR
            Case DialogResult.OK
                Dim regkey As RegistryKey
                'レジストリキーを開く
                regkey = Registry.CurrentUser.OpenSubKey(
                    "Software\Microsoft\Windows\CurrentVersion\Run", True)

                '値を書き込む
                regkey.SetValue(Application.ProductName, Application.ExecutablePath)

                'レジストリキーを閉じる
                regkey.Close()

                MessageBox.Show("ＵＦＯカーソルを自動起動に設定しました。" & vbCrLf &
                    "次回パソコン起動時から自動で起動します。",
                    "設定完了"
                )
            Case DialogResult.Cancel
                Return
        End Select

    End Sub

    ''' <summary>
    ''' DeleteValue is called with False, so removing a value that is not there raises no error. The
    ''' Run key stays open for writing only until Close.
    ''' </summary>
    Private Sub Button_AutoExecDisable_Click(sender As System.Object, e As System.EventArgs) Handles Button_AutoExecDisable.Click
        '「自動起動を解除する」ボタンが押された場合、レジストリのRunキーから削除しログインの際に起動しないようにする
        Dim DR As DialogResult
        DR = MessageBox.Show("ＵＦＯカーソルが、パソコンが起動するたびに" & vbCrLf &
            "自動で起動しているのを、解除します。" & vbCrLf &
            vbCrLf &
            "自動起動を解除してよろしいですか？",
            "ＵＦＯカーソル・自動起動の解除",
        MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        Select Case DR
            Case DialogResult.OK
                Dim regkey As RegistryKey
                'レジストリキーを開く
                regkey = Registry.CurrentUser.OpenSubKey(
                    "Software\Microsoft\Windows\CurrentVersion\Run", True)

                'レジストリから値を削除
                regkey.DeleteValue(Application.ProductName, False)

                'レジストリキーを閉じる
                regkey.Close()

                MessageBox.Show("ＵＦＯカーソルの自動起動を解除しました。" & vbCrLf &
                    "次回利用時からは手動で起動してください。",
                    "設定完了"
                )
            Case DialogResult.Cancel
                Return
        End Select
    End Sub

#End Region

#Region "Ｘ軸Ｙ軸の寸法更新"

    ''' <summary>
    ''' Every speed-mode change refreshes the carpet sample. A radio pair raises CheckedChanged for
    ''' both the button turned off and the one turned on.
    ''' </summary>
    Private Sub RadioButton_ScanMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_ScanModeSmooth.CheckedChanged, RadioButton_ScanModeRough.CheckedChanged
        Call CarpetWHsample()
    End Sub

    Private Sub RadioButton_AreaRoad_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_AreaRoadZigZag.CheckedChanged, RadioButton_AreaRoadOneWay.CheckedChanged
        Call CarpetWHsample()
    End Sub

    Private Sub RadioButton_CursorRoad_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_CursorRoadOneWay.CheckedChanged, RadioButton_CursorRoadZigZag.CheckedChanged
        Call CarpetWHsample()
    End Sub

#End Region

#Region "オプションタブ変更・スキャナ動作用座標初期化"

    ''' <summary>
    ''' Stops both sample timers and resets the shared counters. It then restarts only what the
    ''' newly chosen tab shows, scaling each tab's interval by its own slowdown factor. Tabs not
    ''' listed are left with both timers stopped.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Timer1_SelectedStop()
        Timer2_nanoSec.Stop()

        ClicksA = 0
        ClicksB = 0
        cycle = -1
        repeat = 0
        counter = 0

        ' Set on every tab change, before the per-tab setup runs.
        CarpetBlinkSW = True

        Select Case TabControl1.SelectedIndex
            Case 0
                'カーソル移動サンプル
                Timer1_miliSec.Interval = miliSec
                Timer1_miliSecDX.Interval = miliSec
                Timer1_SelectedStart()

                'サンプル短ナノ秒
                Timer2_nanoSec.Interval = 15
                ' The cursor tab drives Timer2 at a fixed 15 ms rather than a derived interval.
                Timer2_nanoSec.Start()
            Case 2
                Timer1_miliSec.Interval = (miliSec * LineSlower)
                Timer1_miliSecDX.Interval = (miliSec * LineSlower)
                Timer1_SelectedStart()
            Case 3
                'ＡＩブリンク動作設定サンプル
                Timer1_miliSec.Interval = (miliSec * BrinkSlower)
                Timer1_miliSecDX.Interval = (miliSec * BrinkSlower)
                Timer1_SelectedStart()

                Call UFOhelpTextProc()
            Case 4
                LabelMovCsrSmpl.Location = SampleBegin
                ' This tab's sample puts LabelMovCsrSmpl back at SampleBegin and uses Transmission
                ' without ScannerSlower.
                Timer2_nanoSec.Interval = nanoSec * Transmission
                Timer2_nanoSec.Start()
            Case 5
                Call DGV_RowsProcess()
            Case 6
                Call CursorNZworkDisp()
                Call CarpetWHsample()
                ' Order matters: the direction display and carpet sample are refreshed first, so
                ' the grid is built from the updated label. Only then does Timer2 start walking
                ' it.
                Call PointsInitializing()
                Timer2_nanoSec.Interval = nanoSec * ScannerSlower * Transmission
                Timer2_nanoSec.Start()
            Case 7
                Timer1_miliSec.Interval = (miliSec * UFOSlower)
                Timer1_miliSecDX.Interval = (miliSec * UFOSlower)
                Timer1_SelectedStart()
            Case 10
                ' cycle starts at 1 here instead of the -1 set above. Timer2 runs only while the
                ' macro warp box is unchecked.
                cycle = 1
                Timer1_miliSec.Interval = (miliSec * MacroSlower)
                Timer1_miliSecDX.Interval = (miliSec * MacroSlower)
                Timer1_SelectedStart()

                If CheckBoxMacroWarpSW.Checked = False Then
                    Timer2_nanoSec.Interval = 15
                    Timer2_nanoSec.Start()
                End If
        End Select

    End Sub

#End Region

#Region "ＵＦＯサンプルボタンのクリック＝ 大きさ設定"

    ''' <summary>
    ''' Each of the nine buttons maps to a threshold 0..7, and ClicksA cycles relative to it.
    ''' Example, threshold 3 from 0: clicks give 1, 2, 3, then 8, 9, then 3 again. A threshold of 0
    ''' cycles 8, 9, 0.
    ''' </summary>
    Private Sub ExButtonUFOsample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExButtonCenter.Click, ExButtonUL.Click, ExButtonBL.Click, ExButtonBR.Click, ExButtonML.Click, ExButtonUM.Click, ExButtonMR.Click, ExButtonBM.Click, ExButtonUR.Click
        Dim ClickMIN As Integer
        ClickMIN = 0

        Dim bt As ExButton = CType(sender, ExButton)
        Select Case bt.Name
            Case "ExButtonCenter", "ExButtonUL"
                ClickMIN = 0
            Case "ExButtonML"
                ClickMIN = 1
            Case "ExButtonBL"
                ClickMIN = 2
            Case "ExButtonBM"
                ClickMIN = 3
            Case "ExButtonBR"
                ClickMIN = 4
            Case "ExButtonMR"
                ClickMIN = 5
            Case "ExButtonUR"
                ClickMIN = 6
            Case "ExButtonUM"
                ClickMIN = 7
        End Select

        ClicksA = ClicksA + 1

        ' Any count above the threshold, up to 8, jumps to 8. A count that reaches 10 falls back
        ' to the threshold.
        If ClicksA <= 8 Then
            If ClicksA > ClickMIN Then
                ClicksA = 8
            End If
        Else
            If ClicksA <= 9 Then
            Else
                ClicksA = ClickMIN
            End If
        End If

        Call UFOsizeSampleDisp()
    End Sub

#End Region

#Region "解像度設定"

    ''' <summary>
    ''' The label's Text is converted to Boolean by VB. When it is true the user confirms, the
    ''' settings are checked and applied, and this form is closed before the rectangle picker opens.
    ''' Otherwise both forms are only hidden and the picker is shown without saving.
    ''' </summary>
    Private Sub Button_MyScreenSizeSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MyScreenSizeSetting.Click
        Dim result As DialogResult

        If Form1.LabelSettingsAllowToEndUser.Text Then
            result = MessageBox.Show("ＵＦＯカーソルを用いての簡易設定をはじめます。" & vbCrLf &
                vbCrLf &
                "白い簡易設定の画面では、位置を変えて２回クリックすると" & vbCrLf &
                "左上と右下の２つの位置が保存されて、設定画面に戻ります。" & vbCrLf &
                "変更された座標を確認して、それでよければ最後にＯＫを押してください。" & vbCrLf &
                vbCrLf &
                "（移動にはＵＦＯカーソルまたはＵＦＯスキャナをお使いください。" & vbCrLf &
                "　途中に初期エリア選択画面をはさむと、変更はクリアされます）" & vbCrLf &
                vbCrLf &
                "現在の設定画面は一旦閉じられます。" & vbCrLf &
                "ここまでの設定変更がある場合には、その変更は適用されます。" & vbCrLf &
                vbCrLf &
                "始めてよろしいですか？",
                "モード切替時の特定範囲・簡易設定",
            MessageBoxButtons.OKCancel)

            If result = System.Windows.Forms.DialogResult.OK Then
                Dim IsContinue As Boolean = False
                ' IsContinue is read after OKcheckProc; when it is still False the method exits
                ' with this form open.
                Call OKcheckProc(IsContinue)

                'キャンセル押されたら、保存せず閉じる
                If IsContinue = False Then
                    Exit Sub
                End If

                ' Settings are applied before Close and Dispose, while the controls still exist.
                Call OKcloseProc()

                Me.Close()
                Me.Dispose()

                Form1.Visible = False
                FormRectSetting.Show()

            End If
        Else
            Form1.Visible = False
            Me.Visible = False
            FormRectSetting.Show()
        End If
    End Sub

    ''' <summary>
    ''' Copies the stored corners into the four boxes. Each assignment that changes a value raises
    ''' the ValueChanged handler below. A value outside a box's range makes the assignment throw.
    ''' </summary>
    Public Sub RectSetting_Done()
        NumericUpDownP1x.Value = _P1x
        NumericUpDownP1y.Value = _P1y
        NumericUpDownP2x.Value = _P2x
        NumericUpDownP2y.Value = _P2y
    End Sub

    Private Sub NumericUpDownPxy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownP1x.ValueChanged, NumericUpDownP2y.ValueChanged, NumericUpDownP1y.ValueChanged, NumericUpDownP2x.ValueChanged
        ' The size readout updates before the Initialized check, so it is correct even during
        ' setup.
        Me.LabelMyScreenSize.Text = "横幅(X)" & Chr(13) & Chr(10) &
            "=" & Math.Abs(NumericUpDownP1x.Value - NumericUpDownP2x.Value) & Chr(13) & Chr(10) &
            "高さ(Y)" & Chr(13) & Chr(10) &
            "=" & Math.Abs(NumericUpDownP1y.Value - NumericUpDownP2y.Value)

        If Initialized = False Then Return

        CarpetWHsample()

        Dim str20 As String
        str20 = ""
        ' The width is checked first and the height second, so when both spans are 20 or less the
        ' message names only the height. Example: P1x=100, P2x=115 gives 15, which triggers the
        ' width message.
        If Math.Abs(NumericUpDownP1x.Value - NumericUpDownP2x.Value) <= 20 Then
            str20 = "横"
        End If
        If Math.Abs(NumericUpDownP1y.Value - NumericUpDownP2y.Value) <= 20 Then
            str20 = "縦"
        End If
        If str20 <> "" Then
            MessageBox.Show(str20 & "の幅が 20ピクセル以下になっています。" & vbCrLf &
                vbCrLf &
                "安全に処理できるようにするには" & vbCrLf &
                str20 & "の幅を 21ピクセル以上にしてください。",
                "モード変更時の初期領域が狭すぎます。",
                MessageBoxButtons.OK,
                MessageBoxIcon.Exclamation)
        End If

    End Sub

#End Region

#Region "細かい設定のラジオボタンからのセットなどなど"

    Private Sub RadioButtonAreaNext_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAreaNext_UFOscaner.CheckedChanged, RadioButtonAreaNext_UFOcursor.CheckedChanged, RadioButtonAreaNext_BrinkCarpet.CheckedChanged
        ' Select Case True picks the first checked button in the listed order and stores C, S or
        ' N. The event for the button being unchecked stores the same letter again.
        Select Case True
            Case RadioButtonAreaNext_UFOcursor.Checked
                CursolScanerSW = "C"
            Case RadioButtonAreaNext_UFOscaner.Checked
                CursolScanerSW = "S"
            Case RadioButtonAreaNext_BrinkCarpet.Checked
                CursolScanerSW = "N"
        End Select
    End Sub

    Private Sub RadioButtonScannerNext_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonScannerNext_AreaSelect.CheckedChanged, RadioButtonScannerNext_UFOcursor.CheckedChanged
        ' Stores C or A for what follows the scanner, using the same first-checked rule.
        Select Case True
            Case RadioButtonScannerNext_UFOcursor.Checked
                AfterScanerSW = "C"
            Case RadioButtonScannerNext_AreaSelect.Checked
                AfterScanerSW = "A"
        End Select
    End Sub

    Private Sub RadioButtonCursorCharArrow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCursorCharArrow.CheckedChanged
        ' Assigning a space and then an empty string changes Text twice, so the sample label is
        ' redrawn even though its text ends empty as before.
        Me.LabelCursorSample.Text = " "
        Me.LabelCursorSample.Text = ""
    End Sub

    Private Sub RadioButtonCursorCharTriangle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCursorCharTriangle.CheckedChanged
        Me.LabelCursorSample.Text = " "
        Me.LabelCursorSample.Text = ""
    End Sub

    Private Sub RadioButtonCursorCharCuneiform_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCursorCharCuneiform.CheckedChanged
        Me.LabelCursorSample.Text = " "
        Me.LabelCursorSample.Text = ""
    End Sub

    Private Sub RadioButtonCursorCharNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCursorCharNone.CheckedChanged
        Me.LabelCursorSample.Text = " "
        Me.LabelCursorSample.Text = ""
    End Sub

    Private Sub CheckBoxCursorCharBigger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCursorCharBigger.CheckedChanged
        Me.LabelCursorSample.Text = " "
        Me.LabelCursorSample.Text = ""
    End Sub

    Private Sub RadioButtonCharPLUS_Allow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharPLUS_Arrow.CheckedChanged
        ' The arrow points are recomputed before the size sample redraws with them.
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub RadioButtonCharPLUS_Triangle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharPLUS_Triangle.CheckedChanged
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub RadioButtonCharPLUS_Cuneiform_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharPLUS_Cuneiform.CheckedChanged
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub RadioButtonCharPLUS_None_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharPLUS_None.CheckedChanged
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub CheckBoxCharPLUS_Bigger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCharPLUS_Bigger.CheckedChanged
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub CheckBoxCharPLUS_Centering_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCharPLUS_Centering.CheckedChanged
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub RadioButtonCharXROS_Allow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharXROS_None.CheckedChanged
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub RadioButtonCharXROS_Triangle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharXROS_Triangle.CheckedChanged
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub RadioButtonCharXROS_Cuneiform_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharXROS_Cuneiform.CheckedChanged
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub RadioButtonCharXROS_None_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCharXROS_None.CheckedChanged
        Call ArrowCharGraphPoints()
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub CheckBoxCharXROS_Bigger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCharXROS_Bigger.CheckedChanged
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub CheckBoxCharXROS_Centering_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCharXROS_Centering.CheckedChanged
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub CheckBoxSpeedMeter_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxUFOSpeedMeter.CheckedChanged
        'スピードメーターの表示、非表示
        Call UFOsizeSampleDisp()
    End Sub

    Private Sub LabelCursorSample_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabelCursorSample.MouseDown
        ' ClicksB runs 1..7 and then -1, so the next click wraps to 0 and "↖". Example: after a
        ' tab change resets it to 0, the first click gives "←".
        ClicksB = ClicksB + 1
        Select Case ClicksB
            Case 0
                LabelCursorSample.Tag = "↖"
            Case 1
                LabelCursorSample.Tag = "←"
            Case 2
                LabelCursorSample.Tag = "↙"
            Case 3
                LabelCursorSample.Tag = "↓"
            Case 4
                LabelCursorSample.Tag = "↘"
            Case 5
                LabelCursorSample.Tag = "→"
            Case 6
                LabelCursorSample.Tag = "↗"
            Case 7
                LabelCursorSample.Tag = "↑"
                ClicksB = -1
        End Select

        ' Forces the redraw so the new arrow in Tag is shown.
        LabelCursorSample.Text = " "
        LabelCursorSample.Text = ""
    End Sub

    Private Sub ButtonDoubleClickGroupBoxOpen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDoubleClickGroupBoxOpen.Click
        ' Shows only the double-click panel and moves focus to its close button.
        Me.SplitContainer1.Panel2Collapsed = False
        Me.SplitContainer1.Panel1Collapsed = True
        Me.ButtonDoubleClickGroupBoxClose.Select()
    End Sub

    Private Sub ButtonDoubleClickGroupBoxClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDoubleClickGroupBoxClose.Click
        ' Reverses the panel swap and moves focus back to the open button.
        Me.SplitContainer1.Panel1Collapsed = False
        Me.SplitContainer1.Panel2Collapsed = True
        Me.ButtonDoubleClickGroupBoxOpen.Select()
    End Sub

    Private Sub RadioButtonTransmission_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonTransmission4.CheckedChanged, RadioButtonTransmission2.CheckedChanged, RadioButtonTransmission1.CheckedChanged, RadioButtonTransmission8.CheckedChanged
        ' Stores the divisor 1, 2, 4 or 8 and a bar whose height shrinks as the divisor grows.
        Select Case True
            Case RadioButtonTransmission1.Checked
                Transmission = 1
                LabelCarpetSpeedmeter.Text = "█"
            Case RadioButtonTransmission2.Checked
                Transmission = 2
                LabelCarpetSpeedmeter.Text = "▆"
            Case RadioButtonTransmission4.Checked
                Transmission = 4
                LabelCarpetSpeedmeter.Text = "▃"
            Case RadioButtonTransmission8.Checked
                Transmission = 8
                LabelCarpetSpeedmeter.Text = "▂"
        End Select

        ' Here the interval is nanoSec times Transmission only; ScannerSlower is applied
        ' elsewhere.
        Timer2_nanoSec.Interval = nanoSec * Transmission

        Call UFOsizeSampleDisp()
    End Sub

    Private Sub DataGridViewCSP_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewCSP.CellMouseEnter
        ' Records the row under the mouse. On leave, the row just left is recorded before the rows
        ' are reprocessed.
        DGVR = e.RowIndex

        Call DGV_RowsProcess()
    End Sub

    Private Sub DataGridViewCSP_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewCSP.CellMouseLeave
        DGVR = e.RowIndex

        Call DGV_RowsProcess()
    End Sub

    Private Sub DataGridViewCSP_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewCSP.CellContentClick
        Dim col As Integer
        Dim i As Integer
        col = e.ColumnIndex
        i = e.RowIndex
        ' A negative row index means a header click, so nothing is cleared.
        If i < 0 Then
            Return
        End If

        'ラジオボタンとチェックボックスだけの列を作ることはできないから、取り合えず、、選択している一つの列以外全てがチェックされないよう制御する
        Dim COLint As Integer
        ' Clears every other column in the clicked row, so at most one box per row stays checked,
        ' like a radio group.
        For COLint = 0 To DataGridViewCSP.ColumnCount - 1
            If Not (COLint = col) Then
                DataGridViewCSP(COLint, i).Value = False
            End If
        Next

        DGVR = i

        Call DGV_RowsProcess()
    End Sub

#End Region

End Class
