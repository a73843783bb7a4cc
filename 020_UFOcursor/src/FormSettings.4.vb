' Validates the settings dialog's choices when OK is pressed, and accepts them only if every check
' passes. Button_OK_Click calls OKcheckProc, which turns each click-method radio group into a
' one-digit code and rejects repeated codes, first for six area groups, then six cursor groups,
' then four macro groups. When CheckBoxCyclePatternSW is on, it also checks that DataGridViewCSP
' has the required checked cells. On the first failure it switches TabControl1 to the tab at
' fault, shows a warning and returns with the flag still False. Only a full pass lets OKcloseProc
' run and the form close, and the accepted codes stay in txA, txC and txM.
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Nothing runs while Initialized is False. OKcheckProc must set OKsw before OKcloseProc runs,
    ''' so nothing is committed and the dialog stays open when validation fails.
    ''' </summary>
    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        If Not Initialized Then Return
        '''クリック方法チェック １）該当の設定クラスクリック方法が全てのクリック方法で存在する－＞後続の該当設定クラスクリック方法がすべて無いことを確認する

        '全ての入力チェック
        Dim OKsw As Boolean = False
        ' OKsw starts False and is passed ByRef. OKcheckProc sets it True only at its last line,
        ' so any early Return inside it leaves the flag False.
        OKcheckProc(OKsw)
        If Not OKsw Then Return
        OKcloseProc()

        ' UserSelectedExit records that the window is closing through OK.
        UserSelectedExit = True
        ''メインメニューへ戻る
        Me.Close()
        Me.Dispose()
        ' The Restart text is written to Form1's label only after this dialog has been closed and
        ' disposed.
        Form1.Label_Restart.Text = "Restart"

    End Sub

    ''' <summary>
    ''' sw is the result flag. The sections run in the fixed order area, cursor, macro, cycle
    ''' pattern, and each failing section returns at once, so the user only sees the first problem
    ''' found.
    ''' </summary>
    Private Sub OKcheckProc(ByRef sw As Boolean)
        If Not Initialized Then Return
        Dim sw1 As Boolean = False
        ' txA is cleared first, so a failed area check leaves it empty. txC and txM are cleared
        ' only when their own sections are reached, so an earlier failure leaves their previous
        ' contents in place.
        txA = ""
        ' Index 0 is unused so that indexes 1 to 6 match the group numbers. Every entry starts as
        ' "", so a group with no checked button adds no code.
        Dim ClckA(6) As String '' (0) No Use 
        Dim Mn As Integer
        Dim Cn As Integer
        For Mn = 0 To ClckA.Length - 1
            ClckA(Mn) = ""
        Next

        '''全ての入力チェック
        Select Case True
            ' Select Case True takes the first Case whose expression is True, so the first checked
            ' button in a group decides its code. Group 1 offers codes 1 to 6 only, with no "7".
            Case RadioButtonClicksArea111.Checked : ClckA(1) = "1"
            Case RadioButtonClicksArea112.Checked : ClckA(1) = "2"
            Case RadioButtonClicksArea113.Checked : ClckA(1) = "3"
            Case RadioButtonDummyArea121.Checked : ClckA(1) = "4"
            Case RadioButtonDummyArea122.Checked : ClckA(1) = "5"
            Case RadioButtonDummyArea123.Checked : ClckA(1) = "6"
        End Select

        Select Case True
            ' Groups 2 to 6 have an extra button ending in 00 that maps to "7". The duplicate test
            ' below skips that code, so several groups may share it.
            Case RadioButtonClicksArea211.Checked : ClckA(2) = "1"
            Case RadioButtonClicksArea212.Checked : ClckA(2) = "2"
            Case RadioButtonClicksArea213.Checked : ClckA(2) = "3"
            Case RadioButtonClicksArea221.Checked : ClckA(2) = "4"
            Case RadioButtonClicksArea222.Checked : ClckA(2) = "5"
            Case RadioButtonClicksArea223.Checked : ClckA(2) = "6"
            Case RadioButtonClicksArea200.Checked : ClckA(2) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksArea311.Checked : ClckA(3) = "1"
            Case RadioButtonClicksArea312.Checked : ClckA(3) = "2"
            Case RadioButtonClicksArea313.Checked : ClckA(3) = "3"
            Case RadioButtonClicksArea321.Checked : ClckA(3) = "4"
            Case RadioButtonClicksArea322.Checked : ClckA(3) = "5"
            Case RadioButtonClicksArea323.Checked : ClckA(3) = "6"
            Case RadioButtonClicksArea300.Checked : ClckA(3) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksArea411.Checked : ClckA(4) = "1"
            Case RadioButtonClicksArea412.Checked : ClckA(4) = "2"
            Case RadioButtonClicksArea413.Checked : ClckA(4) = "3"
            Case RadioButtonClicksArea421.Checked : ClckA(4) = "4"
            Case RadioButtonClicksArea422.Checked : ClckA(4) = "5"
            Case RadioButtonClicksArea423.Checked : ClckA(4) = "6"
            Case RadioButtonClicksArea400.Checked : ClckA(4) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksArea511.Checked : ClckA(5) = "1"
            Case RadioButtonClicksArea512.Checked : ClckA(5) = "2"
            Case RadioButtonClicksArea513.Checked : ClckA(5) = "3"
            Case RadioButtonClicksArea521.Checked : ClckA(5) = "4"
            Case RadioButtonClicksArea522.Checked : ClckA(5) = "5"
            Case RadioButtonClicksArea523.Checked : ClckA(5) = "6"
            Case RadioButtonClicksArea500.Checked : ClckA(5) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksArea611.Checked : ClckA(6) = "1"
            Case RadioButtonClicksArea612.Checked : ClckA(6) = "2"
            Case RadioButtonClicksArea613.Checked : ClckA(6) = "3"
            Case RadioButtonClicksArea621.Checked : ClckA(6) = "4"
            Case RadioButtonClicksArea622.Checked : ClckA(6) = "5"
            Case RadioButtonClicksArea623.Checked : ClckA(6) = "6"
            Case RadioButtonClicksArea600.Checked : ClckA(6) = "7"
        End Select
        ' Compares every pair with Mn < Cn. Example: codes "1","7","7","3","2","4" pass, because
        ' the two "7"s are skipped, and txA becomes "177324". If groups 2 and 5 both hold "3", sw1
        ' becomes True. Two unselected groups both hold "", which is not "7", so they also count
        ' as a duplicate.
        For Mn = 1 To 6
            For Cn = Mn + 1 To 6
                If (ClckA(Mn) <> "7") And (ClckA(Mn) = ClckA(Cn)) Then
                    sw1 = True   '条件がおかしい
                End If
            Next Cn
        Next Mn
        If sw1 Then
            ' Both click-method duplicate messages bring tab index 9 to the front.
            TabControl1.SelectedIndex = 9
            MessageBox.Show("初期エリア選択画面のクリック方法が重複しています", "指定項目の重複", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        Else
            ' If only one group is unselected, its "" matches nothing, so the check passes and txA
            ' comes out shorter than six characters.
            txA = ClckA(1) & ClckA(2) & ClckA(3) & ClckA(4) & ClckA(5) & ClckA(6)
        End If

        txC = ""
        ' The cursor groups use the same layout, but group 1 here has only codes 1 to 3.
        Dim ClckC(6) As String
        For Mn = 0 To ClckC.Length - 1
            ClckC(Mn) = ""
        Next

        Select Case True
            Case RadioButtonClicksCrsr111.Checked : ClckC(1) = "1"
            Case RadioButtonClicksCrsr112.Checked : ClckC(1) = "2"
            Case RadioButtonClicksCrsr113.Checked : ClckC(1) = "3"
        End Select

        Select Case True
            Case RadioButtonClicksCrsr211.Checked : ClckC(2) = "1"
            Case RadioButtonClicksCrsr212.Checked : ClckC(2) = "2"
            Case RadioButtonClicksCrsr213.Checked : ClckC(2) = "3"
            Case RadioButtonClicksCrsr221.Checked : ClckC(2) = "4"
            Case RadioButtonClicksCrsr222.Checked : ClckC(2) = "5"
            Case RadioButtonClicksCrsr223.Checked : ClckC(2) = "6"
            Case RadioButtonClicksCrsr200.Checked : ClckC(2) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksCrsr311.Checked : ClckC(3) = "1"
            Case RadioButtonClicksCrsr312.Checked : ClckC(3) = "2"
            Case RadioButtonClicksCrsr313.Checked : ClckC(3) = "3"
            Case RadioButtonClicksCrsr321.Checked : ClckC(3) = "4"
            Case RadioButtonClicksCrsr322.Checked : ClckC(3) = "5"
            Case RadioButtonClicksCrsr323.Checked : ClckC(3) = "6"
            Case RadioButtonClicksCrsr300.Checked : ClckC(3) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksCrsr411.Checked : ClckC(4) = "1"
            Case RadioButtonClicksCrsr412.Checked : ClckC(4) = "2"
            Case RadioButtonClicksCrsr413.Checked : ClckC(4) = "3"
            Case RadioButtonClicksCrsr421.Checked : ClckC(4) = "4"
            Case RadioButtonClicksCrsr422.Checked : ClckC(4) = "5"
            Case RadioButtonClicksCrsr423.Checked : ClckC(4) = "6"
            Case RadioButtonClicksCrsr400.Checked : ClckC(4) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksCrsr511.Checked : ClckC(5) = "1"
            Case RadioButtonClicksCrsr512.Checked : ClckC(5) = "2"
            Case RadioButtonClicksCrsr513.Checked : ClckC(5) = "3"
            Case RadioButtonClicksCrsr521.Checked : ClckC(5) = "4"
            Case RadioButtonClicksCrsr522.Checked : ClckC(5) = "5"
            Case RadioButtonClicksCrsr523.Checked : ClckC(5) = "6"
            Case RadioButtonClicksCrsr500.Checked : ClckC(5) = "7"
        End Select

        Select Case True
            Case RadioButtonClicksCrsr611.Checked : ClckC(6) = "1"
            Case RadioButtonClicksCrsr612.Checked : ClckC(6) = "2"
            Case RadioButtonClicksCrsr613.Checked : ClckC(6) = "3"
            Case RadioButtonClicksCrsr621.Checked : ClckC(6) = "4"
            Case RadioButtonClicksCrsr622.Checked : ClckC(6) = "5"
            Case RadioButtonClicksCrsr623.Checked : ClckC(6) = "6"
            Case RadioButtonClicksCrsr600.Checked : ClckC(6) = "7"
        End Select
        ' sw1 is reused without a reset. It can only be False here, because a True value would
        ' already have returned above.
        For Mn = 1 To 6
            For Cn = Mn + 1 To 6
                If (ClckC(Mn) <> "7") And (ClckC(Mn) = ClckC(Cn)) Then
                    sw1 = True   '条件がおかしい
                End If
            Next Cn
        Next Mn
        If sw1 Then
            TabControl1.SelectedIndex = 9
            MessageBox.Show("ＵＦＯカーソルのクリック方法が重複しています", "指定項目の重複", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        Else
            txC = ClckC(1) & ClckC(2) & ClckC(3) & ClckC(4) & ClckC(5) & ClckC(6)
        End If

        txM = ""
        ' In VB, Dim with several names and one As String declares all four as String. Macro
        ' groups have no "7" option, so all four codes must differ.
        Dim ClckM1, ClckM2, ClckM3, ClckM4 As String
        ClckM1 = ""
        ClckM2 = ""
        ClckM3 = ""
        ClckM4 = ""

        Select Case True
            Case RadioButtonClicksMacro111.Checked : ClckM1 = "1"
            Case RadioButtonClicksMacro112.Checked : ClckM1 = "2"
            Case RadioButtonClicksMacro113.Checked : ClckM1 = "3"
            Case RadioButtonClicksMacro121.Checked : ClckM1 = "4"
            Case RadioButtonClicksMacro122.Checked : ClckM1 = "5"
            Case RadioButtonClicksMacro123.Checked : ClckM1 = "6"
        End Select

        Select Case True
            Case RadioButtonClicksMacro211.Checked : ClckM2 = "1"
            Case RadioButtonClicksMacro212.Checked : ClckM2 = "2"
            Case RadioButtonClicksMacro213.Checked : ClckM2 = "3"
            Case RadioButtonClicksMacro221.Checked : ClckM2 = "4"
            Case RadioButtonClicksMacro222.Checked : ClckM2 = "5"
            Case RadioButtonClicksMacro223.Checked : ClckM2 = "6"
        End Select

        Select Case True
            Case RadioButtonClicksMacro311.Checked : ClckM3 = "1"
            Case RadioButtonClicksMacro312.Checked : ClckM3 = "2"
            Case RadioButtonClicksMacro313.Checked : ClckM3 = "3"
            Case RadioButtonClicksMacro321.Checked : ClckM3 = "4"
            Case RadioButtonClicksMacro322.Checked : ClckM3 = "5"
            Case RadioButtonClicksMacro323.Checked : ClckM3 = "6"
        End Select

        Select Case True
            Case RadioButtonClicksMacro411.Checked : ClckM4 = "1"
            Case RadioButtonClicksMacro412.Checked : ClckM4 = "2"
            Case RadioButtonClicksMacro413.Checked : ClckM4 = "3"
            Case RadioButtonClicksMacro421.Checked : ClckM4 = "4"
            Case RadioButtonClicksMacro422.Checked : ClckM4 = "5"
            Case RadioButtonClicksMacro423.Checked : ClckM4 = "6"
        End Select
        ' Checks all six pairs explicitly, with no exemption. Two unselected groups ("" = "") are
        ' therefore reported as a duplicate, and macro problems go to tab 10.
        If ClckM1 = ClckM2 Or ClckM1 = ClckM3 Or ClckM1 = ClckM4 Or ClckM2 = ClckM3 Or ClckM2 = ClckM4 Or ClckM3 = ClckM4 Then
            TabControl1.SelectedIndex = 10
            MessageBox.Show("マクロのクリック方法が重複しています", "指定項目の重複", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        Else
            ' For example, selections 2, 4, 1 and 6 give txM = "2416".
            txM = ClckM1 & ClckM2 & ClckM3 & ClckM4
        End If

        ' Despite the names, XForCPmissing and YForCPmissing become True when at least one checked
        ' cell of that kind is found. UseCPsw becomes True when column 1 is checked in some row.
        Dim XForCPmissing, YForCPmissing, UseCPsw As Boolean  '' CPDGV
        Dim CPDGV As System.Windows.Forms.DataGridView        '' CPDGV
        Dim Xn, Yn As Integer                     '' CPDGV

        '' CPDGV 進行パターン（カスタム）項目のチェック
        If CheckBoxCyclePatternSW.Checked Then
            CPDGV = DataGridViewCSP  '' CPDGV
            XForCPmissing = False
            YForCPmissing = False
            UseCPsw = False

            ' Scans every cell of every row and skips DBNull values. Columns 3, 4, 5 and any
            ' column above 10 count as direction keys. All other columns, 0 to 2 and 6 to 10,
            ' count as function keys.
            For Yn = 0 To CPDGV.RowCount - 1
                For Xn = 0 To CPDGV.ColumnCount - 1
                    If Not IsDBNull(CPDGV.Item(Xn, Yn).Value) Then
                        '矢印キーと機能キーに振り分け
                        If (Xn = 3) Or (Xn = 4) Or (Xn = 5) Or (Xn > 10) Then
                            '矢印キー
                            If CPDGV.Item(Xn, Yn).Value = True Then
                                XForCPmissing = True
                            End If
                        Else
                            '機能キー
                            If CPDGV.Item(Xn, Yn).Value = True Then
                                YForCPmissing = True
                            End If
                            ' A checked cell in column 1 sets both YForCPmissing and UseCPsw. One
                            ' such cell therefore meets both the function-key rule and the
                            ' required return-to-area-selection rule.
                            If Xn = 1 Then
                                If CPDGV.Item(Xn, Yn).Value = True Then
                                    UseCPsw = True
                                End If
                            End If
                        End If
                    End If
                Next
            Next

            ' The three grid checks run in this order, all switch to tab 5, and only the first one
            ' missing is reported.
            If Not XForCPmissing Then
                'DataGridViewに矢印キーがあるか？
                TabControl1.SelectedIndex = 5
                MessageBox.Show("ＵＦＯカーソルが進むべき方向キーがありません", "進行パターン（カスタム）項目チェック", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            If Not YForCPmissing Then
                'DataGridViewに機能キーがあるか？
                TabControl1.SelectedIndex = 5
                MessageBox.Show("ＵＦＯカーソルに機能キーがありません", "進行パターン（カスタム）項目チェック", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            If Not UseCPsw Then
                TabControl1.SelectedIndex = 5
                MessageBox.Show("初期エリア選択へ戻る（□）は必須です", "進行パターン（カスタム）項目チェック", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

        End If

        ' Reached only when every section has passed; this is the only place sw is set True.
        sw = True
    End Sub


End Class
