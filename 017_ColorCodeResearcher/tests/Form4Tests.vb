Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports ColorCodeResearcher
Imports Xunit
Imports T = ColorCodeResearcher.Tests.ColorCodeResearcherTests

''' <summary>The colour lists that Form1's list button opens.</summary>
Public Class Form4Tests

    Private Shared Function Lists(f As Form1) As Form4
        f.ButtonColorList.PerformClick()
        Dim l = Application.OpenForms.OfType(Of Form4)().Last()
        Pump(300)
        Return l
    End Function

    <Fact>
    Public Sub TheTabsShowTheGroupsOfTheFourFilesAndTheFixedTables()
        Using f = T.Started()
            Dim l = Lists(f)
            Assert.Equal(1, f.IchranCNT)
            ' The tab and the group of the names come back from the settings.
            Assert.Equal(1, l.TabControl1.SelectedIndex)
            Assert.Equal("グレー", l.ListBoxCN.SelectedItem)
            Assert.Equal(7, l.DataGridViewCN.RowCount)
            ' The basic colours show the group chosen in the main window.
            l.TabControl1.SelectedIndex = 0
            Assert.Equal("12色相", l.ListBoxCL.SelectedItem)
            Assert.Equal(12, l.DataGridViewCL.RowCount)
            Assert.Equal("#FF8000", l.DataGridViewCL(3, 1).Value)
            ' The chart: each group of Label1's table in DataGridView1, the cells in the row colour.
            l.TabControl1.SelectedIndex = 2
            Assert.Equal({"赤", "緑", "青", "灰"}, l.ListBox1.Items.Cast(Of String)())
            l.ListBox1.SelectedIndex = 2
            Assert.Equal(8, l.DataGridView1.RowCount)
            Assert.Equal("#0000FF", l.DataGridView1(3, 0).Value)
            l.DataGridView1.Refresh()
            Pump(200)
            Assert.Equal(Color.FromArgb(0, 0, 255), T.Rgb(l.DataGridView1(1, 0).Style.BackColor))
            Assert.Equal("2", f.settei(19))
            l.Close()
            Assert.Equal(0, f.IchranCNT)
        End Using
    End Sub

    <Fact>
    Public Sub TheRgbColumnsTabShowsItsRampsAsSwatches()
        Using f = T.Started()
            Dim l = Lists(f)
            l.TabControl1.SelectedIndex = 5
            Assert.Equal({"RGB", "CMY"}, l.ListBox4.Items.Cast(Of String)())
            l.ListBox4.SelectedIndex = 1
            l.DataGridView4.Refresh()
            Pump(200)
            Assert.Equal(9, l.DataGridView4.RowCount)
            Assert.Equal(Color.FromArgb(255, 0, 255), T.Rgb(l.DataGridView4(2, 8).Style.BackColor))
            l.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheCollectionIsCopiedPastedEditedAndReordered()
        Using f = T.Started()
            Dim l = Lists(f)
            l.TabControl1.SelectedIndex = 6
            Dim cc = l.DataGridViewCC
            cc.CurrentCell = cc(1, 0)
            T.Raise(cc, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Control Or Keys.C))
            Assert.Equal("#00FF00", Clipboard.GetText())
            Clipboard.SetText("171, 205, 239")
            T.Raise(cc, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Control Or Keys.V))
            Assert.Equal("#ABCDEF", f.dtTblCC.Rows(0)(1))
            T.Raise(cc, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Delete))
            Assert.Equal("", f.dtTblCC.Rows(0)(1))
            ' The edit buttons work only in edit mode.
            l.CheckBoxEditMode.Checked = False
            Assert.False(l.ButtonAddRow.Enabled)
            l.CheckBoxEditMode.Checked = True
            l.ButtonAddRow.PerformClick()
            Assert.Equal(3, f.dtTblCC.Rows.Count)
            l.ButtonAddColumn.PerformClick()
            Assert.Equal(5, f.dtTblCC.Columns.Count)
            ' The grid follows the table's columns: added, copied, dropped, and read back by the maintenance.
            Assert.Equal(5, cc.ColumnCount)
            l.ButtonCopyLastColumn.PerformClick()
            Assert.Equal(6, cc.ColumnCount)
            l.ButtonDeleteLastColumn.PerformClick()
            Assert.Equal(5, cc.ColumnCount)
            ' Dropping a colour on a cell puts it there.
            Dim target = cc.GetCellDisplayRectangle(2, 1, False)
            Dim p = cc.PointToScreen(New Point(target.X + 3, target.Y + 3))
            Dim data As New DataObject(GetType(String).FullName, "#112233")
            T.Raise(cc, "OnDragDrop", New DragEventArgs(data, 0, p.X, p.Y, DragDropEffects.All, DragDropEffects.Move))
            Assert.Equal("#112233", f.dtTblCC.Rows(1)(2))
            Answer(DialogResult.Yes, DialogResult.Yes)
            l.ButtonInitCollections.PerformClick()
            cc.Refresh()
            Pump(200)
            Assert.Equal(4, cc.ColumnCount)
            Assert.Equal("#FFFFFF", cc(3, 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub TheCollectionIsSavedToAFileAndLoadedBack()
        Dim file = Path.Combine(Path.GetTempPath(), "ccr-collection.txt")
        IO.File.Delete(file)
        Using f = T.Started()
            Dim l = Lists(f)
            l.TabControl1.SelectedIndex = 6
            l.CheckBoxEditMode.Checked = True
            Dim choose = Sub(dlg As FileDialog)
                             T.WhenReady(Function() T.Field(Of Form)(dlg, "form") IsNot Nothing AndAlso T.Field(Of Form)(dlg, "form").Visible,
                                         Sub()
                                             T.Field(Of ComboBox)(dlg, "fileNameComboBox").Text = file
                                             T.Field(Of Button)(dlg, "openSaveButton").PerformClick()
                                         End Sub)
                         End Sub
            choose(l.SaveFileDialog1)
            l.ButtonSaveFile.PerformClick()
            Assert.Equal(f.dtTblCC.Rows(1)(3), IO.File.ReadAllLines(file, System.Text.Encoding.Unicode)(1).Split(vbTab)(3))
            Assert.Equal(file, f.settei(20))
            f.dtTblCC.Rows.Clear()
            ' The read dialog starts from the saved file (settei(20)).
            choose(l.OpenFileDialog1)
            l.ButtonReadFile.PerformClick()
            Assert.Equal(2, f.dtTblCC.Rows.Count)
            Assert.Equal("#FFFFFF", f.dtTblCC.Rows(0)(3))
        End Using
    End Sub

End Class
