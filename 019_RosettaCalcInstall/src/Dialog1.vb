''' <summary>
''' Lets the user choose display fonts for EUDC characters. On load, it reads font/EUDC-file pairs
''' from the registry through Settings and lists the sorted installed font families that have no
''' such pair. It then preselects the names already held in Form1.EudcFonts. OK writes the selected
''' names back to Form1, and Cancel closes without changing Form1.
''' </summary>
Public Class Dialog1

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim instFonts() As System.Drawing.FontFamily
        Dim instFontNames() As String
        Dim iniFonts() As String = {}
        Dim iniEudcFiles() As String = {}

        ' Fills two parallel arrays from the registry, so index i of iniFonts pairs with index i
        ' of iniEudcFiles.
        Settings.LoadFromRegistryEUDC_ALL(iniFonts, iniEudcFiles)
        Dim instEudcFonts As Dictionary(Of String, String) = New Dictionary(Of String, String)

        instEudcFonts.Clear()
        If iniFonts.Length > 0 Then
            For i = 0 To iniFonts.Length - 1
                ' A repeated font name keeps only its first file: for {"A","A"}, only the first
                ' pair is stored.
                If instEudcFonts.ContainsKey(iniFonts(i)) = False Then
                    instEudcFonts.Add(iniFonts(i), iniEudcFiles(i))
                End If
            Next
        End If

        instFontNames = {}
        Dim instFontCollection As System.Drawing.Text.InstalledFontCollection = New System.Drawing.Text.InstalledFontCollection
        instFonts = instFontCollection.Families
        Dim cnt As Integer = 0
        For Each i As System.Drawing.FontFamily In instFonts
            ' Grows the array by one slot per family, so its final length equals the number of
            ' installed families.
            ReDim Preserve instFontNames(cnt)
            instFontNames(cnt) = i.Name
            cnt = cnt + 1
        Next
        instFontCollection.Dispose()
        Array.Sort(instFontNames)
        ListBoxEudcFont.Items.Clear()
        For i = 0 To instFontNames.Length - 1
            ' Fonts that already have an EUDC file linked in the registry are left out of the
            ' list.
            If instEudcFonts.ContainsKey(instFontNames(i)) = False Then
                ListBoxEudcFont.Items.Add(instFontNames(i))
            End If
        Next
        ' Restores the earlier choice by selecting each listed item whose name matches an entry in
        ' Form1.EudcFonts.
        If Form1.EudcFonts.Length > 0 Then
            For j = 0 To ListBoxEudcFont.Items.Count - 1
                For i = 0 To My.Forms.Form1.EudcFonts.Length - 1
                    If ListBoxEudcFont.Items(j) = My.Forms.Form1.EudcFonts(i) Then
                        ListBoxEudcFont.SelectedIndex = j
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If ListBoxEudcFont.SelectedItems.Count = 0 Then
            MessageBox.Show("表示用フォントは１つ以上を選択してください。", "表示用フォントが選択されていません", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Shrinking to one slot discards the old names. The loop then regrows the array, so three
        ' selections give a length of 3.
        ReDim My.Forms.Form1.EudcFonts(0)
        For i = 0 To ListBoxEudcFont.SelectedItems.Count - 1
            ReDim Preserve Form1.EudcFonts(i)
            Form1.EudcFonts(i) = ListBoxEudcFont.SelectedItems(i)
        Next
        ' The flag is set only on the confirmed path. Cancel leaves both the flag and EudcFonts
        ' untouched.
        Form1.EudcFontSelecter = True
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
