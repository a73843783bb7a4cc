Imports System.Drawing
Imports System.Windows.Forms
Imports RosettaCalc
Imports Xunit

''' <summary>
''' The settings dialog and the string editor as Mono lays them out and rebinds them: the additions
''' grid's columns, the OK row, the 正/負 pairs and the editor's edit area after a mode switch.
''' </summary>
Public Class MonoLayoutTests

    ''' <summary>The control that a click at the centre of c reaches, walking down from the form as the mouse does.</summary>
    Private Shared Function HitAt(f As Form, c As Control) As Control
        Dim p = f.PointToClient(c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2)))
        Dim hit As Control = f
        Do
            Dim child = hit.GetChildAtPoint(hit.PointToClient(f.PointToScreen(p)))
            If child Is Nothing Then Return hit
            hit = child
        Loop
    End Function

    <Fact>
    Public Sub AdditionsGridKeepsItsColumnsWhenItsTabIsShown()
        Dim d = SettingsDialogTests.Settings()
        Dim tab As Integer = d.TabControl1.SelectedIndex
        d.TabControl1.SelectedIndex = 6
        Pump(200)
        Try
            Assert.Equal({"表示切替項目", "符号", "位置", "あき", "【左２】", "【左１】", "【右１】", "【右２】", "追加", "値1", "値2", "値3"},
                         d.DataGridView2.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.Index).Select(Function(c) c.Name))
            Assert.False(String.IsNullOrEmpty(CStr(d.DataGridView2(0, 0).Value)))
            Assert.IsType(Of DataGridViewCheckBoxColumn)(d.DataGridView2.Columns("追加"))
        Finally
            d.TabControl1.SelectedIndex = tab
        End Try
    End Sub

    <Fact>
    Public Sub OkRowIsReachedByTheMouseAndKeepsAChange()
        Dim d = SettingsDialogTests.Settings()
        Assert.Equal(d.TabControl1.Width, d.TableLayoutPanel1.Width)
        Assert.Same(d.OK_Button, HitAt(d, d.OK_Button))
        Dim was As Boolean = d.CheckBoxAddThruInn.Checked
        d.CheckBoxAddThruInn.Checked = Not was
        SettingsDialogTests.Press(HitAt(d, d.OK_Button))
        Assert.Equal("D2_OK", SettingsDialogTests.F1.LabelBG.Text)
        d = SettingsDialogTests.Settings()
        Assert.Equal(Not was, d.CheckBoxAddThruInn.Checked)
        d.CheckBoxAddThruInn.Checked = was
        SettingsDialogTests.Press(d.OK_Button)
    End Sub

    <Fact>
    Public Sub ClickedSignOfThePairIsTheCheckedOne()
        Dim d = SettingsDialogTests.Settings()
        Dim tab As Integer = d.TabControl1.SelectedIndex
        d.TabControl1.SelectedIndex = d.TabControl1.TabPages.IndexOf(d.TabControl1.TabPages.Cast(Of TabPage)().First(Function(t) t.Contains(d.rbdpRdixNEGATIVE)))
        Pump(200)
        Try
            For Each rb In {d.rbdpRdixNEGATIVE, d.rbdpRdixPOSITIVE, d.rbdpRdixNEGATIVE}
                Cursor.Position = rb.PointToScreen(New Point(rb.Width \ 2, rb.Height \ 2))
                SettingsDialogTests.Press(rb)
                Assert.True(rb.Checked, rb.Name)
                Assert.Equal(rb Is d.rbdpRdixNEGATIVE, SettingsDialogTests.F1.RdixNEGA)
            Next
            Assert.False(d.rbdpRdixPOSITIVE.Checked)
        Finally
            Cursor.Position = Point.Empty
            d.rbdpRdixPOSITIVE.Checked = True : d.rbdpRdixNEGATIVE.Checked = False
            d.TabControl1.SelectedIndex = tab
        End Try
    End Sub

    <Fact>
    Public Sub StringEditorKeepsAnEditAreaAfterEachModeSwitch()
        SettingsDialogTests.Started().Button_StringEditor.PerformClick()
        Dim ed = Global.RosettaCalc.My.MyProject.Forms.DialogStringEditor
        Assert.True(WaitFor(Function() ed.Visible))
        Try
            For Each rtb In {False, True, False, True}
                ed.CheckBoxRTB.Checked = rtb
                Pump(100)
                Dim area As Control = If(rtb, CType(ed.RichTextBox1, Control), ed.TextBox1)
                Assert.True(area.Visible AndAlso area.Width > 0 AndAlso area.Height > 0, "rich " & rtb)
                ' 画像コピー is on the rich view's key row.
                Assert.Equal(rtb, ed.ButtonEx_CopyGraphicsRTB.Visible)
            Next
        Finally
            ed.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnitsDialogStaysOpenUnderThePointerAndItsChoiceIsTheUnit()
        Dim d = SettingsDialogTests.Settings()
        Dim tab As Integer = d.TabControl1.SelectedIndex
        d.TabControl1.SelectedIndex = 2
        Pump(200)
        Dim was As String = d.RBkd9x.Text
        Try
            For Each opener As Control In {d.LabelKanjiDecimals, d.RBkd9x}
                Cursor.Position = opener.PointToScreen(New Point(opener.Width \ 2, opener.Height \ 2))
                SettingsDialogTests.Modal(Of DialogKanjiSyousuuten)(Sub() SettingsDialogTests.Press(opener),
                                                                 Sub(k)
                                                                     ' Mono hands the disabled settings dialog a mouse move as the units dialog opens.
                                                                     Pump(500)
                                                                     Assert.True(k.Visible)
                                                                     SettingsDialogTests.Raise(k.RB03, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                                                                 End Sub)
                Assert.Equal(New DialogKanjiSyousuuten().RB03.Text, d.RBkd9x.Text)
                Assert.True(d.RBkd9x.Checked)
            Next
        Finally
            Cursor.Position = Point.Empty
            d.RBkd9x.Text = was
            d.RBkd0.Checked = True
            d.TabControl1.SelectedIndex = tab
        End Try
    End Sub

    ''' <summary>Types into a cell with the pointer over it: key presses posted to the grid or its editor, as the X server hands them.</summary>
    Private Shared Sub TypeOver(g As DataGridView, col As Integer, row As Integer, text As String)
        g.Focus()
        g.CurrentCell = g(col, row)
        Dim rc = g.GetCellDisplayRectangle(col, row, False)
        Cursor.Position = g.PointToScreen(New Point(rc.X + 5, rc.Y + 5))
        Pump(300)
        For Each c As Char In text.ToUpper()
            Dim target As Control = If(g.EditingControl, CType(g, Control))
            ' WM_KEYDOWN, from which the loop makes the character, and WM_KEYUP.
            SettingsDialogTests.Post(target, &H100, CType(AscW(c), IntPtr))
            SettingsDialogTests.Post(target, &H101, CType(AscW(c), IntPtr))
            Pump(150)
        Next
    End Sub

    <Fact>
    Public Sub DictionaryKeepsTheWholeTypedEntry()
        Dim d = SettingsDialogTests.Settings()
        Dim tab As Integer = d.TabControl1.SelectedIndex
        d.TabControl1.SelectedIndex = 6
        Pump(200)
        Try
            TypeOver(d.DataGridView3, 0, 0, "abc")
            SettingsDialogTests.Press(d.OK_Button)
            Dim saved = SettingsDialogTests.Saved("UserDic.txt")
            Assert.Equal("abc", saved(1).Split(ChrW(9))(0))
        Finally
            Cursor.Position = Point.Empty
            d = SettingsDialogTests.Settings()
            d.TabControl1.SelectedIndex = tab
        End Try
    End Sub

    <Fact>
    Public Sub TenKeyTopsFollowTheCharactersTypedIntoTheGrid()
        Dim f = SettingsDialogTests.Started()
        ' The editor opens on its first layout (a layout restored in Shown may meet the character grid before its row, under Mono).
        SettingsDialogTests.Settings().TenKeyTops = ""
        SettingsDialogTests.Modal(Of DialogKeyTop)(Sub() f.Button_KeyTop.PerformClick(),
                                                   Sub(k)
                                                       k.RadioButtonInput.Checked = True
                                                       TypeOver(k.DataGridViewNB, 2, 0, "qz")
                                                       ' The pointer leaves the cell, which ends the edit.
                                                       Cursor.Position = Point.Empty
                                                       Pump(300)
                                                       Assert.Equal("qz", CStr(k.DataGridViewNB(2, 0).Value))
                                                       Assert.Equal("qz", k.ExButtonL_2two.Text)
                                                       SettingsDialogTests.Press(k.Cancel_Button)
                                                   End Sub)
    End Sub

    <Fact>
    Public Sub MappingKeysEditTheThreeDigitTableByPartition()
        Dim d = SettingsDialogTests.Settings()
        Dim files = IO.Path.Combine(SettingsDialogTests.DataDir, "FILES")
        Dim utf16 = System.Text.Encoding.Unicode
        IO.File.WriteAllText(IO.Path.Combine(files, "UserWP3.txt"), "007" & vbTab & "なな" & vbCrLf, utf16)
        IO.File.WriteAllText(IO.Path.Combine(files, "UserWP3I.txt"), "", utf16)
        SettingsDialogTests.Modal(Of DialogWP3)(Sub() SettingsDialogTests.Press(d.BTN3WP2),
                                               Sub(w)
                                                   Assert.Equal("なな", w.DataGridViewWP3(1, 7).Value)
                                                   w.ComboBoxKukaku.SelectedIndex = 1
                                                   Assert.Equal(100, w.DataGridViewWP3.RowCount)
                                                   Assert.Equal("123", w.DataGridViewWP3(0, 23).Value)
                                                   SettingsDialogTests.Type(w.DataGridViewWP3, 1, 23, "ひふみ")
                                                   SettingsDialogTests.Press(w.OK_Button)
                                               End Sub)
        Dim table = {"007" & vbTab & "なな", "123" & vbTab & "ひふみ"}
        Assert.Equal(table, SettingsDialogTests.Saved("UserWP3.txt"))
        Assert.Equal(table, SettingsDialogTests.Saved("UserWP3T.txt"))
        Assert.Contains("123　ひふみ", d.ToolTip1.GetToolTip(d.BTN3WP1))
        ' Shown again from the file; the reset takes the empty install copy, and キャンセル keeps the file.
        SettingsDialogTests.Modal(Of DialogWP3)(Sub() SettingsDialogTests.Press(d.BTN3WP3),
                                               Sub(w)
                                                   w.ComboBoxKukaku.SelectedIndex = 1
                                                   Assert.Equal("ひふみ", w.DataGridViewWP3(1, 23).Value)
                                                   SettingsDialogTests.Press(w.ButtonWP3Initialize)
                                                   Assert.Equal(DBNull.Value, w.DataGridViewWP3(1, 23).Value)
                                                   SettingsDialogTests.Press(w.Cancel_Button)
                                               End Sub)
        Assert.Equal(table, SettingsDialogTests.Saved("UserWP3.txt"))
        ' A reset kept with OK saves the empty table, and the keys' tooltip shows it.
        SettingsDialogTests.Modal(Of DialogWP3)(Sub() SettingsDialogTests.Press(d.BTN3WP1),
                                               Sub(w)
                                                   SettingsDialogTests.Press(w.ButtonWP3Initialize)
                                                   SettingsDialogTests.Press(w.OK_Button)
                                               End Sub)
        Assert.Empty(SettingsDialogTests.Saved("UserWP3T.txt"))
        Assert.Equal("", d.ToolTip1.GetToolTip(d.BTN3WP1))
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

End Class
