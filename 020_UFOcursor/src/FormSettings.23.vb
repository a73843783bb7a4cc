Option Strict On

Imports System.IO

Partial Public Class FormSettings
    Inherits Form

    'インストール時の値に初期化：反映は、「ＯＫを」を押したときになります。
    Private Sub ButtonAllSettingsInitialize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllSettingsInitialize.Click

        ' Reloads most settings on this form from settei_init.xml. Only form fields, controls,
        ' samples, timers and sounds change. Nothing is written to disk here.
        Dim dr As DialogResult = MessageBox.Show("特に困るものを除き、設定項目の大部分を" & vbCrLf &
                                                 "インストール時の設定に戻します。" & vbCrLf & vbCrLf &
                                                 "設定画面内のほとんどの項目は、一旦初期化されます。" & vbCrLf & vbCrLf &
                                                 "　この変更は、通常の変更途中の状況と同じく、最終的には" & vbCrLf &
                                                 "　当設定画面の下にあるＯＫを押さない限り、反映されません。" & vbCrLf & vbCrLf &
                                                 "※　設定項目のすべてを完全にリセットしたい場合は" & vbCrLf &
                                                 "　　[TOOLs] にあります「リサイクラー」をご利用ください。" & vbCrLf & vbCrLf &
                                                 "本当に処理してよろしいですか？", "ＵＦＯカーソル・設定の初期化", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)

        ' Only Cancel stops the reset. Esc and the close box of an OK/Cancel message box also
        ' return Cancel.
        Select Case dr
            ' The Cancel branch returns before the DataSet, the reader or any field is touched.
            ' Pressing Cancel therefore leaves every field, control, sample label and timer of the
            ' form as it was when the button was clicked, and the informational message below only
            ' confirms that.
            Case DialogResult.Cancel
                ' No field or control has changed at this point, so the message's claim holds.
                MessageBox.Show("設定の初期化はキャンセルされました。" & vbCrLf & "これまでの設定は何も変わっていません。", "ＵＦＯカーソル・処理のキャンセル", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Returning here also skips the closing notice and the timer and sound set-up at
                ' the end of the Case Else branch. Those steps run only after a reset that has
                ' gone all the way through.
                Exit Sub

            ' Any other result, in practice OK, runs the reset.
            Case Else
                ' The DataSet and its single table are built afresh on each click and released
                ' before any value is applied. After that, the values live on only in the local
                ' array str and in the fields and controls assigned below.
                Dim ds As New DataSet("設定")
                ' ReadXml fills this table only if the row elements in the file are named
                ' "settings".
                Dim dt As DataTable = ds.Tables.Add("settings")
                'カラムの作成
                For m As Integer = 0 To settei.Length - 1
                    ' The columns are created before ReadXml so that each element 値0, 値1, … in the
                    ' file loads as text into the column of the same name. The string slots below
                    ' rely on this. There is one column per entry of settei.
                    dt.Columns.Add("値" + m.ToString, Type.GetType("System.String"))
                Next
                ' The path is the roaming AppData folder, then CompanyName\ProductName\FILES,
                ' where both names come from the assembly's attributes. settei_init.xml must be in
                ' that folder.
                Dim filesPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName, Application.ProductName, "FILES")
                ' Only this one file is read, and it is opened for reading only. Nothing in this
                ' handler writes to the FILES folder, so a reset can be repeated any number of
                ' times from the same file.
                Dim fileName As String = Path.Combine(filesPath, "settei_init.xml")

                'インストール時の設定ファイルが有ります：「YES」
                Dim sr As StreamReader = Nothing
                ' The Try covers only opening and parsing the file. Conversion or range errors in
                ' the long run of assignments further down are not caught in this method. They
                ' leave the handler with an exception, and the warning below is not shown for
                ' them.
                Try
                    ' Without a byte order mark, the file is decoded in the system ANSI code page
                    ' (Encoding.Default). The Japanese element names must therefore be written in
                    ' that code page.
                    sr = New StreamReader(fileName, System.Text.Encoding.Default)
                    ' ReadXml adds the file's rows to dt, which is empty on each click. After this
                    ' call dt holds just the rows found in the file, and the copy loop below reads
                    ' them by column position.
                    ds.ReadXml(sr)               'ファイルからデータセットを読み込む

                Catch ex As Exception
                    ' Any failure to open or parse the file lands here, not only a missing file.
                    ' No field or control has been assigned yet, so the form keeps its previous
                    ' state.
                    MessageBox.Show("初期設定ファイル settei_init.xml がありません。" & vbCrLf & "インストール時の設定には戻せませんでした。", "ＵＦＯカーソル・要調査", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' The normal disposal further down is skipped on this path, so the table and
                    ' the set are released here before leaving.
                    dt.Dispose()
                    ds.Dispose()
                    ' Exit Sub from inside Catch still runs the Finally block below, so the reader
                    ' opened above is closed on this path as well.
                    Exit Sub

                Finally
                    ' sr is still Nothing if the StreamReader constructor itself failed.
                    If sr IsNot Nothing Then
                        ' On success the reader is already closed when the values are copied
                        ' below. The copy works only from dt, which holds the parsed data in
                        ' memory.
                        sr.Close()
                    End If
                End Try

                '変更しなくてもいい項目は、変更操作から除外します。
                'settei_wrk(95)=txM　も代入してきたが、クリック処理で勝手に変わるし、
                'このまま使ったところでの違和感はないため、外すことにした。
                Dim str(107) As String
                ' The slots 0–107 line up with the columns 値0 to 値107, so the table must not have
                ' more than 108 columns. Every row is copied over the same slots, so with several
                ' rows the last one wins. With no rows every slot stays Nothing, and the first
                ' Substring on str(14) throws. Slots 3, 6, 47, 54–58, 95 and 99 are never applied,
                ' so those settings keep their current values.
                For Each dtrow As DataRow In dt.Rows
                    ' The inner bound comes from the table, not from str. The number of entries in
                    ' settei therefore decides how many slots are filled, and the slots beyond the
                    ' column count stay Nothing.
                    For i As Integer = 0 To dt.Columns.Count - 1
                        ' A missing element leaves DBNull in its cell, and CStr of DBNull throws
                        ' InvalidCastException.
                        str(i) = CStr(dtrow(i))
                    Next
                Next

                ' All values now live in str, so the reader and the tables are released before any
                ' field changes. Closing the reader a second time has no further effect.
                sr.Close()
                sr.Dispose()
                dt.Dispose()
                ' From here on only str is used. The DataSet, the table and the reader are not
                ' referred to again in this method.
                ds.Dispose()

                '受け渡し
                miliSec = CInt(str(0))
                ' From here on, fields and controls change one at a time. A value that does not
                ' convert, or that falls outside a control's Minimum..Maximum, throws and stops
                ' the reset part way. The assignments made before that point stay in place.
                nanoSec = CInt(str(1))
                ' speed and through are applied to their NumericUpDown controls only near the end,
                ' after nearly every other control has changed. An out-of-range value in slot 2 or
                ' 5 therefore stops the reset late.
                speed = CInt(str(2))
                ' idouRyou drives three things further down: its scroll bar and label, the width
                ' of LabelLengthSample, and the X distance from SampleBegin to SampleEnd.
                idouRyou = CInt(str(4))
                ' CInt rounds decimal text to the nearest whole number, with ties going to the
                ' even neighbour, so "2.5" becomes 2 and "3.5" becomes 4. Text that is not a
                ' number throws InvalidCastException.
                through = CInt(str(5))
                ' opacity1 is a 0–100 percentage. Further down it sets the alpha of both UFO
                ' sample buttons and of the UFO size panel, and it goes to HScrollBar_Opacity1 and
                ' Label_Opacity1.
                opacity1 = CInt(str(7))

                ' Only the field changes here. AreaClockWorkDisp, near the end, puts it on screen.
                AreaClockWorkSW = CBool(str(8))
                ' CBool accepts "True" and "False" in any letter case, and also numeric text,
                ' where "0" gives False and any other number gives True. Other text throws
                ' InvalidCastException.
                carpetNormSW = CBool(str(9))
                ' ToString on a Boolean gives "True" or "False", and CBool turns that back into
                ' the same value. The check box therefore ends up equal to carpetNormSW, and the
                ' same round trip is used for the other flag and check box pairs below.
                CheckBoxCarpetNorm.Checked = CBool(carpetNormSW.ToString)
                ' This check box has no field of its own in this method. The slot goes straight to
                ' the control.
                CheckBoxSoundCursor.Checked = CBool(str(10))
                ' The field is set first and the check box is then copied from it, the same order
                ' as the carpet flag above.
                GijiDekaSW = CBool(str(11))                                               '副元をコピー(念のため）
                CheckBoxGijiDeka.Checked = CBool(GijiDekaSW.ToString)
                ' The caption follows the check state, so it is set along with Checked.
                If CheckBoxGijiDeka.Checked = True Then
                    ' The caption is chosen from Checked after it has been assigned, so slot 11
                    ' True gives "（大）" and False gives "（小）".
                    CheckBoxGijiDeka.Text = "（大）"
                Else
                    CheckBoxGijiDeka.Text = "（小）"
                End If
                '
                CyclePattern = CInt(str(12))
                ' CyclePattern must be below the combo box's item count, or setting SelectedIndex
                ' throws.
                ComboBoxCyclePattern.SelectedIndex = CyclePattern
                ' CycleCROSS is only stored here. No control in this method is set from it.
                CycleCROSS = CBool(str(13))
                '
                CycleMeter = CInt(str(14).Substring(0, 1))
                ' Slot 14 packs three one-digit settings. For "210" the first digit gives
                ' CycleMeter 2 and checks only the second meter button, the second digit sets the
                ' repeat count to 1, and the third digit 0 checks RadioButtonThird0. A first digit
                ' other than 1–4 still becomes CycleMeter, but it leaves all four meter buttons
                ' unchanged.
                Select Case CycleMeter
                    ' Because the first character passes through CInt, a letter there throws
                    ' InvalidCastException before any meter button changes. The field CycleMeter
                    ' is left as it was in that case too.
                    Case 1
                        ' Each case sets all four meter buttons, one True and three False. The
                        ' result therefore does not depend on how the buttons are grouped on the
                        ' form.
                        RadioButtonCycleMeter1.Checked = True : RadioButtonCycleMeter2.Checked = False
                        RadioButtonCycleMeter3.Checked = False : RadioButtonCycleMeter4.Checked = False

                    Case 2
                        RadioButtonCycleMeter1.Checked = False : RadioButtonCycleMeter2.Checked = True
                        RadioButtonCycleMeter3.Checked = False : RadioButtonCycleMeter4.Checked = False

                    Case 3
                        RadioButtonCycleMeter1.Checked = False : RadioButtonCycleMeter2.Checked = False
                        RadioButtonCycleMeter3.Checked = True : RadioButtonCycleMeter4.Checked = False

                    Case 4
                        RadioButtonCycleMeter1.Checked = False : RadioButtonCycleMeter2.Checked = False
                        RadioButtonCycleMeter3.Checked = False : RadioButtonCycleMeter4.Checked = True
                End Select
                '
                NumericUpDownCycleRepeat.Value = CInt(str(14).Substring(1, 1))
                ' Only 0 and 1 are handled. Any other digit leaves both Third buttons unchanged.
                Select Case CInt(str(14).Substring(2, 1))
                    ' The third digit also passes through CInt, so a letter there throws
                    ' InvalidCastException. The repeat count set from the second digit has already
                    ' changed by then.
                    Case 0
                        RadioButtonThird0.Checked = True : RadioButtonThird1.Checked = False

                    Case 1
                        RadioButtonThird0.Checked = False : RadioButtonThird1.Checked = True
                End Select
                '
                opacity2 = CInt(str(15))
                ' opacity2 alone sets the alpha of the area fill sample further down. Together
                ' with opacity5 it also sets the area line sample.
                opacity3 = CInt(str(16))
                ' The warp flag is the one field in this method shown in two check boxes. Both
                ' take the same value, so after a reset they always agree.
                WarpSW = CBool(str(17))
                ' One flag drives both warp check boxes.
                CheckBoxWarp.Checked = CBool(WarpSW.ToString)
                CheckBoxWarp2.Checked = CBool(WarpSW.ToString)
                ' opacity4 sets the alpha of the three cursor labels further down. It does not set
                ' ButtonUFOsSampleSelect, which uses opacity1 even though it shows the cursor
                ' colour.
                opacity4 = CInt(str(18))
                ' Like the cursor sound box above, this check box is set directly from the slot
                ' with no field in between.
                CheckBoxSoundCarpet.Checked = CBool(str(19))
                ' Each colour slot holds one packed ARGB Integer as text, the form that
                ' Color.ToArgb returns. Wherever a sample is painted, its alpha is replaced by an
                ' opacity value.
                CursorColor = Color.FromArgb(CInt(str(20)))
                ' CDbl parses with the current culture, so decimal values in the file must use
                ' that culture's separator. Under a culture whose separator is a comma, "1.5" can
                ' convert to a different number.
                BrinkSlower = CDbl(str(21))
                ' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum..Maximum,
                ' so each default must lie within the control's range.
                NumericUpDown_brinkSlower.Value = CDec(BrinkSlower)
                '
                percoVol = CInt(str(22))
                ' percoVol and organVol, together with percaVol from slot 36, reach their track
                ' bars only near the end, just before the three sound initialisers run.
                organVol = CInt(str(23))
                '
                CarpetColor = Color.FromArgb(CInt(str(24)))
                ' A colour with alpha 255 is stored as a negative Integer, because the alpha byte
                ' fills the sign bit. For example, -16777216 is opaque black. CInt accepts the
                ' minus sign, so such text converts as it stands.
                AreaColor = Color.FromArgb(CInt(str(25)))
                UFOsColor = Color.FromArgb(CInt(str(26)))
                ' sw24 and sw4C are only stored here. Area24Get2 reads both right after the second
                ' one is set.
                sw24 = CInt(str(27))
                sw4C = CBool(str(28))
                ' Must come after both sw24 and sw4C are assigned, since it derives its value from
                ' them.
                Area24Get2()                       'sw24,sw4Cから採番した値を取得
                ' CStr of a String returns it unchanged, so AreaNZworkSW holds the file text
                ' exactly, letter case included. "zz" would match none of the four cases below.
                AreaNZworkSW = CStr(str(29))
                ' Only the matching button is set to True. Its siblings clear only through
                ' WinForms AutoCheck among buttons in the same container, unlike the blocks
                ' further down, which clear each sibling explicitly. A code other than ZZ, NR, NN
                ' or ZR changes no button, although AreaNZworkSW still takes the new value.
                Select Case AreaNZworkSW
                    Case "ZZ" : RadioButtonAreaNZworkZZ.Checked = True
                    Case "NR" : RadioButtonAreaNZworkNR.Checked = True
                    Case "NN" : RadioButtonAreaNZworkNN.Checked = True
                    Case "ZR" : RadioButtonAreaNZworkZR.Checked = True
                End Select
                ' The field is set before the control. If the control rejects the value, the field
                ' keeps the new value while the control keeps the old one, and the reset stops
                ' there.
                LineWidth = CInt(str(30))
                NumericUpDown_LineWidth.Value = CDec(LineWidth)
                ' ClickDepth follows the same field-then-control order as LineWidth above, with
                ' the same outcome when the control's range is exceeded.
                ClickDepth = CInt(str(31))
                NumericUpDown_ClickDepth.Value = CDec(ClickDepth)
                ' AreaLineColor feeds only the area line sample's background further down, which
                ' is drawn at the mean of opacity2 and opacity5.
                AreaLineColor = Color.FromArgb(CInt(str(32)))
                ' CursorForeColor is the text colour of both LabelCursorSample and
                ' ButtonUFOsSampleSelect further down, at opacity4 and opacity1 respectively.
                CursorForeColor = Color.FromArgb(CInt(str(33)))
                ' UFOsForeColor is used only for the text of ButtonUFOsSampleNormal, at opacity1.
                UFOsForeColor = Color.FromArgb(CInt(str(34)))
                ' opacity5 also goes to HScrollBar_Opacity5 and Label_Opacity5 near the end. Among
                ' the samples, it enters only the average with opacity2 on the area line sample.
                opacity5 = CInt(str(35))
                ' percaVol reaches TrackBar_perca near the end. The round trip through text and
                ' CInt there gives back the same whole number.
                percaVol = CInt(str(36))
                'スライダ
                UFOsize = CInt(str(37))
                ' UFOsize must lie within the scroll bar's range. The same value later sets both
                ' sides of the size sample.
                HScrollBar_UFOsize.Value = UFOsize
                ' The label shows the size as plain digits, so UFOsize 32 shows as 32.
                Label_UFOsize.Text = UFOsize.ToString
                ' RectFillSW follows the same field-then-check-box pattern as the other flags.
                RectFillSW = CBool(str(38))
                CheckBoxRectFill.Checked = CBool(RectFillSW.ToString)
                '
                CursolScanerSW = CStr(str(39))
                ' The comparison is exact and case-sensitive, so "c" selects no button.
                ' CursolScanerSW still keeps that text.
                Select Case CursolScanerSW
                    ' Only C, S and N select a button. The scanner's next step further down
                    ' accepts only C and A.
                    Case "C" : RadioButtonAreaNext_UFOcursor.Checked = True : RadioButtonAreaNext_UFOscaner.Checked = False : RadioButtonAreaNext_BrinkCarpet.Checked = False
                    Case "S" : RadioButtonAreaNext_UFOcursor.Checked = False : RadioButtonAreaNext_UFOscaner.Checked = True : RadioButtonAreaNext_BrinkCarpet.Checked = False
                    Case "N" : RadioButtonAreaNext_UFOcursor.Checked = False : RadioButtonAreaNext_UFOscaner.Checked = False : RadioButtonAreaNext_BrinkCarpet.Checked = True
                End Select
                ' LineSlower, UFOSlower and BrinkSlower keep the Double read from the file. The
                ' labels further down multiply miliSec by them, while the NumericUpDown controls
                ' receive a Decimal copy made with CDec.
                LineSlower = CDbl(str(40))
                NumericUpDown_lineSlower.Value = CDec(LineSlower)
                ' UFOSlower scales miliSec for Label_miliSecUFO further down. miliSec 500 with
                ' UFOSlower 2 shows 1.000.
                UFOSlower = CDbl(str(41))
                NumericUpDown_UFOslower.Value = CDec(UFOSlower)
                ' UFOshape keeps the raw text. A code such as "4 " with a trailing space matches
                ' none of the cases below.
                UFOshape = CStr(str(42))
                Select Case UFOshape
                    ' Shape codes are compared as text. A code other than 4, 5, 9, 8 or 0 leaves
                    ' all five buttons unchanged, although UFOshape still takes it.
                    Case "4" : RadioButtonUFOshape4.Checked = True : RadioButtonUFOshape5.Checked = False : RadioButtonUFOshape9.Checked = False : RadioButtonUFOshape8.Checked = False : RadioButtonUFOshape0.Checked = False
                    ' Each case sets all five buttons, one True and four False, like the cursor
                    ' meter block.
                    Case "5" : RadioButtonUFOshape4.Checked = False : RadioButtonUFOshape5.Checked = True : RadioButtonUFOshape9.Checked = False : RadioButtonUFOshape8.Checked = False : RadioButtonUFOshape0.Checked = False
                    Case "9" : RadioButtonUFOshape4.Checked = False : RadioButtonUFOshape5.Checked = False : RadioButtonUFOshape9.Checked = True : RadioButtonUFOshape8.Checked = False : RadioButtonUFOshape0.Checked = False
                    Case "8" : RadioButtonUFOshape4.Checked = False : RadioButtonUFOshape5.Checked = False : RadioButtonUFOshape9.Checked = False : RadioButtonUFOshape8.Checked = True : RadioButtonUFOshape0.Checked = False
                    Case "0" : RadioButtonUFOshape4.Checked = False : RadioButtonUFOshape5.Checked = False : RadioButtonUFOshape9.Checked = False : RadioButtonUFOshape8.Checked = False : RadioButtonUFOshape0.Checked = True
                End Select
                ' MouseCursorMover follows the same field-then-check-box round trip as the other
                ' flags.
                MouseCursorMover = CBool(str(43))
                CheckBoxMouseCursorMover.Checked = CBool(MouseCursorMover.ToString)
                ' UFOcenter must lie within the track bar's Minimum..Maximum. Otherwise the
                ' assignment below throws ArgumentOutOfRangeException after the field has already
                ' changed.
                UFOcenter = CInt(str(44))
                'TrackBars
                TrackBarUFOcenter.Value = UFOcenter
                '
                NumericUpDown_Area1Tate.Value = CInt(str(45))
                ' The area size controls receive Integers widened to Decimal, and each value must
                ' lie within its control's range. No field keeps these two values in this method.
                NumericUpDown_Area1Yoko.Value = CInt(str(46))
                '
                CheckBox_AreaButtonsDisp.Checked = CBool(str(48))
                CheckBox_AreaMessageDisp.Checked = CBool(str(49))
                ' ScannerSlower scales nanoSec, not miliSec. It is applied to Label_nanoSecScanner
                ' further down.
                ScannerSlower = CDbl(str(50))
                NumericUpDown_ScannerSlower.Value = CDec(ScannerSlower)
                ' False selects one-way and True selects zig-zag.
                Select Case CBool(str(51))
                    ' Both buttons are set in each case, so exactly one of the pair ends up
                    ' checked whatever the earlier state was.
                    Case False
                        RadioButton_AreaRoadOneWay.Checked = True : RadioButton_AreaRoadZigZag.Checked = False

                    Case True
                        RadioButton_AreaRoadOneWay.Checked = False : RadioButton_AreaRoadZigZag.Checked = True
                End Select
                ' This flag maps the opposite way to the road flag above: True selects Rough and
                ' False selects Smooth.
                Select Case CBool(str(52))
                    Case False
                        RadioButton_ScanModeRough.Checked = False : RadioButton_ScanModeSmooth.Checked = True

                    Case True
                        RadioButton_ScanModeRough.Checked = True : RadioButton_ScanModeSmooth.Checked = False
                End Select
                '
                CheckBoxUFOSpeedMeter.Checked = CBool(str(53))
                '
                Select Case CStr(str(59))
                    ' The PLUS, XROS and cursor character groups share the codes A, T, C and N.
                    ' These check the button whose name ends in Arrow, Triangle, Cuneiform or None
                    ' respectively, and any other code leaves the group as it was.
                    Case "A"
                        RadioButtonCharPLUS_Arrow.Checked = True : RadioButtonCharPLUS_Triangle.Checked = False
                        RadioButtonCharPLUS_Cuneiform.Checked = False : RadioButtonCharPLUS_None.Checked = False

                    Case "T"
                        RadioButtonCharPLUS_Arrow.Checked = False : RadioButtonCharPLUS_Triangle.Checked = True
                        RadioButtonCharPLUS_Cuneiform.Checked = False : RadioButtonCharPLUS_None.Checked = False

                    Case "C"
                        RadioButtonCharPLUS_Arrow.Checked = False : RadioButtonCharPLUS_Triangle.Checked = False
                        RadioButtonCharPLUS_Cuneiform.Checked = True : RadioButtonCharPLUS_None.Checked = False
                    Case "N"
                        RadioButtonCharPLUS_Arrow.Checked = False : RadioButtonCharPLUS_Triangle.Checked = False
                        RadioButtonCharPLUS_Cuneiform.Checked = False : RadioButtonCharPLUS_None.Checked = True


                End Select
                60: CheckBoxCharPLUS_Bigger.Checked = CBool(str(60))
                61: CheckBoxCharPLUS_Centering.Checked = CBool(str(61))
                ' These are the same four codes as the PLUS group above, applied to the XROS
                ' buttons. Each case again sets all four buttons.
                Select Case CStr(str(62))
                    Case "A"
                        RadioButtonCharXROS_Arrow.Checked = True : RadioButtonCharXROS_Triangle.Checked = False
                        RadioButtonCharXROS_Cuneiform.Checked = False : RadioButtonCharXROS_None.Checked = False

                    Case "T"
                        RadioButtonCharXROS_Arrow.Checked = False : RadioButtonCharXROS_Triangle.Checked = True
                        RadioButtonCharXROS_Cuneiform.Checked = False : RadioButtonCharXROS_None.Checked = False

                    Case "C"
                        RadioButtonCharXROS_Arrow.Checked = False : RadioButtonCharXROS_Triangle.Checked = False
                        RadioButtonCharXROS_Cuneiform.Checked = True : RadioButtonCharXROS_None.Checked = False

                    Case "N"
                        RadioButtonCharXROS_Arrow.Checked = False : RadioButtonCharXROS_Triangle.Checked = False
                        RadioButtonCharXROS_Cuneiform.Checked = False : RadioButtonCharXROS_None.Checked = True

                End Select
                63: CheckBoxCharXROS_Bigger.Checked = CBool(str(63))
                64: CheckBoxCharXROS_Centering.Checked = CBool(str(64))
                '
                CursorShapeL = CStr(str(65))
                ' The large cursor shape uses the same five codes as the UFO shape, 4, 5, 9, 8 and
                ' 0. CursorShapeL keeps the raw text even when no case matches.
                Select Case CursorShapeL
                    Case "4" : RadioButtonCursorShapeL4.Checked = True : RadioButtonCursorShapeL5.Checked = False : RadioButtonCursorShapeL9.Checked = False : RadioButtonCursorShapeL8.Checked = False : RadioButtonCursorShapeL0.Checked = False
                    Case "5" : RadioButtonCursorShapeL4.Checked = False : RadioButtonCursorShapeL5.Checked = True : RadioButtonCursorShapeL9.Checked = False : RadioButtonCursorShapeL8.Checked = False : RadioButtonCursorShapeL0.Checked = False
                    Case "9" : RadioButtonCursorShapeL4.Checked = False : RadioButtonCursorShapeL5.Checked = False : RadioButtonCursorShapeL9.Checked = True : RadioButtonCursorShapeL8.Checked = False : RadioButtonCursorShapeL0.Checked = False
                    Case "8" : RadioButtonCursorShapeL4.Checked = False : RadioButtonCursorShapeL5.Checked = False : RadioButtonCursorShapeL9.Checked = False : RadioButtonCursorShapeL8.Checked = True : RadioButtonCursorShapeL0.Checked = False
                    Case "0" : RadioButtonCursorShapeL4.Checked = False : RadioButtonCursorShapeL5.Checked = False : RadioButtonCursorShapeL9.Checked = False : RadioButtonCursorShapeL8.Checked = False : RadioButtonCursorShapeL0.Checked = True
                End Select
                ' These are the same A, T, C and N codes as the character groups above, applied to
                ' the cursor character buttons.
                Select Case CStr(str(66))
                    Case "A"
                        RadioButtonCursorCharArrow.Checked = True : RadioButtonCursorCharTriangle.Checked = False
                        RadioButtonCursorCharCuneiform.Checked = False : RadioButtonCursorCharNone.Checked = False

                    Case "T"
                        RadioButtonCursorCharArrow.Checked = False : RadioButtonCursorCharTriangle.Checked = True
                        RadioButtonCursorCharCuneiform.Checked = False : RadioButtonCursorCharNone.Checked = False

                    Case "C"
                        RadioButtonCursorCharArrow.Checked = False : RadioButtonCursorCharTriangle.Checked = False
                        RadioButtonCursorCharCuneiform.Checked = True : RadioButtonCursorCharNone.Checked = False

                    Case "N"
                        RadioButtonCursorCharArrow.Checked = False : RadioButtonCursorCharTriangle.Checked = False
                        RadioButtonCursorCharCuneiform.Checked = False : RadioButtonCursorCharNone.Checked = True

                End Select
                67: CheckBoxCursorCharBigger.Checked = CBool(str(67))

                ' CursorShapeS keeps the raw text. A 9 or 8 in this slot is therefore stored, even
                ' though no small shape button shows it.
                CursorShapeS = CStr(str(68))
                Select Case CursorShapeS
                    ' The small cursor shape offers only 4, 5 and 0. The codes 9 and 8, which the
                    ' large shape accepts, select nothing here.
                    Case "4" : RadioButtonCursorShapeS4.Checked = True : RadioButtonCursorShapeS5.Checked = False : RadioButtonCursorShapeS0.Checked = False
                    Case "5" : RadioButtonCursorShapeS4.Checked = False : RadioButtonCursorShapeS5.Checked = True : RadioButtonCursorShapeS0.Checked = False
                    Case "0" : RadioButtonCursorShapeS4.Checked = False : RadioButtonCursorShapeS5.Checked = False : RadioButtonCursorShapeS0.Checked = True
                End Select
                '
                Select Case CStr(str(69))


                    ' The comparison is case-sensitive, so only the exact texts "Auto" and
                    ' "Manual" select a button.
                    Case "Auto" : RadioButtonArrowsDriverAuto.Checked = True : RadioButtonArrowsDriverManual.Checked = False
                    Case "Manual" : RadioButtonArrowsDriverAuto.Checked = False : RadioButtonArrowsDriverManual.Checked = True
                End Select

                ' The area driver uses the same Auto and Manual texts as the arrows driver above.
                ' The two slots are independent, so one can be Auto while the other is Manual.
                Select Case CStr(str(70))
                    Case "Auto" : RadioButtonAreaDriverAuto.Checked = True : RadioButtonAreaDriverManual.Checked = False
                    Case "Manual" : RadioButtonAreaDriverAuto.Checked = False : RadioButtonAreaDriverManual.Checked = True
                End Select
                '
                txA = CStr(str(71))
                ' txA is read one character per group, six groups in all. The first group takes
                ' 1–6. The other groups take 1–7, where 7 selects the …00 button. Each case clears
                ' every sibling itself. A digit outside the range leaves that group unchanged, and
                ' a string shorter than six characters makes Substring throw.
                Select Case txA.Substring(0, 1)
                    ' Worked example: txA "314725" checks ClicksArea113 in the first group, 211 in
                    ' the second, 321 in the third, 400 in the fourth, 512 in the fifth and 622 in
                    ' the sixth. In this first group, codes 4–6 check the buttons named
                    ' DummyArea121 to DummyArea123.
                    Case "1" : RadioButtonClicksArea111.Checked = True : RadioButtonClicksArea112.Checked = False : RadioButtonClicksArea113.Checked = False : RadioButtonDummyArea121.Checked = False : RadioButtonDummyArea122.Checked = False : RadioButtonDummyArea123.Checked = False
                    Case "2" : RadioButtonClicksArea111.Checked = False : RadioButtonClicksArea112.Checked = True : RadioButtonClicksArea113.Checked = False : RadioButtonDummyArea121.Checked = False : RadioButtonDummyArea122.Checked = False : RadioButtonDummyArea123.Checked = False
                    Case "3" : RadioButtonClicksArea111.Checked = False : RadioButtonClicksArea112.Checked = False : RadioButtonClicksArea113.Checked = True : RadioButtonDummyArea121.Checked = False : RadioButtonDummyArea122.Checked = False : RadioButtonDummyArea123.Checked = False
                    Case "4" : RadioButtonClicksArea111.Checked = False : RadioButtonClicksArea112.Checked = False : RadioButtonClicksArea113.Checked = False : RadioButtonDummyArea121.Checked = True : RadioButtonDummyArea122.Checked = False : RadioButtonDummyArea123.Checked = False
                    Case "5" : RadioButtonClicksArea111.Checked = False : RadioButtonClicksArea112.Checked = False : RadioButtonClicksArea113.Checked = False : RadioButtonDummyArea121.Checked = False : RadioButtonDummyArea122.Checked = True : RadioButtonDummyArea123.Checked = False
                    Case "6" : RadioButtonClicksArea111.Checked = False : RadioButtonClicksArea112.Checked = False : RadioButtonClicksArea113.Checked = False : RadioButtonDummyArea121.Checked = False : RadioButtonDummyArea122.Checked = False : RadioButtonDummyArea123.Checked = True

                End Select
                ' From the second group on, the seven buttons follow one pattern. Codes 1–3 check
                ' …11 to …13, codes 4–6 check …21 to …23, and code 7 checks …00. Only the group
                ' digit in the names changes.
                Select Case txA.Substring(1, 1)
                    Case "1" : RadioButtonClicksArea211.Checked = True : RadioButtonClicksArea212.Checked = False : RadioButtonClicksArea213.Checked = False : RadioButtonClicksArea221.Checked = False : RadioButtonClicksArea222.Checked = False : RadioButtonClicksArea223.Checked = False : RadioButtonClicksArea200.Checked = False
                    Case "2" : RadioButtonClicksArea211.Checked = False : RadioButtonClicksArea212.Checked = True : RadioButtonClicksArea213.Checked = False : RadioButtonClicksArea221.Checked = False : RadioButtonClicksArea222.Checked = False : RadioButtonClicksArea223.Checked = False : RadioButtonClicksArea200.Checked = False
                    Case "3" : RadioButtonClicksArea211.Checked = False : RadioButtonClicksArea212.Checked = False : RadioButtonClicksArea213.Checked = True : RadioButtonClicksArea221.Checked = False : RadioButtonClicksArea222.Checked = False : RadioButtonClicksArea223.Checked = False : RadioButtonClicksArea200.Checked = False
                    Case "4" : RadioButtonClicksArea211.Checked = False : RadioButtonClicksArea212.Checked = False : RadioButtonClicksArea213.Checked = False : RadioButtonClicksArea221.Checked = True : RadioButtonClicksArea222.Checked = False : RadioButtonClicksArea223.Checked = False : RadioButtonClicksArea200.Checked = False
                    Case "5" : RadioButtonClicksArea211.Checked = False : RadioButtonClicksArea212.Checked = False : RadioButtonClicksArea213.Checked = False : RadioButtonClicksArea221.Checked = False : RadioButtonClicksArea222.Checked = True : RadioButtonClicksArea223.Checked = False : RadioButtonClicksArea200.Checked = False
                    Case "6" : RadioButtonClicksArea211.Checked = False : RadioButtonClicksArea212.Checked = False : RadioButtonClicksArea213.Checked = False : RadioButtonClicksArea221.Checked = False : RadioButtonClicksArea222.Checked = False : RadioButtonClicksArea223.Checked = True : RadioButtonClicksArea200.Checked = False
                    Case "7" : RadioButtonClicksArea211.Checked = False : RadioButtonClicksArea212.Checked = False : RadioButtonClicksArea213.Checked = False : RadioButtonClicksArea221.Checked = False : RadioButtonClicksArea222.Checked = False : RadioButtonClicksArea223.Checked = False : RadioButtonClicksArea200.Checked = True
                End Select
                ' This is the third character of txA, with the same seven-way pattern and the
                ' group digit 3 in the button names.
                Select Case txA.Substring(2, 1)
                    Case "1" : RadioButtonClicksArea311.Checked = True : RadioButtonClicksArea312.Checked = False : RadioButtonClicksArea313.Checked = False : RadioButtonClicksArea321.Checked = False : RadioButtonClicksArea322.Checked = False : RadioButtonClicksArea323.Checked = False : RadioButtonClicksArea300.Checked = False
                    Case "2" : RadioButtonClicksArea311.Checked = False : RadioButtonClicksArea312.Checked = True : RadioButtonClicksArea313.Checked = False : RadioButtonClicksArea321.Checked = False : RadioButtonClicksArea322.Checked = False : RadioButtonClicksArea323.Checked = False : RadioButtonClicksArea300.Checked = False
                    Case "3" : RadioButtonClicksArea311.Checked = False : RadioButtonClicksArea312.Checked = False : RadioButtonClicksArea313.Checked = True : RadioButtonClicksArea321.Checked = False : RadioButtonClicksArea322.Checked = False : RadioButtonClicksArea323.Checked = False : RadioButtonClicksArea300.Checked = False
                    Case "4" : RadioButtonClicksArea311.Checked = False : RadioButtonClicksArea312.Checked = False : RadioButtonClicksArea313.Checked = False : RadioButtonClicksArea321.Checked = True : RadioButtonClicksArea322.Checked = False : RadioButtonClicksArea323.Checked = False : RadioButtonClicksArea300.Checked = False
                    Case "5" : RadioButtonClicksArea311.Checked = False : RadioButtonClicksArea312.Checked = False : RadioButtonClicksArea313.Checked = False : RadioButtonClicksArea321.Checked = False : RadioButtonClicksArea322.Checked = True : RadioButtonClicksArea323.Checked = False : RadioButtonClicksArea300.Checked = False
                    Case "6" : RadioButtonClicksArea311.Checked = False : RadioButtonClicksArea312.Checked = False : RadioButtonClicksArea313.Checked = False : RadioButtonClicksArea321.Checked = False : RadioButtonClicksArea322.Checked = False : RadioButtonClicksArea323.Checked = True : RadioButtonClicksArea300.Checked = False
                    Case "7" : RadioButtonClicksArea311.Checked = False : RadioButtonClicksArea312.Checked = False : RadioButtonClicksArea313.Checked = False : RadioButtonClicksArea321.Checked = False : RadioButtonClicksArea322.Checked = False : RadioButtonClicksArea323.Checked = False : RadioButtonClicksArea300.Checked = True
                End Select
                ' This is the fourth character of txA, with the group digit 4 in the button names.
                Select Case txA.Substring(3, 1)
                    Case "1" : RadioButtonClicksArea411.Checked = True : RadioButtonClicksArea412.Checked = False : RadioButtonClicksArea413.Checked = False : RadioButtonClicksArea421.Checked = False : RadioButtonClicksArea422.Checked = False : RadioButtonClicksArea423.Checked = False : RadioButtonClicksArea400.Checked = False
                    Case "2" : RadioButtonClicksArea411.Checked = False : RadioButtonClicksArea412.Checked = True : RadioButtonClicksArea413.Checked = False : RadioButtonClicksArea421.Checked = False : RadioButtonClicksArea422.Checked = False : RadioButtonClicksArea423.Checked = False : RadioButtonClicksArea400.Checked = False
                    Case "3" : RadioButtonClicksArea411.Checked = False : RadioButtonClicksArea412.Checked = False : RadioButtonClicksArea413.Checked = True : RadioButtonClicksArea421.Checked = False : RadioButtonClicksArea422.Checked = False : RadioButtonClicksArea423.Checked = False : RadioButtonClicksArea400.Checked = False
                    Case "4" : RadioButtonClicksArea411.Checked = False : RadioButtonClicksArea412.Checked = False : RadioButtonClicksArea413.Checked = False : RadioButtonClicksArea421.Checked = True : RadioButtonClicksArea422.Checked = False : RadioButtonClicksArea423.Checked = False : RadioButtonClicksArea400.Checked = False
                    Case "5" : RadioButtonClicksArea411.Checked = False : RadioButtonClicksArea412.Checked = False : RadioButtonClicksArea413.Checked = False : RadioButtonClicksArea421.Checked = False : RadioButtonClicksArea422.Checked = True : RadioButtonClicksArea423.Checked = False : RadioButtonClicksArea400.Checked = False
                    Case "6" : RadioButtonClicksArea411.Checked = False : RadioButtonClicksArea412.Checked = False : RadioButtonClicksArea413.Checked = False : RadioButtonClicksArea421.Checked = False : RadioButtonClicksArea422.Checked = False : RadioButtonClicksArea423.Checked = True : RadioButtonClicksArea400.Checked = False
                    Case "7" : RadioButtonClicksArea411.Checked = False : RadioButtonClicksArea412.Checked = False : RadioButtonClicksArea413.Checked = False : RadioButtonClicksArea421.Checked = False : RadioButtonClicksArea422.Checked = False : RadioButtonClicksArea423.Checked = False : RadioButtonClicksArea400.Checked = True
                End Select
                ' This is the fifth character of txA, with the group digit 5 in the button names.
                Select Case txA.Substring(4, 1)
                    Case "1" : RadioButtonClicksArea511.Checked = True : RadioButtonClicksArea512.Checked = False : RadioButtonClicksArea513.Checked = False : RadioButtonClicksArea521.Checked = False : RadioButtonClicksArea522.Checked = False : RadioButtonClicksArea523.Checked = False : RadioButtonClicksArea500.Checked = False
                    Case "2" : RadioButtonClicksArea511.Checked = False : RadioButtonClicksArea512.Checked = True : RadioButtonClicksArea513.Checked = False : RadioButtonClicksArea521.Checked = False : RadioButtonClicksArea522.Checked = False : RadioButtonClicksArea523.Checked = False : RadioButtonClicksArea500.Checked = False
                    Case "3" : RadioButtonClicksArea511.Checked = False : RadioButtonClicksArea512.Checked = False : RadioButtonClicksArea513.Checked = True : RadioButtonClicksArea521.Checked = False : RadioButtonClicksArea522.Checked = False : RadioButtonClicksArea523.Checked = False : RadioButtonClicksArea500.Checked = False
                    Case "4" : RadioButtonClicksArea511.Checked = False : RadioButtonClicksArea512.Checked = False : RadioButtonClicksArea513.Checked = False : RadioButtonClicksArea521.Checked = True : RadioButtonClicksArea522.Checked = False : RadioButtonClicksArea523.Checked = False : RadioButtonClicksArea500.Checked = False
                    Case "5" : RadioButtonClicksArea511.Checked = False : RadioButtonClicksArea512.Checked = False : RadioButtonClicksArea513.Checked = False : RadioButtonClicksArea521.Checked = False : RadioButtonClicksArea522.Checked = True : RadioButtonClicksArea523.Checked = False : RadioButtonClicksArea500.Checked = False
                    Case "6" : RadioButtonClicksArea511.Checked = False : RadioButtonClicksArea512.Checked = False : RadioButtonClicksArea513.Checked = False : RadioButtonClicksArea521.Checked = False : RadioButtonClicksArea522.Checked = False : RadioButtonClicksArea523.Checked = True : RadioButtonClicksArea500.Checked = False
                    Case "7" : RadioButtonClicksArea511.Checked = False : RadioButtonClicksArea512.Checked = False : RadioButtonClicksArea513.Checked = False : RadioButtonClicksArea521.Checked = False : RadioButtonClicksArea522.Checked = False : RadioButtonClicksArea523.Checked = False : RadioButtonClicksArea500.Checked = True

                End Select
                ' This is the sixth and last group read from txA. Characters after the sixth are
                ' never read, so a longer string is accepted.
                Select Case txA.Substring(5, 1)
                    Case "1" : RadioButtonClicksArea611.Checked = True : RadioButtonClicksArea612.Checked = False : RadioButtonClicksArea613.Checked = False : RadioButtonClicksArea621.Checked = False : RadioButtonClicksArea622.Checked = False : RadioButtonClicksArea623.Checked = False : RadioButtonClicksArea600.Checked = False
                    Case "2" : RadioButtonClicksArea611.Checked = False : RadioButtonClicksArea612.Checked = True : RadioButtonClicksArea613.Checked = False : RadioButtonClicksArea621.Checked = False : RadioButtonClicksArea622.Checked = False : RadioButtonClicksArea623.Checked = False : RadioButtonClicksArea600.Checked = False
                    Case "3" : RadioButtonClicksArea611.Checked = False : RadioButtonClicksArea612.Checked = False : RadioButtonClicksArea613.Checked = True : RadioButtonClicksArea621.Checked = False : RadioButtonClicksArea622.Checked = False : RadioButtonClicksArea623.Checked = False : RadioButtonClicksArea600.Checked = False
                    Case "4" : RadioButtonClicksArea611.Checked = False : RadioButtonClicksArea612.Checked = False : RadioButtonClicksArea613.Checked = False : RadioButtonClicksArea621.Checked = True : RadioButtonClicksArea622.Checked = False : RadioButtonClicksArea623.Checked = False : RadioButtonClicksArea600.Checked = False
                    Case "5" : RadioButtonClicksArea611.Checked = False : RadioButtonClicksArea612.Checked = False : RadioButtonClicksArea613.Checked = False : RadioButtonClicksArea621.Checked = False : RadioButtonClicksArea622.Checked = True : RadioButtonClicksArea623.Checked = False : RadioButtonClicksArea600.Checked = False
                    Case "6" : RadioButtonClicksArea611.Checked = False : RadioButtonClicksArea612.Checked = False : RadioButtonClicksArea613.Checked = False : RadioButtonClicksArea621.Checked = False : RadioButtonClicksArea622.Checked = False : RadioButtonClicksArea623.Checked = True : RadioButtonClicksArea600.Checked = False
                    Case "7" : RadioButtonClicksArea611.Checked = False : RadioButtonClicksArea612.Checked = False : RadioButtonClicksArea613.Checked = False : RadioButtonClicksArea621.Checked = False : RadioButtonClicksArea622.Checked = False : RadioButtonClicksArea623.Checked = False : RadioButtonClicksArea600.Checked = True
                End Select
                ' txC must have at least six characters. Otherwise the first Substring that
                ' reaches past its end throws ArgumentOutOfRangeException, after the groups before
                ' it have already changed.
                txC = CStr(str(72))
                ' txC follows the same scheme as txA, except that its first group has only three
                ' choices, 1–3.
                Select Case txC.Substring(0, 1)
                    ' The first cursor group checks Crsr111 to Crsr113 for codes 1–3. Codes 4–7,
                    ' which the later groups accept, leave this group unchanged.
                    Case "1" : RadioButtonClicksCrsr111.Checked = True : RadioButtonClicksCrsr112.Checked = False : RadioButtonClicksCrsr113.Checked = False
                    Case "2" : RadioButtonClicksCrsr111.Checked = False : RadioButtonClicksCrsr112.Checked = True : RadioButtonClicksCrsr113.Checked = False
                    Case "3" : RadioButtonClicksCrsr111.Checked = False : RadioButtonClicksCrsr112.Checked = False : RadioButtonClicksCrsr113.Checked = True
                End Select
                ' Groups two to six of txC repeat the seven-way pattern of txA, with Crsr in place
                ' of Area in the button names. Worked example: txC "271635" checks Crsr112, then
                ' Crsr200 for the 7, then Crsr311, Crsr423, Crsr513 and Crsr622.
                Select Case txC.Substring(1, 1)
                    Case "1" : RadioButtonClicksCrsr211.Checked = True : RadioButtonClicksCrsr212.Checked = False : RadioButtonClicksCrsr213.Checked = False : RadioButtonClicksCrsr221.Checked = False : RadioButtonClicksCrsr222.Checked = False : RadioButtonClicksCrsr223.Checked = False : RadioButtonClicksCrsr200.Checked = False
                    Case "2" : RadioButtonClicksCrsr211.Checked = False : RadioButtonClicksCrsr212.Checked = True : RadioButtonClicksCrsr213.Checked = False : RadioButtonClicksCrsr221.Checked = False : RadioButtonClicksCrsr222.Checked = False : RadioButtonClicksCrsr223.Checked = False : RadioButtonClicksCrsr200.Checked = False
                    Case "3" : RadioButtonClicksCrsr211.Checked = False : RadioButtonClicksCrsr212.Checked = False : RadioButtonClicksCrsr213.Checked = True : RadioButtonClicksCrsr221.Checked = False : RadioButtonClicksCrsr222.Checked = False : RadioButtonClicksCrsr223.Checked = False : RadioButtonClicksCrsr200.Checked = False
                    Case "4" : RadioButtonClicksCrsr211.Checked = False : RadioButtonClicksCrsr212.Checked = False : RadioButtonClicksCrsr213.Checked = False : RadioButtonClicksCrsr221.Checked = True : RadioButtonClicksCrsr222.Checked = False : RadioButtonClicksCrsr223.Checked = False : RadioButtonClicksCrsr200.Checked = False
                    Case "5" : RadioButtonClicksCrsr211.Checked = False : RadioButtonClicksCrsr212.Checked = False : RadioButtonClicksCrsr213.Checked = False : RadioButtonClicksCrsr221.Checked = False : RadioButtonClicksCrsr222.Checked = True : RadioButtonClicksCrsr223.Checked = False : RadioButtonClicksCrsr200.Checked = False
                    Case "6" : RadioButtonClicksCrsr211.Checked = False : RadioButtonClicksCrsr212.Checked = False : RadioButtonClicksCrsr213.Checked = False : RadioButtonClicksCrsr221.Checked = False : RadioButtonClicksCrsr222.Checked = False : RadioButtonClicksCrsr223.Checked = True : RadioButtonClicksCrsr200.Checked = False
                    Case "7" : RadioButtonClicksCrsr211.Checked = False : RadioButtonClicksCrsr212.Checked = False : RadioButtonClicksCrsr213.Checked = False : RadioButtonClicksCrsr221.Checked = False : RadioButtonClicksCrsr222.Checked = False : RadioButtonClicksCrsr223.Checked = False : RadioButtonClicksCrsr200.Checked = True
                End Select
                ' This is the third character of txC, with the group digit 3 in the button names.
                Select Case txC.Substring(2, 1)
                    Case "1" : RadioButtonClicksCrsr311.Checked = True : RadioButtonClicksCrsr312.Checked = False : RadioButtonClicksCrsr313.Checked = False : RadioButtonClicksCrsr321.Checked = False : RadioButtonClicksCrsr322.Checked = False : RadioButtonClicksCrsr323.Checked = False : RadioButtonClicksCrsr300.Checked = False
                    Case "2" : RadioButtonClicksCrsr311.Checked = False : RadioButtonClicksCrsr312.Checked = True : RadioButtonClicksCrsr313.Checked = False : RadioButtonClicksCrsr321.Checked = False : RadioButtonClicksCrsr322.Checked = False : RadioButtonClicksCrsr323.Checked = False : RadioButtonClicksCrsr300.Checked = False
                    Case "3" : RadioButtonClicksCrsr311.Checked = False : RadioButtonClicksCrsr312.Checked = False : RadioButtonClicksCrsr313.Checked = True : RadioButtonClicksCrsr321.Checked = False : RadioButtonClicksCrsr322.Checked = False : RadioButtonClicksCrsr323.Checked = False : RadioButtonClicksCrsr300.Checked = False
                    Case "4" : RadioButtonClicksCrsr311.Checked = False : RadioButtonClicksCrsr312.Checked = False : RadioButtonClicksCrsr313.Checked = False : RadioButtonClicksCrsr321.Checked = True : RadioButtonClicksCrsr322.Checked = False : RadioButtonClicksCrsr323.Checked = False : RadioButtonClicksCrsr300.Checked = False
                    Case "5" : RadioButtonClicksCrsr311.Checked = False : RadioButtonClicksCrsr312.Checked = False : RadioButtonClicksCrsr313.Checked = False : RadioButtonClicksCrsr321.Checked = False : RadioButtonClicksCrsr322.Checked = True : RadioButtonClicksCrsr323.Checked = False : RadioButtonClicksCrsr300.Checked = False
                    Case "6" : RadioButtonClicksCrsr311.Checked = False : RadioButtonClicksCrsr312.Checked = False : RadioButtonClicksCrsr313.Checked = False : RadioButtonClicksCrsr321.Checked = False : RadioButtonClicksCrsr322.Checked = False : RadioButtonClicksCrsr323.Checked = True : RadioButtonClicksCrsr300.Checked = False
                    Case "7" : RadioButtonClicksCrsr311.Checked = False : RadioButtonClicksCrsr312.Checked = False : RadioButtonClicksCrsr313.Checked = False : RadioButtonClicksCrsr321.Checked = False : RadioButtonClicksCrsr322.Checked = False : RadioButtonClicksCrsr323.Checked = False : RadioButtonClicksCrsr300.Checked = True
                End Select
                ' This is the fourth character of txC, with the group digit 4 in the button names.
                Select Case txC.Substring(3, 1)
                    Case "1" : RadioButtonClicksCrsr411.Checked = True : RadioButtonClicksCrsr412.Checked = False : RadioButtonClicksCrsr413.Checked = False : RadioButtonClicksCrsr421.Checked = False : RadioButtonClicksCrsr422.Checked = False : RadioButtonClicksCrsr423.Checked = False : RadioButtonClicksCrsr400.Checked = False
                    Case "2" : RadioButtonClicksCrsr411.Checked = False : RadioButtonClicksCrsr412.Checked = True : RadioButtonClicksCrsr413.Checked = False : RadioButtonClicksCrsr421.Checked = False : RadioButtonClicksCrsr422.Checked = False : RadioButtonClicksCrsr423.Checked = False : RadioButtonClicksCrsr400.Checked = False
                    Case "3" : RadioButtonClicksCrsr411.Checked = False : RadioButtonClicksCrsr412.Checked = False : RadioButtonClicksCrsr413.Checked = True : RadioButtonClicksCrsr421.Checked = False : RadioButtonClicksCrsr422.Checked = False : RadioButtonClicksCrsr423.Checked = False : RadioButtonClicksCrsr400.Checked = False
                    Case "4" : RadioButtonClicksCrsr411.Checked = False : RadioButtonClicksCrsr412.Checked = False : RadioButtonClicksCrsr413.Checked = False : RadioButtonClicksCrsr421.Checked = True : RadioButtonClicksCrsr422.Checked = False : RadioButtonClicksCrsr423.Checked = False : RadioButtonClicksCrsr400.Checked = False
                    Case "5" : RadioButtonClicksCrsr411.Checked = False : RadioButtonClicksCrsr412.Checked = False : RadioButtonClicksCrsr413.Checked = False : RadioButtonClicksCrsr421.Checked = False : RadioButtonClicksCrsr422.Checked = True : RadioButtonClicksCrsr423.Checked = False : RadioButtonClicksCrsr400.Checked = False
                    Case "6" : RadioButtonClicksCrsr411.Checked = False : RadioButtonClicksCrsr412.Checked = False : RadioButtonClicksCrsr413.Checked = False : RadioButtonClicksCrsr421.Checked = False : RadioButtonClicksCrsr422.Checked = False : RadioButtonClicksCrsr423.Checked = True : RadioButtonClicksCrsr400.Checked = False
                    Case "7" : RadioButtonClicksCrsr411.Checked = False : RadioButtonClicksCrsr412.Checked = False : RadioButtonClicksCrsr413.Checked = False : RadioButtonClicksCrsr421.Checked = False : RadioButtonClicksCrsr422.Checked = False : RadioButtonClicksCrsr423.Checked = False : RadioButtonClicksCrsr400.Checked = True
                End Select
                ' This is the fifth character of txC, with the group digit 5 in the button names.
                Select Case txC.Substring(4, 1)
                    Case "1" : RadioButtonClicksCrsr511.Checked = True : RadioButtonClicksCrsr512.Checked = False : RadioButtonClicksCrsr513.Checked = False : RadioButtonClicksCrsr521.Checked = False : RadioButtonClicksCrsr522.Checked = False : RadioButtonClicksCrsr523.Checked = False : RadioButtonClicksCrsr500.Checked = False
                    Case "2" : RadioButtonClicksCrsr511.Checked = False : RadioButtonClicksCrsr512.Checked = True : RadioButtonClicksCrsr513.Checked = False : RadioButtonClicksCrsr521.Checked = False : RadioButtonClicksCrsr522.Checked = False : RadioButtonClicksCrsr523.Checked = False : RadioButtonClicksCrsr500.Checked = False
                    Case "3" : RadioButtonClicksCrsr511.Checked = False : RadioButtonClicksCrsr512.Checked = False : RadioButtonClicksCrsr513.Checked = True : RadioButtonClicksCrsr521.Checked = False : RadioButtonClicksCrsr522.Checked = False : RadioButtonClicksCrsr523.Checked = False : RadioButtonClicksCrsr500.Checked = False
                    Case "4" : RadioButtonClicksCrsr511.Checked = False : RadioButtonClicksCrsr512.Checked = False : RadioButtonClicksCrsr513.Checked = False : RadioButtonClicksCrsr521.Checked = True : RadioButtonClicksCrsr522.Checked = False : RadioButtonClicksCrsr523.Checked = False : RadioButtonClicksCrsr500.Checked = False
                    Case "5" : RadioButtonClicksCrsr511.Checked = False : RadioButtonClicksCrsr512.Checked = False : RadioButtonClicksCrsr513.Checked = False : RadioButtonClicksCrsr521.Checked = False : RadioButtonClicksCrsr522.Checked = True : RadioButtonClicksCrsr523.Checked = False : RadioButtonClicksCrsr500.Checked = False
                    Case "6" : RadioButtonClicksCrsr511.Checked = False : RadioButtonClicksCrsr512.Checked = False : RadioButtonClicksCrsr513.Checked = False : RadioButtonClicksCrsr521.Checked = False : RadioButtonClicksCrsr522.Checked = False : RadioButtonClicksCrsr523.Checked = True : RadioButtonClicksCrsr500.Checked = False
                    Case "7" : RadioButtonClicksCrsr511.Checked = False : RadioButtonClicksCrsr512.Checked = False : RadioButtonClicksCrsr513.Checked = False : RadioButtonClicksCrsr521.Checked = False : RadioButtonClicksCrsr522.Checked = False : RadioButtonClicksCrsr523.Checked = False : RadioButtonClicksCrsr500.Checked = True
                End Select
                ' This is the sixth and last group read from txC. Any further characters are
                ' ignored.
                Select Case txC.Substring(5, 1)
                    Case "1" : RadioButtonClicksCrsr611.Checked = True : RadioButtonClicksCrsr612.Checked = False : RadioButtonClicksCrsr613.Checked = False : RadioButtonClicksCrsr621.Checked = False : RadioButtonClicksCrsr622.Checked = False : RadioButtonClicksCrsr623.Checked = False : RadioButtonClicksCrsr600.Checked = False
                    Case "2" : RadioButtonClicksCrsr611.Checked = False : RadioButtonClicksCrsr612.Checked = True : RadioButtonClicksCrsr613.Checked = False : RadioButtonClicksCrsr621.Checked = False : RadioButtonClicksCrsr622.Checked = False : RadioButtonClicksCrsr623.Checked = False : RadioButtonClicksCrsr600.Checked = False
                    Case "3" : RadioButtonClicksCrsr611.Checked = False : RadioButtonClicksCrsr612.Checked = False : RadioButtonClicksCrsr613.Checked = True : RadioButtonClicksCrsr621.Checked = False : RadioButtonClicksCrsr622.Checked = False : RadioButtonClicksCrsr623.Checked = False : RadioButtonClicksCrsr600.Checked = False
                    Case "4" : RadioButtonClicksCrsr611.Checked = False : RadioButtonClicksCrsr612.Checked = False : RadioButtonClicksCrsr613.Checked = False : RadioButtonClicksCrsr621.Checked = True : RadioButtonClicksCrsr622.Checked = False : RadioButtonClicksCrsr623.Checked = False : RadioButtonClicksCrsr600.Checked = False
                    Case "5" : RadioButtonClicksCrsr611.Checked = False : RadioButtonClicksCrsr612.Checked = False : RadioButtonClicksCrsr613.Checked = False : RadioButtonClicksCrsr621.Checked = False : RadioButtonClicksCrsr622.Checked = True : RadioButtonClicksCrsr623.Checked = False : RadioButtonClicksCrsr600.Checked = False
                    Case "6" : RadioButtonClicksCrsr611.Checked = False : RadioButtonClicksCrsr612.Checked = False : RadioButtonClicksCrsr613.Checked = False : RadioButtonClicksCrsr621.Checked = False : RadioButtonClicksCrsr622.Checked = False : RadioButtonClicksCrsr623.Checked = True : RadioButtonClicksCrsr600.Checked = False
                    Case "7" : RadioButtonClicksCrsr611.Checked = False : RadioButtonClicksCrsr612.Checked = False : RadioButtonClicksCrsr613.Checked = False : RadioButtonClicksCrsr621.Checked = False : RadioButtonClicksCrsr622.Checked = False : RadioButtonClicksCrsr623.Checked = False : RadioButtonClicksCrsr600.Checked = True

                End Select
                '
                CursorClockWorkSW = CBool(str(73))
                ' CursorNZworkSW keeps the raw text and uses the same four codes as the area
                ' setting. CursorClockWorkSW above, like AreaClockWorkSW, is only stored here, and
                ' CursorClockWorkDisp runs near the end.
                CursorNZworkSW = CStr(str(74))
                ' This follows the same rule as the area setting: only the matching button is set,
                ' and an unknown code changes no button.
                Select Case CursorNZworkSW
                    Case "ZZ" : RadioButtonCursorNZworkZZ.Checked = True
                    Case "NR" : RadioButtonCursorNZworkNR.Checked = True
                    Case "NN" : RadioButtonCursorNZworkNN.Checked = True
                    Case "ZR" : RadioButtonCursorNZworkZR.Checked = True
                End Select
                ' Same mapping as the area road: False selects one-way and True selects zig-zag.
                Select Case CBool(str(75))
                    Case False
                        RadioButton_CursorRoadOneWay.Checked = True : RadioButton_CursorRoadZigZag.Checked = False

                    Case True
                        RadioButton_CursorRoadOneWay.Checked = False : RadioButton_CursorRoadZigZag.Checked = True
                End Select
                ' The second area's size controls, like the first pair, take Integers and keep no
                ' field in this method.
                NumericUpDown_Area2Tate.Value = CInt(str(76))
                NumericUpDown_Area2Yoko.Value = CInt(str(77))

                '
                CheckBox_AreaModeSW.Checked = CBool(str(78))
                ' The text is compared unchanged, so "01" or " 1" match no case even though they
                ' read as the number 1.
                Select Case CStr(str(79))
                    ' The transmission code is compared as text. Only 1, 2, 4 and 8 select a
                    ' button.
                    Case "1" : RadioButtonTransmission1.Checked = True : RadioButtonTransmission2.Checked = False : RadioButtonTransmission4.Checked = False : RadioButtonTransmission8.Checked = False
                    Case "2" : RadioButtonTransmission1.Checked = False : RadioButtonTransmission2.Checked = True : RadioButtonTransmission4.Checked = False : RadioButtonTransmission8.Checked = False
                    Case "4" : RadioButtonTransmission1.Checked = False : RadioButtonTransmission2.Checked = False : RadioButtonTransmission4.Checked = True : RadioButtonTransmission8.Checked = False
                    Case "8" : RadioButtonTransmission1.Checked = False : RadioButtonTransmission2.Checked = False : RadioButtonTransmission4.Checked = False : RadioButtonTransmission8.Checked = True
                End Select
                ' The speedmeter colour is only stored here. No sample in this method is painted
                ' with it.
                UFOsSpeedmeterColor = Color.FromArgb(CInt(str(80)))
                '
                AfterScanerSW = CStr(str(81))
                '
                Select Case AfterScanerSW
                    ' The scanner's next step accepts only C and A, while the area's next step
                    ' above accepts C, S and N. The two slots are separate and are never checked
                    ' against each other.
                    Case "C" : RadioButtonScannerNext_UFOcursor.Checked = True : RadioButtonScannerNext_AreaSelect.Checked = False
                    Case "A" : RadioButtonScannerNext_UFOcursor.Checked = False : RadioButtonScannerNext_AreaSelect.Checked = True
                End Select
                CheckBoxCarpetSpeedMeter.Checked = CBool(str(82))
                ' The carpet speedmeter label below is painted with this colour at the carpet
                ' opacity, opacity3.
                CarpetSpeedmeterColor = Color.FromArgb(CInt(str(83)))
                '
                LabelCarpetSpeedmeter.ForeColor = Color.FromArgb(CInt(opacity3 * 2.55), CInt(CarpetSpeedmeterColor.R), CInt(CarpetSpeedmeterColor.G), CInt(CarpetSpeedmeterColor.B))
                ' Cleared first so the rows built from str(84) replace the rows already in the
                ' table instead of adding to them.
                dtTblCSP.Rows.Clear()
                ' Slot 84 holds whole numbers separated by commas. Each number becomes one row of
                ' dtTblCSP whose only True cell is at that column index.
                Dim csp As String = CStr(str(84))
                ' pos holds the index of the next comma from oldPos, or -1 once no comma is left.
                Dim pos As Integer = 0
                ' cnt counts the values stored so far and doubles as the index of the next slot in
                ' aryCspNo.
                Dim cnt As Integer = 0    'カウンタ   【次】は CNT の　N
                ' aCSP holds the value just parsed, before it is stored in the array.
                Dim aCSP As Integer = 0
                ' The array starts empty, so when slot 84 is empty its Length stays 0 and the row
                ' loop below does not run.
                Dim aryCspNo() As Integer = {}

                ' Splits str(84) on commas into aryCspNo. Assigning pos to oldPos makes the Next
                ' step resume one past the comma. For "3,7,12" it takes "3" from index 0, then "7"
                ' from index 2, then finds no comma from index 4 and takes the rest, "12", giving
                ' {3, 7, 12}. A lone "5" has no comma, so the whole string is the single value. An
                ' empty string runs no pass, leaves aryCspNo empty, and the table below gets no
                ' rows.
                For oldPos As Integer = 0 To csp.Length - 1
                    ' IndexOf searches from oldPos onward, so each pass finds the first comma
                    ' after the value being read.
                    pos = csp.IndexOf(",", oldPos)
                    ' No comma is left, so the rest of the string is the last value.
                    If pos = -1 Then
                        ' cnt still at 0 means no comma was ever found, so the whole text is the
                        ' only value. oldPos is also 0 in that case, so both branches would take
                        ' the same text.
                        If cnt = 0 Then
                            aCSP = CInt(csp.Substring(0, csp.Length))                '　データは１項目
                        Else
                            ' With "3,7,12" this branch runs with oldPos 4 and takes 6 − 4 = 2
                            ' characters, which gives "12".
                            aCSP = CInt(csp.Substring(oldPos, csp.Length - oldPos))  '値    　　 データは２項目以上ある。
                        End If
                        ' The array grows by one slot for each value, and cnt is the index of the
                        ' value being stored.
                        ReDim Preserve aryCspNo(cnt)
                        aryCspNo(cnt) = aCSP
                        ' Exit For ends the parse as soon as the last value is stored, so the loop
                        ' never reads past the end of the string.
                        Exit For
                    Else
                        ' Two adjacent commas give an empty item, and CInt of an empty string
                        ' throws InvalidCastException.
                        aCSP = CInt(csp.Substring(oldPos, pos - oldPos))      '値
                        ReDim Preserve aryCspNo(cnt)
                        aryCspNo(cnt) = aCSP
                        ' cnt advances only in this branch, because the no-comma branch ends the
                        ' loop right after storing its value.
                        cnt += 1
                    End If
                    ' A trailing comma, as in "3,", stores no empty value. After "3" is stored,
                    ' the For step moves oldPos to 2, past the end, and the loop stops with the
                    ' single value 3.
                    oldPos = pos
                Next
                '
                For CNTdtTblCSP As Integer = 0 To aryCspNo.Length - 1
                    ' Negative values are skipped and produce no row, so "-1" alone leaves the
                    ' table empty.
                    If aryCspNo(CNTdtTblCSP) >= 0 Then
                        ' NewRow gives a row with the table's columns but does not add it to the
                        ' table. Rows.Add below does that.
                        dtRowCSP = dtTblCSP.NewRow()
                        ' Every column of the new row is set, True at one index and False
                        ' everywhere else. With five columns and the value 2 the row reads False,
                        ' False, True, False, False. A value at or above the column count still
                        ' adds a row, with every cell False.
                        For countRow As Integer = 0 To dtTblCSP.Columns.Count - 1
                            If countRow = aryCspNo(CNTdtTblCSP) Then
                                dtRowCSP.Item(countRow) = True
                            Else
                                dtRowCSP.Item(countRow) = False
                            End If
                        Next
                        ' Rows are added in the order of the list, so "3,7,12" gives three rows in
                        ' that order.
                        dtTblCSP.Rows.Add(dtRowCSP)
                    End If
                Next
                ' Runs only after dtTblCSP has been rebuilt, so it works on the reset rows.
                DGV_RowsProcess()
                '
                RadiobuttonsColoringForClick()

                CheckBoxCyclePatternSW.Checked = CBool(str(85))
                '
                MacroColor = Color.FromArgb(CInt(str(86)))
                ' opacity6 sets the alpha of both the background and the text of LabelMacroSample
                ' further down.
                opacity6 = CInt(str(87))
                MacroForeColor = Color.FromArgb(CInt(str(88)))
                ' MacroLineColor is only stored here. No sample in this method is painted with it.
                MacroLineColor = Color.FromArgb(CInt(str(89)))
                ' The CInt result is widened to Decimal for the control and must lie within its
                ' range.
                NumericUpDownMacroLineWidth.Value = CInt(str(90))
                ' The text is parsed as a Double under the current culture, as described for slot
                ' 21, and then turned into a Decimal for the control. No field receives this value
                ' here.
                NumericUpDown_MacroSlower.Value = CDec(CDbl(str(91)))
                CheckBoxMacroNumberingSW.Checked = CBool(str(92))
                CheckBoxMacroWarpSW.Checked = CBool(str(93))
                ' txM needs at least four characters. A shorter string makes a Substring below
                ' throw after the earlier macro groups have changed.
                txM = CStr(str(94))
                ' txM has four groups, each taking 1–6, and none has a …00 button. Characters
                ' after the fourth are not read.
                Select Case txM.Substring(0, 1)
                    ' Each macro group maps codes 1–3 to …11–…13 and codes 4–6 to …21–…23. Code 7,
                    ' which the area and cursor groups accept, leaves a macro group unchanged.
                    ' Worked example: txM "1642" checks Macro111, Macro223, Macro321 and Macro212.
                    Case "1" : RadioButtonClicksMacro111.Checked = True : RadioButtonClicksMacro112.Checked = False : RadioButtonClicksMacro113.Checked = False : RadioButtonClicksMacro121.Checked = False : RadioButtonClicksMacro122.Checked = False : RadioButtonClicksMacro123.Checked = False
                    Case "2" : RadioButtonClicksMacro111.Checked = False : RadioButtonClicksMacro112.Checked = True : RadioButtonClicksMacro113.Checked = False : RadioButtonClicksMacro121.Checked = False : RadioButtonClicksMacro122.Checked = False : RadioButtonClicksMacro123.Checked = False
                    Case "3" : RadioButtonClicksMacro111.Checked = False : RadioButtonClicksMacro112.Checked = False : RadioButtonClicksMacro113.Checked = True : RadioButtonClicksMacro121.Checked = False : RadioButtonClicksMacro122.Checked = False : RadioButtonClicksMacro123.Checked = False
                    Case "4" : RadioButtonClicksMacro111.Checked = False : RadioButtonClicksMacro112.Checked = False : RadioButtonClicksMacro113.Checked = False : RadioButtonClicksMacro121.Checked = True : RadioButtonClicksMacro122.Checked = False : RadioButtonClicksMacro123.Checked = False
                    Case "5" : RadioButtonClicksMacro111.Checked = False : RadioButtonClicksMacro112.Checked = False : RadioButtonClicksMacro113.Checked = False : RadioButtonClicksMacro121.Checked = False : RadioButtonClicksMacro122.Checked = True : RadioButtonClicksMacro123.Checked = False
                    Case "6" : RadioButtonClicksMacro111.Checked = False : RadioButtonClicksMacro112.Checked = False : RadioButtonClicksMacro113.Checked = False : RadioButtonClicksMacro121.Checked = False : RadioButtonClicksMacro122.Checked = False : RadioButtonClicksMacro123.Checked = True
                End Select
                ' This is the second character of txM, with the group digit 2 in the button names.
                Select Case txM.Substring(1, 1)
                    Case "1" : RadioButtonClicksMacro211.Checked = True : RadioButtonClicksMacro212.Checked = False : RadioButtonClicksMacro213.Checked = False : RadioButtonClicksMacro221.Checked = False : RadioButtonClicksMacro222.Checked = False : RadioButtonClicksMacro223.Checked = False
                    Case "2" : RadioButtonClicksMacro211.Checked = False : RadioButtonClicksMacro212.Checked = True : RadioButtonClicksMacro213.Checked = False : RadioButtonClicksMacro221.Checked = False : RadioButtonClicksMacro222.Checked = False : RadioButtonClicksMacro223.Checked = False
                    Case "3" : RadioButtonClicksMacro211.Checked = False : RadioButtonClicksMacro212.Checked = False : RadioButtonClicksMacro213.Checked = True : RadioButtonClicksMacro221.Checked = False : RadioButtonClicksMacro222.Checked = False : RadioButtonClicksMacro223.Checked = False
                    Case "4" : RadioButtonClicksMacro211.Checked = False : RadioButtonClicksMacro212.Checked = False : RadioButtonClicksMacro213.Checked = False : RadioButtonClicksMacro221.Checked = True : RadioButtonClicksMacro222.Checked = False : RadioButtonClicksMacro223.Checked = False
                    Case "5" : RadioButtonClicksMacro211.Checked = False : RadioButtonClicksMacro212.Checked = False : RadioButtonClicksMacro213.Checked = False : RadioButtonClicksMacro221.Checked = False : RadioButtonClicksMacro222.Checked = True : RadioButtonClicksMacro223.Checked = False
                    Case "6" : RadioButtonClicksMacro211.Checked = False : RadioButtonClicksMacro212.Checked = False : RadioButtonClicksMacro213.Checked = False : RadioButtonClicksMacro221.Checked = False : RadioButtonClicksMacro222.Checked = False : RadioButtonClicksMacro223.Checked = True
                End Select
                ' This is the third character of txM, with the group digit 3 in the button names.
                Select Case txM.Substring(2, 1)
                    Case "1" : RadioButtonClicksMacro311.Checked = True : RadioButtonClicksMacro312.Checked = False : RadioButtonClicksMacro313.Checked = False : RadioButtonClicksMacro321.Checked = False : RadioButtonClicksMacro322.Checked = False : RadioButtonClicksMacro323.Checked = False
                    Case "2" : RadioButtonClicksMacro311.Checked = False : RadioButtonClicksMacro312.Checked = True : RadioButtonClicksMacro313.Checked = False : RadioButtonClicksMacro321.Checked = False : RadioButtonClicksMacro322.Checked = False : RadioButtonClicksMacro323.Checked = False
                    Case "3" : RadioButtonClicksMacro311.Checked = False : RadioButtonClicksMacro312.Checked = False : RadioButtonClicksMacro313.Checked = True : RadioButtonClicksMacro321.Checked = False : RadioButtonClicksMacro322.Checked = False : RadioButtonClicksMacro323.Checked = False
                    Case "4" : RadioButtonClicksMacro311.Checked = False : RadioButtonClicksMacro312.Checked = False : RadioButtonClicksMacro313.Checked = False : RadioButtonClicksMacro321.Checked = True : RadioButtonClicksMacro322.Checked = False : RadioButtonClicksMacro323.Checked = False
                    Case "5" : RadioButtonClicksMacro311.Checked = False : RadioButtonClicksMacro312.Checked = False : RadioButtonClicksMacro313.Checked = False : RadioButtonClicksMacro321.Checked = False : RadioButtonClicksMacro322.Checked = True : RadioButtonClicksMacro323.Checked = False
                    Case "6" : RadioButtonClicksMacro311.Checked = False : RadioButtonClicksMacro312.Checked = False : RadioButtonClicksMacro313.Checked = False : RadioButtonClicksMacro321.Checked = False : RadioButtonClicksMacro322.Checked = False : RadioButtonClicksMacro323.Checked = True
                End Select
                ' This is the fourth and last group read from txM.
                Select Case txM.Substring(3, 1)
                    Case "1" : RadioButtonClicksMacro411.Checked = True : RadioButtonClicksMacro412.Checked = False : RadioButtonClicksMacro413.Checked = False : RadioButtonClicksMacro421.Checked = False : RadioButtonClicksMacro422.Checked = False : RadioButtonClicksMacro423.Checked = False
                    Case "2" : RadioButtonClicksMacro411.Checked = False : RadioButtonClicksMacro412.Checked = True : RadioButtonClicksMacro413.Checked = False : RadioButtonClicksMacro421.Checked = False : RadioButtonClicksMacro422.Checked = False : RadioButtonClicksMacro423.Checked = False
                    Case "3" : RadioButtonClicksMacro411.Checked = False : RadioButtonClicksMacro412.Checked = False : RadioButtonClicksMacro413.Checked = True : RadioButtonClicksMacro421.Checked = False : RadioButtonClicksMacro422.Checked = False : RadioButtonClicksMacro423.Checked = False
                    Case "4" : RadioButtonClicksMacro411.Checked = False : RadioButtonClicksMacro412.Checked = False : RadioButtonClicksMacro413.Checked = False : RadioButtonClicksMacro421.Checked = True : RadioButtonClicksMacro422.Checked = False : RadioButtonClicksMacro423.Checked = False
                    Case "5" : RadioButtonClicksMacro411.Checked = False : RadioButtonClicksMacro412.Checked = False : RadioButtonClicksMacro413.Checked = False : RadioButtonClicksMacro421.Checked = False : RadioButtonClicksMacro422.Checked = True : RadioButtonClicksMacro423.Checked = False
                    Case "6" : RadioButtonClicksMacro411.Checked = False : RadioButtonClicksMacro412.Checked = False : RadioButtonClicksMacro413.Checked = False : RadioButtonClicksMacro421.Checked = False : RadioButtonClicksMacro422.Checked = False : RadioButtonClicksMacro423.Checked = True
                End Select

                CheckBoxSoundMacro.Checked = CBool(str(96))
                '
                NumericUpDownMacroCharPts.Value = CDec(CDbl(str(97)))
                '
                Select Case CStr(str(98))
                    ' The area message corner codes are TL, BL, TR and BR. Any other code leaves
                    ' all four buttons unchanged.
                    Case "TL" : RadioButtonAreaMsgTL.Checked = True : RadioButtonAreaMsgBL.Checked = False : RadioButtonAreaMsgTR.Checked = False : RadioButtonAreaMsgBR.Checked = False
                    Case "BL" : RadioButtonAreaMsgTL.Checked = False : RadioButtonAreaMsgBL.Checked = True : RadioButtonAreaMsgTR.Checked = False : RadioButtonAreaMsgBR.Checked = False
                    Case "TR" : RadioButtonAreaMsgTL.Checked = False : RadioButtonAreaMsgBL.Checked = False : RadioButtonAreaMsgTR.Checked = True : RadioButtonAreaMsgBR.Checked = False
                    Case "BR" : RadioButtonAreaMsgTL.Checked = False : RadioButtonAreaMsgBL.Checked = False : RadioButtonAreaMsgTR.Checked = False : RadioButtonAreaMsgBR.Checked = True
                End Select
                CheckBoxCarpetMessageDisp.Checked = CBool(str(100))
                ' CarpetMessageColor is stored here and painted onto LabelCarpetMessage after the
                ' last slot, at opacity3 like the carpet speedmeter label.
                CarpetMessageColor = Color.FromArgb(CInt(str(101)))
                CheckBoxSoundArea.Checked = CBool(str(102))
                CheckBox_SelectedAreaSW.Checked = CBool(str(103))
                CheckBox_MovingLimitCarpet.Checked = CBool(str(104))
                ' ClickDepth2 follows the field-then-control order. A value outside the control's
                ' range therefore changes the field but not the control.
                ClickDepth2 = CInt(str(105))
                NumericUpDown_ClickDepth2.Value = CDec(ClickDepth2)
                CheckBox_ClickMouseUP.Checked = CBool(str(106))
                ' This is the last slot applied. Everything after it works only from fields and
                ' controls already set above.
                CheckBoxPrecisionTimer.Checked = CBool(str(107))

                'ラベルの再描写が要る:setting   FormName.LabelName.ForeColor = Color.FromArgb(value, R, G, B) 
                LabelCarpetMessage.ForeColor = Color.FromArgb(CInt(opacity3 * 2.55), CInt(CarpetMessageColor.R), CInt(CarpetMessageColor.G), CInt(CarpetMessageColor.B))
                'テキストボックス

                Label_miliSec.Text = (miliSec / 1000).ToString("0.000")
                ' Label_miliSec above and this label show the same interval in seconds, so 500
                ' shows as 0.500.
                Label_miliSec2.Text = (miliSec / 1000).ToString("0.000")
                ' The slowed intervals are shown in seconds to three places. miliSec 500 with
                ' LineSlower 1.5 gives 0.750.
                Label_miliSecAreaLine.Text = (miliSec * LineSlower / 1000).ToString("0.000")
                ' ToString("0.000") uses the current culture's decimal separator, so under a
                ' culture with a comma the labels read 0,500 instead of 0.500.
                Label_miliSecAreaCarpet.Text = (miliSec * BrinkSlower / 1000).ToString("0.000")
                Label_miliSecUFO.Text = (miliSec * UFOSlower / 1000).ToString("0.000")
                ' MacroSlower is not assigned from the file in this method. str(91) goes only to
                ' NumericUpDown_MacroSlower, above.
                Label_miliSecMacro.Text = (miliSec * MacroSlower / 1000).ToString("0.000")
                'ScrollBar
                HScrollBar_miliSec.Value = CInt((60000 / miliSec) - 10)   'デフォルトで　小数点表示なのだが CInt＝小数点を返したから-だったんだ。

                ' The scroll bar above holds 60000 / miliSec - 10, so 500 ms gives 110. The track
                ' bar holds its mirror, 240 - 110 = 130, so the two move in opposite directions. A
                ' miliSec of 0 makes the quotient infinite and CInt throws. A result outside
                ' either control's Minimum..Maximum throws ArgumentOutOfRangeException.
                TrackBar_miliSec.Value = 240 - HScrollBar_miliSec.Value

                Label_nanoSec.Text = nanoSec.ToString
                ' nanoSec 40 shows as 40 on Label_nanoSec above and as 0.040 here.
                Label_nanoSec2.Text = (nanoSec / 1000).ToString("0.000")
                ' nanoSec 40 with ScannerSlower 2 gives 40 × 2 / 1000, shown as 0.080.
                Label_nanoSecScanner.Text = (nanoSec * ScannerSlower / 1000).ToString("0.000")
                ' nanoSec 40 gives 1000 / 40 = 25. A nanoSec of 0 makes the quotient infinite and
                ' CInt throws.
                HScrollBar_nanoSec.Value = CInt(1000 / nanoSec)

                Label_idouRyou.Text = idouRyou.ToString
                ' CInt of an Integer changes nothing here. idouRyou must lie within the scroll
                ' bar's range.
                HScrollBar_idouRyou.Value = CInt(idouRyou)
                ' speed and through are Integers widened to Decimal. Out-of-range values throw
                ' here, after nearly every other control has already been reset.
                NumericUpDown_speed.Value = speed
                NumericUpDown_through.Value = through
                '
                HScrollBar_Opacity1.Value = opacity1 : HScrollBar_Opacity2.Value = opacity2 : HScrollBar_Opacity3.Value = opacity3 : HScrollBar_Opacity4.Value = opacity4 : HScrollBar_Opacity5.Value = opacity5 : HScrollBar_Opacity6.Value = opacity6
                '
                Label_Opacity1.Text = opacity1.ToString : Label_Opacity2.Text = opacity2.ToString : Label_Opacity3.Text = opacity3.ToString : Label_Opacity4.Text = opacity4.ToString : Label_Opacity5.Text = opacity5.ToString : Label_Opacity6.Text = opacity6.ToString

                '文字列を取り込む
                Label_ControlDoubleClick.Text = (SystemInformation.DoubleClickTime / 1000).ToString("0.000")


                'サンプル表示を初期化
                LabelCursorSample.BackColor = Color.FromArgb(CInt(opacity4 * 2.55), CInt(CursorColor.R), CInt(CursorColor.G), CInt(CursorColor.B))
                ' Opacity is a 0–100 percentage scaled to alpha 0–255: 80 * 2.55 = 204, and 100
                ' gives 255. Above 100 the alpha passes 255 and FromArgb throws ArgumentException.
                ' The cursor colour is drawn at opacity4 on the labels but at opacity1 on this
                ' button, the same opacity as the normal UFO sample.
                ButtonUFOsSampleSelect.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CInt(CursorColor.R), CInt(CursorColor.G), CInt(CursorColor.B))
                ' Both cursor move samples, like LabelCursorSample, use opacity4 with the R, G and
                ' B of the cursor colour.
                LabelMovCsrSmpl.BackColor = Color.FromArgb(CInt(opacity4 * 2.55), CInt(CursorColor.R), CInt(CursorColor.G), CInt(CursorColor.B))
                LabelScannerCursorMoveSample.BackColor = Color.FromArgb((CInt(opacity4 * 2.55)), CInt(CursorColor.R), CInt(CursorColor.G), CInt(CursorColor.B))
                '
                LabelCarpetSample.BackColor = Color.FromArgb(CInt(opacity3 * 2.55), CInt(CarpetColor.R), CInt(CarpetColor.G), CInt(CarpetColor.B))
                ' The macro sample uses opacity6 for its background here and for its text below.
                LabelMacroSample.BackColor = Color.FromArgb(CInt(opacity6 * 2.55), CInt(MacroColor.R), CInt(MacroColor.G), CInt(MacroColor.B))
                ' The area fill uses opacity2 alone. The line sample just below uses the mean of
                ' opacity2 and opacity5, so 60 and 100 give 80 and an alpha of 204.
                LabelAreaSample.BackColor = Color.FromArgb(CInt(opacity2 * 2.55), CInt(AreaColor.R), CInt(AreaColor.G), CInt(AreaColor.B))
                ' The normal UFO button and the size panel use the same UFOsColor at opacity1, so
                ' they show the same colour.
                ButtonUFOsSampleNormal.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CInt(UFOsColor.R), CInt(UFOsColor.G), CInt(UFOsColor.B))
                PanelUFOsizeSample.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CInt(UFOsColor.R), CInt(UFOsColor.G), CInt(UFOsColor.B))
                '
                LabelAreaLineSample.BackColor = Color.FromArgb(CInt((opacity2 + opacity5) / 2 * 2.55), CInt(AreaLineColor.R), CInt(AreaLineColor.G), CInt(AreaLineColor.B))      '個別の前景色だった。

                ' The text colours are rebuilt the same way as the backgrounds: the opacity times
                ' 2.55 as alpha, and R, G and B from the stored colour.
                LabelCursorSample.ForeColor = Color.FromArgb(CInt(opacity4 * 2.55), CInt(CursorForeColor.R), CInt(CursorForeColor.G), CInt(CursorForeColor.B))
                LabelMacroSample.ForeColor = Color.FromArgb(CInt(opacity6 * 2.55), CInt(MacroForeColor.R), CInt(MacroForeColor.G), CInt(MacroForeColor.B))
                ButtonUFOsSampleSelect.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CInt(CursorForeColor.R), CInt(CursorForeColor.G), CInt(CursorForeColor.B))
                ButtonUFOsSampleNormal.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CInt(UFOsForeColor.R), CInt(UFOsForeColor.G), CInt(UFOsForeColor.B))
                ' These two calls come after every colour, opacity and UFOsize assignment, so they
                ' see the reset values.
                UFOsizeCompute()
                CursorSampleSize()

                'エリアモードの定速表示を処理。
                AreaClockWorkDisp()
                'ZZかNRかRNかRRか表示。
                AreaNZworkDisp()
                'UFOcursorの定速表示 AreaClockWorkDisp
                CursorClockWorkDisp()
                'UFOcursorのZZかNRか表示。
                CursorNZworkDisp()
                '
                Label_DisplayXY.Text = "参考：このPC" & vbCrLf & "横(X)=" & Screen.PrimaryScreen.Bounds.Width & "pixel" & vbCrLf & "縦(Y)=" & Screen.PrimaryScreen.Bounds.Height & "pixel"
                'メトロノームサンプルの表示 Timer1関連
                '
                Tempo = CInt((60 / miliSec) * 1000)
                ' Tempo is beats per minute, with miliSec as the beat interval: 500 gives 60 / 500
                ' * 1000 = 120.
                Label_MetroTempo.Text = CStr(Tempo) & "拍"
                'フィルムサンプルの表示 Timer2関連
                Frames = CInt((1000 / nanoSec))
                ' Frames is 1000 / nanoSec, so 40 gives 25.
                Label_filmFrames.Text = CStr(Frames) & "ｺﾏ"
                'カーペットの再計算。
                CarpetWHsample()

                'サンプル長さを計算
                LabelLengthSample.Text = ""    '　今のところは、これでOK。
                ' The fixed height of 10 lets the empty label read as a bar whose width is
                ' idouRyou pixels.
                LabelLengthSample.Height = 10  '"     スライダに見えなくもない。
                ' Width is set from idouRyou directly, so 120 gives a bar 120 pixels wide.
                LabelLengthSample.Width = idouRyou
                ' SampleEnd lies idouRyou pixels to the right of SampleBegin at the same height. A
                ' start of (20, 50) with idouRyou 120 gives (140, 50).
                SampleEnd.X = CInt(SampleBegin.X + idouRyou)
                SampleEnd.Y = CInt(SampleBegin.Y)

                'UFOsサイズのサンプル初期化
                PanelUFOsizeSample.Width = UFOsize
                ' The size sample is square, with UFOsize on each side.
                PanelUFOsizeSample.Height = UFOsize
                ' Each volume must lie within its track bar's range.
                TrackBar_perca.Value = CInt((percaVol).ToString)
                ' Converting to text and back with CInt returns the same Integer, so each track
                ' bar takes the volume as read. Each volume must still lie within its track bar's
                ' range.
                TrackBar_perco.Value = CInt((percoVol).ToString)
                TrackBar_organ.Value = CInt((organVol).ToString)
                ' This runs after the panel's width and height have both been set from UFOsize.
                UFOsizeSampleDisp()
                'サウンドイニシャライズ
                SoundInitializerPercKA()
                ' The three sound initialisers run only after the three volume track bars have
                ' been set.
                SoundInitializerPercKO()
                SoundInitializerOrgan()
                'Formを正常に表示する。
                TabControl1.SelectedIndex = 0
                ' TabControl1 is moved to its first tab just above, and the timers are set only
                ' while that tab is selected.
                If TabControl1.SelectedIndex = 0 Then
                    ' Interval must be at least 1. A miliSec of 0 or less throws
                    ' ArgumentOutOfRangeException.
                    Timer1_miliSec.Interval = miliSec
                    ' Both Timer1 intervals take the same miliSec, so the two keep the same
                    ' period.
                    Timer1_miliSecDX.Interval = miliSec        'Tempoを変更と共に更新
                    ' This runs after both intervals are set, so it works with the reset miliSec.
                    Timer1_SelectedStart()
                    ' Timer2 runs at a fixed 15 ms, whatever the value of nanoSec.
                    Timer2_nanoSec.Interval = 15
                    ' Start on a timer that is already running keeps it running, so this line
                    ' works whether or not Timer2 was started before the reset.
                    Timer2_nanoSec.Start()
                End If
                '２点目のshowしたフォームにユーザーの編集する値を確定する文面を書き入れる。
                UFOhelpTextProc()
                '
                MessageBox.Show("ほとんどの項目を、インストール時の設定に戻しました。" & vbCrLf & vbCrLf &
                                "この変更は、通常の変更途中の状況と同じく、最終的には" & vbCrLf &
                                "設定画面の下でＯＫを押さない限り、反映されません。" & vbCrLf & vbCrLf &
                                "設定画面でＯＫを押す前に、全体を確認してください。", "ＵＦＯカーソル・設定初期化の完了通知", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Select

    End Sub


End Class
