Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports RosettaCalc
Imports Xunit

''' <summary>The ten-key editor's grids and the string editor's mark and control keys, as the main window opens them.</summary>
Public Class EditorTests

    Private Shared Function Cells(g As DataGridView) As String
        Return String.Join("|", Enumerable.Range(0, 10).Select(Function(i) g(i, 0).Value.ToString()))
    End Function

    ''' <summary>
    ''' Drags cell col of src onto cell onto of dst with the mouse: press, move past the drag box, release over
    ''' the target. Mono's drag loop reads the pointer and its own queue, so the pointer is placed and the
    ''' move and the release are posted to that queue while the loop runs.
    ''' </summary>
    Private Shared Sub Drag(src As DataGridView, col As Integer, dst As DataGridView, onto As Integer)
        Dim a = src.GetCellDisplayRectangle(col, 0, False), b = dst.GetCellDisplayRectangle(onto, 0, False)
        Dim p = New Point(a.X + a.Width \ 2, a.Y + a.Height \ 2)
        Cursor.Position = src.PointToScreen(p)
        Pump(100)
        SettingsDialogTests.Raise(src, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
        Cursor.Position = dst.PointToScreen(New Point(b.X + b.Width \ 2, b.Y + b.Height \ 2))
        Dim n = 0
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    n += 1
                                    ' WM_MOUSEMOVE, then WM_LBUTTONUP once the target has answered.
                                    If n = 1 Or n = 8 Then SettingsDialogTests.Post(src, If(n = 1, &H200, &H202), IntPtr.Zero)
                                End Sub
            tm.Start()
            SettingsDialogTests.Raise(src, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, p.X + 40, p.Y + 40, 0))
        End Using
    End Sub

    <Fact>
    Public Sub TenKeyGridsTakeTheScriptTheTypedLabelsDragsCutAndPaste()
        Dim f = SettingsDialogTests.Started()
        Dim d2 = SettingsDialogTests.Settings()
        Dim was As String = d2.TenKeyTops
        Dim b As String() = Nothing
        ' Mono's ShowDialog leaves the closed editor, which disposes itself, as the thread's main form, and every
        ' later context menu reports it; the test puts back the one it found.
        Dim mwf = GetType(Application).GetNestedType("MWFThread", BindingFlags.NonPublic)
        Dim thread = mwf.GetProperty("Current", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim context = mwf.GetProperty("Context", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim before = context.GetValue(thread)
        Try
            SettingsDialogTests.Modal(Of DialogKeyTop)(
                Sub() f.Button_KeyTop.PerformClick(),
                Sub(k)
                    ' An earlier editor's menu may report its late handle here; this editor's own faults count below.
                    SettingsDialogTests.Errors.Clear()
                    Dim sc = k.DataGridViewSC, nb = k.DataGridViewNB
                    b = Cells(nb).Split("|"c)
                    ' Choosing a script puts its digits in the upper grid and on the keys.
                    SettingsDialogTests.Press(k.RBxL05)
                    Assert.Equal("૦|૧|૨|૩|૪|૫|૬|૭|૮|૯", Cells(sc))
                    Assert.Equal("૩", k.ExButtonL_3three.Text)
                    SettingsDialogTests.Type(nb, 1, 0, "X")
                    ' The first drag after opening lands: a digit from the upper grid replaces the label it is dropped on.
                    Drag(sc, 3, nb, 0)
                    Assert.True(WaitFor(Function() nb(0, 0).Value.ToString() = "૩", 3000), Cells(nb))
                    ' Within the lower grid, the labels between the two cells move one place toward the source.
                    Drag(nb, 0, nb, 4)
                    Assert.True(WaitFor(Function() nb(4, 0).Value.ToString() = "૩", 3000), Cells(nb))
                    Assert.Equal(String.Join("|", "X", b(2), b(3), b(4), "૩", b(5), b(6), b(7), b(8), b(9)), Cells(nb))
                    ' Delete cuts a label to the clipboard, and the menu's paste puts it in another cell.
                    nb.CurrentCell = nb(2, 0)
                    SettingsDialogTests.Raise(nb, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                    Assert.Equal(b(3), Clipboard.GetText())
                    nb.CurrentCell = nb(7, 0)
                    k.ToolStripMenuItemPaste.PerformClick()
                    Assert.Equal(String.Join("|", "X", b(2), "", b(4), "૩", b(5), b(6), b(3), b(8), b(9)), Cells(nb))
                    ' Pressing the lower grid chose the input mode, so the keys show its labels.
                    Assert.Equal(b(3), k.ExButtonL_7seven.Text)
                    Assert.Equal("", k.ExButtonL_2two.Text)
                    Assert.Empty(SettingsDialogTests.Errors)
                    SettingsDialogTests.Press(k.OK_Button)
                End Sub)
            Dim saved = d2.TenKeyTops.Split("＿"c)
            Assert.Equal("5", saved(0))
            Assert.Equal("૦_૧_૨_૩_૪_૫_૬_૭_૮_૯_", saved(3))
            Assert.Equal(String.Join("_", "X", b(2), "", b(4), "૩", b(5), b(6), b(3), b(8), b(9)) & "_", saved(4))
            Assert.Equal("1", saved(5))
        Finally
            d2.TenKeyTops = was
            context.SetValue(thread, before)
        End Try
    End Sub

    <Fact>
    Public Sub TenKeyEditorReopensInTheColoursOfTheSavedScript()
        Dim f = SettingsDialogTests.Started()
        Dim d2 = SettingsDialogTests.Settings()
        Dim was As String = d2.TenKeyTops
        ' As above, the main form the closed editors leave is put back.
        Dim mwf = GetType(Application).GetNestedType("MWFThread", BindingFlags.NonPublic)
        Dim thread = mwf.GetProperty("Current", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim context = mwf.GetProperty("Context", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim before = context.GetValue(thread)
        Try
            SettingsDialogTests.Modal(Of DialogKeyTop)(Sub() f.Button_KeyTop.PerformClick(),
                Sub(k)
                    SettingsDialogTests.Press(k.RBxL05)
                    SettingsDialogTests.Press(k.OK_Button)
                End Sub)
            ' Reopened, the character grid selects its cells in the colour of the script chosen before.
            Dim want, seen As Color
            SettingsDialogTests.Modal(Of DialogKeyTop)(Sub() f.Button_KeyTop.PerformClick(),
                Sub(k)
                    want = k.LBxL050.BackColor
                    seen = k.DataGridViewSC(0, 0).InheritedStyle.SelectionBackColor
                    SettingsDialogTests.Press(k.OK_Button)
                End Sub)
            Assert.Equal(want, seen)
        Finally
            d2.TenKeyTops = was
            context.SetValue(thread, before)
        End Try
    End Sub

    <Fact>
    Public Sub StringEditorInsertsMarksAndControlsAtTheCaretOfBothBoxes()
        SettingsDialogTests.Started().Button_StringEditor.PerformClick()
        Dim ed = Global.RosettaCalc.My.MyProject.Forms.DialogStringEditor
        Assert.True(WaitFor(Function() ed.Visible))
        Try
            ed.RichTextBox1.Text = "ab"
            ed.TextBox1.Text = "ab"
            ed.RichTextBox1.SelectionStart = 1
            ed.TextBox1.SelectionStart = 1
            SettingsDialogTests.Press(ed.ButtonEx_0302)
            SettingsDialogTests.Press(ed.ButtonEx_NBSP)
            ' RLO is deprecated: it goes in only when its warning is answered OK.
            Answer(DialogResult.Cancel)
            SettingsDialogTests.Press(ed.ButtonEx_RLO)
            Answer(DialogResult.OK)
            SettingsDialogTests.Press(ed.ButtonEx_RLO)
            SettingsDialogTests.Press(ed.ButtonEx_PDF)
            Dim full As String = "a" & ChrW(&H302) & ChrW(&HA0) & ChrW(&H202E) & ChrW(&H202C) & "b"
            Assert.Equal(full, ed.RichTextBox1.Text)
            Assert.Equal(full, ed.TextBox1.Text)
            ' The delete-left key takes the character before the caret in both boxes.
            SettingsDialogTests.Raise(ed.ButtonEx_DeleteL, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            SettingsDialogTests.Raise(ed.ButtonEx_DeleteL, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal(full.Remove(4, 1), ed.RichTextBox1.Text)
            Assert.Equal(full.Remove(4, 1), ed.TextBox1.Text)
        Finally
            ed.Close()
        End Try
    End Sub

End Class
