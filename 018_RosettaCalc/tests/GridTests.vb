Imports System.Drawing
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports RosettaCalc
Imports Xunit

''' <summary>
''' The grids of the settings dialog's last tab, the user additions (DataGridView2, UserADD.txt) and
''' the user dictionary (DataGridView3, UserDic.txt): drag, the clipboard menu and delete-all; the
''' drag in the braille words dialog that its 日本語音節 key opens; and the complement options of the
''' binary preview.
''' </summary>
Public Class GridTests

    Private Shared Function Cell(g As DataGridView, c As Integer, r As Integer) As Point
        Dim rc = g.GetCellDisplayRectangle(c, r, False)
        Return New Point(rc.X + 5, rc.Y + 5)
    End Function

    ''' <summary>
    ''' Presses the left key on a cell and moves onto another cell (of the same or the other grid),
    ''' where the key is let go: the drag runs through the program's own DoDragDrop. A slow hand first moves
    ''' one pixel, within the drag box.
    ''' </summary>
    Private Shared Sub Drag(g As DataGridView, c As Integer, r As Integer, target As DataGridView, tc As Integer, tr As Integer, Optional slow As Boolean = False)
        Dim p = Cell(g, c, r)
        Cursor.Position = g.PointToScreen(p)
        SettingsDialogTests.Raise(g, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
        If slow Then SettingsDialogTests.Raise(g, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, p.X + 1, p.Y, 0))
        Dim drop = target.PointToScreen(Cell(target, tc, tr))
        Cursor.Position = drop
        Dim released As Boolean = False
        ' No key is held under the test, so the drop is the key's release: the drag's own query turns to Drop once.
        Dim release As QueryContinueDragEventHandler = Sub(o, e)
                                                           If e.Action = DragAction.Continue AndAlso Not released Then released = True : e.Action = DragAction.Drop
                                                       End Sub
        AddHandler g.QueryContinueDrag, release
        p = g.PointToClient(drop)
        SettingsDialogTests.Raise(g, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, p.X, p.Y, 0))
        RemoveHandler g.QueryContinueDrag, release
        Pump(200)
        Cursor.Position = New Point(Screen.PrimaryScreen.Bounds.Right - 1, Screen.PrimaryScreen.Bounds.Bottom - 1)
    End Sub

    Private Shared Function Value(g As DataGridView, c As Integer, r As Integer) As String
        Return If(IsDBNull(g(c, r).Value) OrElse g(c, r).Value Is Nothing, "", CStr(g(c, r).Value))
    End Function

    ''' <summary>Opens the grids' tab with the installed dictionary (four columns, one blank row), taken back by 復元.</summary>
    Private Shared Function GridTab(d As Dialog2) As Integer
        Dim tab As Integer = d.TabControl1.SelectedIndex
        Dim dic = Path.Combine(SettingsDialogTests.DataDir, "FILES", "UserDic.txt")
        File.WriteAllText(dic, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FILES", "UserDic.txt"), Encoding.UTF8), Encoding.Unicode)
        Answer(DialogResult.OK, DialogResult.OK)
        SettingsDialogTests.Press(d.ButtonDicRecovery)
        d.TabControl1.SelectedIndex = 6
        Pump(200)
        Return tab
    End Function

    <Fact>
    Public Sub CellsAreDraggedInTheDictionaryAndIntoTheAdditions()
        Dim d = SettingsDialogTests.Settings()
        Dim tab As Integer = GridTab(d)
        Dim g3 = d.DataGridView3, g2 = d.DataGridView2
        SettingsDialogTests.Type(g3, 0, 0, "甲")
        SettingsDialogTests.Type(g3, 1, 0, "")
        ' Without a modifier key a drag within the dictionary moves the text.
        Drag(g3, 0, 0, g3, 1, 0)
        Assert.Equal("", Value(g3, 0, 0))
        Assert.Equal("甲", Value(g3, 1, 0))
        ' From the dictionary into an addition slot it is copied.
        Drag(g3, 1, 0, g2, 4, 0)
        Assert.Equal("甲", Value(g2, 4, 0))
        Assert.Equal("甲", Value(g3, 1, 0))
        SettingsDialogTests.Press(d.OK_Button)
        Assert.Equal({"", "甲"}, SettingsDialogTests.Saved("UserDic.txt")(1).Split(ChrW(9)).Take(2))
        Assert.Contains("甲", SettingsDialogTests.Saved("UserADD.txt")(0).Split(ChrW(9)))
        Assert.Empty(SettingsDialogTests.Errors)
        d = SettingsDialogTests.Settings()
        d.DataGridView2(4, 0).Value = DBNull.Value
        SettingsDialogTests.Press(d.OK_Button)
        d = SettingsDialogTests.Settings()
        d.TabControl1.SelectedIndex = tab
    End Sub

    <Fact>
    Public Sub ADragStartsWhenTheFirstMoveStaysWithinTheDragBox()
        Dim d = SettingsDialogTests.Settings()
        Dim tab As Integer = GridTab(d)
        Dim g3 = d.DataGridView3, g2 = d.DataGridView2
        SettingsDialogTests.Type(g3, 0, 0, "丙")
        SettingsDialogTests.Type(g3, 1, 0, "")
        SettingsDialogTests.Type(g2, 4, 0, "丁")
        Drag(g3, 0, 0, g3, 1, 0, True)
        Assert.Equal("丙", Value(g3, 1, 0))
        Drag(g2, 4, 0, g3, 0, 0, True)
        Assert.Equal("丁", Value(g3, 0, 0))
        Assert.Empty(SettingsDialogTests.Errors)
        ' Hiding the dialog reads the user files back, so nothing typed here stays.
        d.Hide()
        SettingsDialogTests.Settings().TabControl1.SelectedIndex = tab
    End Sub

    <Fact>
    Public Sub BrailleWordsStartADragWhoseFirstMoveStaysWithinTheDragBox()
        Dim d = SettingsDialogTests.Settings()
        SettingsDialogTests.Modal(Of DialogBrailleAdd)(Sub() SettingsDialogTests.Press(d.ButtonBrailleAdd1),
            Sub(b)
                ' The dialog is wider than the test screen: its text columns are brought onto it.
                b.Left = 0
                Dim g = b.DataGridViewBA, started As Boolean = False
                ' A drag that has started asks the grid whether to go on.
                AddHandler g.QueryContinueDrag, Sub(o, e) started = True
                Drag(g, 1, 0, g, 2, 0, True)
                Assert.True(started)
                SettingsDialogTests.Press(b.Cancel_Button)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClipboardMenuCutsCopiesAndPastesAndTheDictionaryIsDeletedAll()
        Dim d = SettingsDialogTests.Settings()
        Dim tab As Integer = GridTab(d)
        Dim g3 = d.DataGridView3, g2 = d.DataGridView2
        SettingsDialogTests.Type(g3, 0, 0, "乙")
        ' The menu acts on the grid the mouse is over, at the cell it was opened on.
        SettingsDialogTests.Raise(g3, "OnCellMouseEnter", New DataGridViewCellEventArgs(0, 0))
        g3.CurrentCell = g3(0, 0)
        d.ToolStripMenuItemCopy.PerformClick()
        g3.CurrentCell = g3(2, 0)
        d.ToolStripMenuItemPaste.PerformClick()
        Assert.Equal("乙", Value(g3, 2, 0))
        g3.CurrentCell = g3(0, 0)
        d.ToolStripMenuItemCut.PerformClick()
        Assert.Equal("", Value(g3, 0, 0))
        g2.CurrentCell = g2(4, 1)
        SettingsDialogTests.Raise(g2, "OnCellMouseEnter", New DataGridViewCellEventArgs(4, 1))
        d.ToolStripMenuItemPaste.PerformClick()
        Assert.Equal("乙", Value(g2, 4, 1))
        g2(4, 1).Value = DBNull.Value
        SettingsDialogTests.Press(d.ButtonUserDicLineAdd)
        Answer(DialogResult.OK, DialogResult.OK)
        SettingsDialogTests.Press(d.ButtonDicDeleteAll)
        Assert.Equal(1, g3.RowCount)
        Assert.All(Enumerable.Range(0, g3.ColumnCount), Sub(c) Assert.Equal("", Value(g3, c, 0)))
        SettingsDialogTests.Press(d.OK_Button)
        Dim dic = SettingsDialogTests.Saved("UserDic.txt")
        Assert.Equal(2, dic.Length)
        Assert.Equal("", dic(1).Replace(ChrW(9), ""))
        Assert.Empty(SettingsDialogTests.Errors)
        SettingsDialogTests.Settings().TabControl1.SelectedIndex = tab
    End Sub

    <Fact>
    Public Sub ComplementOptionsChangeTheBinOctHexPreviews()
        Dim d = SettingsDialogTests.Settings()
        ' Hiding the dialog puts its options back: showing it again imports the saved settings.
        Try
            d.rbCmplB.Checked = True
            d.rbdpCmplPOSITIVE.Checked = True
            d.cbdpCmplSyousu.Checked = False
            d.rbkCmpl0.Checked = True
            d.rbiCmpl0.Checked = True
            d.rbmnCmpl1.Checked = True
            d.rbdBina00.Checked = True
            Assert.Equal("[92]→　01011100", d.LBn020.Text)
            d.rbdBina01.Checked = True
            Assert.Equal("[92]→　01011100₂", d.LBn020.Text)
            d.rbdBina11.Checked = True
            Assert.Equal("[92]→　0b01011100", d.LBn020.Text)
            ' A negative number takes the complement's sign digit.
            d.rbdpCmplNEGATIVE.Checked = True
            Assert.Equal("[-92]→　0b11011100", d.LBn020.Text)
            d.cbdpCmplSyousu.Checked = True
            Assert.Equal("[-92.84375]→　0b11011100.11011", d.LBn020.Text)
            d.rbiCmpl1.Checked = True : d.NumUpDnCmpl.Value = 16
            d.rbkCmpl1.Checked = True : d.TbkCmpl.Value = 4
            Assert.Equal("[-92.84375]→　0b1000 0000 0101 1100. 1101 1", d.LBn020.Text)
            ' Applied to all, octal, decimal and hex take the same digits and grouping.
            Dim octal As String = d.LBn080.Text
            d.CheckBoxCmplALL.Checked = True
            Assert.True(SettingsDialogTests.F1.CmplALL)
            Assert.NotEqual(octal, d.LBn080.Text)
            For Each lb In {d.LBn080, d.LBn100, d.LBn160}
                Dim digits As String = lb.Text.Split("　"c)(1).Split("."c)(0)
                Assert.Equal(4, digits.Split(" "c).Length)
                Assert.Equal(19, digits.Length)
            Next
            Assert.Empty(SettingsDialogTests.Errors)
        Finally
            d.Hide()
        End Try
    End Sub
End Class
