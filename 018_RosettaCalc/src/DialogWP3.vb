''' <summary>
''' The 3-digit mapping (マッピング（３桁入力）) that the settings dialog's BTN3WP1–3 open: the text that
''' each input number 000–999 maps to, edited one 区画 (a hundred numbers) at a time. UserWP3.txt holds
''' one mapped number a line, the number and its text tab-separated (UTF-16, as the other user files).
''' OK saves it and the same table as UserWP3T.txt, which the three keys show as their tooltip;
''' [リセット] takes the install copy UserWP3I.txt.
''' </summary>
Public Class DialogWP3

    Private dtTblWP3 As New DataTable("WP3")

    Public Sub New()
        InitializeComponent()
        dtTblWP3.Columns.Add(New DataColumn("入力番号", GetType(String)))
        dtTblWP3.Columns.Add(New DataColumn("文字列", GetType(String)))
        For i As Integer = 0 To 999
            dtTblWP3.Rows.Add(i.ToString("000"), DBNull.Value)
        Next
        DataGridViewWP3.DataSource = New DataView(dtTblWP3, "", "", DataViewRowState.CurrentRows)
    End Sub

    Private Sub DialogWP3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadUserWP3("UserWP3.txt")
        ComboBoxKukaku.SelectedIndex = 0
    End Sub

    Private Sub ReadUserWP3(ByVal txtName As String)
        Dim fileName As String = Form1.AppRoamPath & "\FILES\" & txtName
        For Each r As DataRow In dtTblWP3.Rows
            r(1) = DBNull.Value
        Next
        If System.IO.File.Exists(fileName) = False Then
            MessageBox.Show("マッピング'" & txtName & "'が存在しません。", "ファイルエラー")
            Exit Sub
        End If
        For Each line As String In System.IO.File.ReadAllLines(fileName, System.Text.Encoding.GetEncoding("UTF-16"))
            Dim arrayT() As String = line.Split(Chr(9))
            Dim n As Integer
            If arrayT.Length > 1 AndAlso arrayT(0).Length = 3 AndAlso Integer.TryParse(arrayT(0), n) AndAlso n >= 0 AndAlso arrayT(1) <> "" Then
                dtTblWP3.Rows(n)(1) = arrayT(1)
            End If
        Next
    End Sub

    Private Sub SaveUserWP3()
        Dim sb As New System.Text.StringBuilder()
        For Each r As DataRow In dtTblWP3.Rows
            If r(1) IsNot DBNull.Value AndAlso CStr(r(1)) <> "" Then sb.AppendLine(r(0) & Chr(9) & r(1))
        Next
        System.IO.Directory.CreateDirectory(Form1.AppRoamPath & "\FILES")
        For Each txtName As String In {"UserWP3.txt", "UserWP3T.txt"}
            System.IO.File.WriteAllText(Form1.AppRoamPath & "\FILES\" & txtName, sb.ToString, System.Text.Encoding.GetEncoding("UTF-16"))
        Next
    End Sub

    ''' <summary>The grid shows the hundred numbers of the chosen 区画.</summary>
    Private Sub ComboBoxKukaku_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxKukaku.SelectedIndexChanged
        DataGridViewWP3.EndEdit()
        CType(DataGridViewWP3.DataSource, DataView).RowFilter = "入力番号 LIKE '" & ComboBoxKukaku.SelectedIndex & "*'"
    End Sub

    Private Sub ButtonWP3Initialize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWP3Initialize.Click
        ReadUserWP3("UserWP3I.txt")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DataGridViewWP3.EndEdit()
        BindingContext(DataGridViewWP3.DataSource).EndCurrentEdit()
        SaveUserWP3()
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Dispose()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        Dispose()
    End Sub

    Private Sub DialogWP3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dispose()
    End Sub

End Class
