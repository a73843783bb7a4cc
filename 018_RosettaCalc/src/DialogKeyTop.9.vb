' Loads digit glyph sets into a one-row grid and ten preview buttons when the user picks a set. It
' also fills the gaiji sample labels and raises a custom tooltip when the mouse enters a button or
' sample label. RBAL_CheckedChanged finds the checked RBAL button and splits its index between
' SyoGengoChoosed (the RBxL range) and KisuuhouChoosed (the rest). Each of those fills SCNM and
' the grid row and copies the paired label's font name and colours. RePresent then copies SCNM or
' TKNM onto EXbL and selects the font name in ListBox1. The selection and redraw routines return
' early while initialized is False, and every MouseEnter handler ends by passing two tooltip texts
' and the sender's Tag to DialogToolTipShow.
Option Explicit On 

Imports System.Runtime.InteropServices

Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ten preview buttons at indices 0 to 9; RePresent writes one digit string into each, so the
    ''' array must hold at least ten entries.
    ''' </summary>
    Dim EXbL() As ExButtonL
    ''' <summary>
    ''' Radio buttons for the first group of choices; RBxL(i) pairs with LBxL(i), and RBxL.Length is
    ''' the point where an RBAL index stops meaning SyoGengoChoosed and starts meaning
    ''' KisuuhouChoosed.
    ''' </summary>
    Dim RBxL() As RadioButton
    ''' <summary>
    ''' Sample labels parallel to RBxL; the chosen index supplies the grid's font name and colours,
    ''' and on hover the tooltip font.
    ''' </summary>
    Dim LBxL() As Label
    ''' <summary>
    ''' Radio buttons for the second group, searched by Name on hover; RBxx(i) pairs with LBxx(i).
    ''' </summary>
    Dim RBxx() As RadioButton
    ''' <summary>
    ''' Sample labels parallel to RBxx, read at the same index by KisuuhouChoosed and
    ''' RBxx_MouseEnter.
    ''' </summary>
    Dim LBxx() As Label

    ''' <summary>
    ''' Font rebuilt at size 18 on each selection; RePresent reads only its Name from it.
    ''' </summary>
    Dim fa As Font

    ''' <summary>
    ''' Radio buttons whose ToolTip1 text TokuteiGaiji_TextInit sets to the row of ten characters
    ''' shown in the matching TokuteiGaijiLBS row.
    ''' </summary>
    Dim TokuteiGaijiRBS() As RadioButton
    ''' <summary>
    ''' Radio buttons whose ToolTip1 text MyGaiji_TextInit sets to the space-joined digit strings of
    ''' the matching MyGaijis entry.
    ''' </summary>
    Dim MyGaijiRBS() As RadioButton

    ''' <summary>
    ''' Fore colour copied from the label of the latest choice, set together with BC.
    ''' </summary>
    Dim FC As Color
    ''' <summary>
    ''' Back colour copied from the label of the latest choice, set in both choice routines.
    ''' </summary>
    Dim BC As Color
    '
    '--------------------------------------------------------
    '
    Private Sub RBAL_CheckedChanged(sender As Object, e As EventArgs) _
        Handles RBxx38.CheckedChanged, RBxx37.CheckedChanged, RBxx36.CheckedChanged, RBxx35.CheckedChanged, RBxx34.CheckedChanged, RBxx33.CheckedChanged, RBxx32.CheckedChanged, RBxx31.CheckedChanged, RBxx30.CheckedChanged, RBxx29.CheckedChanged, RBxx28.CheckedChanged, RBxx27.CheckedChanged, RBxx26.CheckedChanged, RBxx25.CheckedChanged, RBxx24.CheckedChanged, RBxx23.CheckedChanged, RBxx22.CheckedChanged, RBxx21.CheckedChanged, RBxx20.CheckedChanged, RBxx19.CheckedChanged, RBxx18.CheckedChanged, RBxx17.CheckedChanged, RBxx16.CheckedChanged, RBxx15.CheckedChanged, RBxx14.CheckedChanged, RBxx13.CheckedChanged, RBxx12.CheckedChanged, RBxx11.CheckedChanged, RBxx10.CheckedChanged, RBxx09.CheckedChanged, RBxx08.CheckedChanged, RBxx07.CheckedChanged, RBxx06.CheckedChanged, RBxx05.CheckedChanged, RBxx04.CheckedChanged, RBxx03.CheckedChanged, RBxx02.CheckedChanged, RBxx01.CheckedChanged, RBxL56.CheckedChanged, RBxL55.CheckedChanged, RBxL54.CheckedChanged, RBxL52.CheckedChanged, RBxL51.CheckedChanged, RBxL53.CheckedChanged, RBxL50.CheckedChanged, RBxL47.CheckedChanged, RBxL49.CheckedChanged, RBxL40.CheckedChanged, RBxL41.CheckedChanged, RBxL45.CheckedChanged, RBxL48.CheckedChanged, RBxL39.CheckedChanged, RBxL38.CheckedChanged, RBxL46.CheckedChanged, RBxL44.CheckedChanged, RBxL42.CheckedChanged, RBxL43.CheckedChanged, RBxL37.CheckedChanged, RBxL33.CheckedChanged, RBxL32.CheckedChanged, RBxL35.CheckedChanged, RBxL34.CheckedChanged, RBxL36.CheckedChanged, RBxL26.CheckedChanged, RBxL25.CheckedChanged, RBxL02.CheckedChanged, RBxL19.CheckedChanged, RBxL00.CheckedChanged, RBxL01.CheckedChanged, RBxL03.CheckedChanged, RBxL04.CheckedChanged, RBxL05.CheckedChanged, RBxL06.CheckedChanged, RBxL07.CheckedChanged, RBxL28.CheckedChanged, RBxL08.CheckedChanged, RBxL09.CheckedChanged, RBxL10.CheckedChanged, RBxL11.CheckedChanged, RBxL12.CheckedChanged, RBxL29.CheckedChanged, RBxL30.CheckedChanged, RBxL13.CheckedChanged, RBxL18.CheckedChanged, RBxL27.CheckedChanged, RBxL31.CheckedChanged, RBxL17.CheckedChanged, RBxL16.CheckedChanged, RBxL15.CheckedChanged, RBxL14.CheckedChanged, RBxL20.CheckedChanged, RBxL21.CheckedChanged, RBxL22.CheckedChanged, RBxL23.CheckedChanged, RBxL24.CheckedChanged, RBxx39.CheckedChanged, RBxx41.CheckedChanged, RBxx40.CheckedChanged, RBxx42.CheckedChanged, RBxx43.CheckedChanged, RBxx47.CheckedChanged, RBxx46.CheckedChanged, RBxx45.CheckedChanged, RBxx44.CheckedChanged, RBxx48.CheckedChanged, RBxx54.CheckedChanged, RBxx53.CheckedChanged, RBxx52.CheckedChanged, RBxx51.CheckedChanged, RBxx50.CheckedChanged, RBxx49.CheckedChanged, RBxx58.CheckedChanged, RBxx57.CheckedChanged, RBxx56.CheckedChanged, RBxx55.CheckedChanged, RBxx64.CheckedChanged, RBxx63.CheckedChanged, RBxx62.CheckedChanged, RBxx61.CheckedChanged, RBxx60.CheckedChanged, RBxx59.CheckedChanged, RBxx65.CheckedChanged, RBxx67.CheckedChanged, RBxx66.CheckedChanged, RBxx71.CheckedChanged, RBxx70.CheckedChanged, RBxx69.CheckedChanged, RBxx68.CheckedChanged, RBxx73.CheckedChanged, RBxx72.CheckedChanged, RBxL64.CheckedChanged, RBxL63.CheckedChanged, RBxL62.CheckedChanged, RBxL61.CheckedChanged, RBxL60.CheckedChanged, RBxL59.CheckedChanged, RBxL58.CheckedChanged, RBxL57.CheckedChanged, RBxx75.CheckedChanged, RBxx74.CheckedChanged, RBxx77.CheckedChanged, RBxx76.CheckedChanged, RBxx78.CheckedChanged, RBxx80.CheckedChanged, RBxx79.CheckedChanged, RBxx81.CheckedChanged, RBxx82.CheckedChanged, RBxx83.CheckedChanged, RBxx84.CheckedChanged, RBxx86.CheckedChanged, RBxx85.CheckedChanged, RBxx87.CheckedChanged, RBxx88.CheckedChanged, RBxx89.CheckedChanged, RBxy00.CheckedChanged, RBxx91.CheckedChanged, RBxy03.CheckedChanged, RBxy04.CheckedChanged, RBxy02.CheckedChanged, RBxy01.CheckedChanged, RBxy08.CheckedChanged, RBxy07.CheckedChanged, RBxy06.CheckedChanged, RBxy05.CheckedChanged, RBxL65.CheckedChanged, RBxx90.CheckedChanged
        ' Shared CheckedChanged handler for every selectable button. CheckedChanged is raised for
        ' a button being cleared as well as for one being checked. The handler therefore ignores
        ' sender and looks up whichever RBAL button is checked now, so repeated calls for one
        ' click reach the same result.
        If initialized = False Then Exit Sub

        ' Picking any digit set turns off the base-font option before the new set is loaded.
        CheckBoxBaseFont.Checked = False

        '
        ' check SyoGengou/Kisuuhou from RBAL
        '
        Dim SyoGengou As Integer = 0
        ' If no RBAL button is checked, SyoGengou stays 0 and the first RBxL entry is loaded.
        Dim i As Integer
        ' Scans RBAL in order, so RBAL must already be filled before initialized becomes True.
        For i = 0 To RBAL.Length - 1
            If RBAL(i).Checked = True Then
                SyoGengou = i
                ' Setting i to Length makes Next step past the upper bound, ending the scan at the
                ' first checked button.
                i = RBAL.Length       ' exit from loop
            End If
        Next

        ' RBAL is read as the RBxL entries followed by the RBxx entries. Example: with 66 buttons
        ' in RBxL, index 10 loads SyoGengo entry 10, while index 70 becomes 70 - 66 = 4 and loads
        ' Kisuuhou entry 4.
        If SyoGengou <= RBxL.Length - 1 Then
            SyoGengoChoosed(SyoGengou)
        Else
            SyoGengou = SyoGengou - RBxL.Length
            ' The rebased index must also be valid for LBxx and for the 100-row Kisuuhou table.
            KisuuhouChoosed(SyoGengou)
        End If

        ' Runs after SCNM and the grid style are updated, so the preview buttons and the font list
        ' pick up the new choice.
        RePresent()

        ' Drops the grid's selection highlight so the row shows the colours just applied rather
        ' than selection colours.
        DataGridViewSC.ClearSelection()
    End Sub
    '
    '--------------------------------------------------------
    '
    Private Sub SyoGengoChoosed(ByVal n As Integer)
        ' Loads SyoGengo set n. The digit table is requested with a flag taken from
        ' Dialog2.CheckBoxGaiji, and row n's first ten strings go into SCNM and the grid row. The
        ' grid and BC/FC then take LBxL(n)'s font name and colours. n must be a valid index for
        ' both SC and LBxL.
        If Initialized = False Then Exit Sub

        Dim j As Integer
        ' Jagged table of 66 rows (0 to 65); only row n is read, and that row needs at least ten
        ' entries.
        Dim SC(65)() As String
        Dim bb As String

        ' The flag is the string "1" when the gaiji option is checked and "0" otherwise, and it
        ' decides which digit forms the table request uses.
        bb = ""
        If Dialog2.CheckBoxGaiji.Checked = True Then
            bb = "1"
        Else
            bb = "0"
        End If

        ' Form1.SyoGengoDigits receives the table and the flag; row n of SC is then read as the
        ' strings for digits 0 through 9.
        Form1.SyoGengoDigits(SC, bb)
        ' Column j of grid row 0 holds digit j, so the grid needs at least ten columns and one
        ' row.
        For j = 0 To 9
            ' SCNM keeps the same ten strings so that RePresent can copy them onto the preview
            ' buttons.
            SCNM(j) = SC(n)(j)
            DataGridViewSC(j, 0).Value = SCNM(j)
        Next

        ' Only the label's font family is reused; the grid always gets size 18, whatever size the
        ' label has.
        fa = New Font(LBxL(n).Font.Name.ToString, 18)
        ' Setting the default row style restyles the whole row at once, instead of each cell
        ' separately.
        DataGridViewSC.RowsDefaultCellStyle.Font = fa
        DataGridViewSC.RowsDefaultCellStyle.BackColor = LBxL(n).BackColor
        DataGridViewSC.RowsDefaultCellStyle.ForeColor = LBxL(n).ForeColor

        BC = LBxL(n).BackColor
        FC = LBxL(n).ForeColor
    End Sub
    '
    '--------------------------------------------------------
    '
    Private Sub KisuuhouChoosed(ByVal n As Integer)
        ' Same steps as SyoGengoChoosed, but the digits come from KisuuhouDigits and the font and
        ' colours come from LBxx(n). Here n is the RBAL index minus RBxL.Length.
        If initialized = False Then Exit Sub

        Dim i As Integer
        ' 100 rows (0 to 99), so n must be below 100 as well as within LBxx.
        Dim kisuuD(99)() As String

        ' KisuuhouDigits is given the table; row n is then read for digits 0 through 9. Unlike the
        ' SyoGengo path, no gaiji flag is passed.
        Call KisuuhouDigits(kisuuD)

        For i = 0 To 9
            SCNM(i) = kisuuD(n)(i)
            DataGridViewSC(i, 0).Value = SCNM(i)
        Next

        ' The grid takes LBxx(n)'s family at size 18, the same size as the SyoGengo path, so
        ' switching between groups keeps the row height steady.
        fa = New Font(LBxx(n).Font.Name.ToString, 18)
        DataGridViewSC.RowsDefaultCellStyle.Font = fa
        DataGridViewSC.RowsDefaultCellStyle.BackColor = LBxx(n).BackColor
        DataGridViewSC.RowsDefaultCellStyle.ForeColor = LBxx(n).ForeColor

        BC = LBxx(n).BackColor
        FC = LBxx(n).ForeColor
    End Sub
    '
    '--------------------------------------------------------
    '  
    Private Sub RePresent()
        ' Copies the current ten digit strings onto the EXbL buttons and selects the matching font
        ' in ListBox1. RadioButtonSelect decides the source: when it is checked, SCNM (set by the
        ' choice routines) is used, otherwise TKNM. Both arrays need ten entries.
        If initialized = False Then Exit Sub

        ' Clears the base-font option again, so it is off whichever caller reaches this routine.
        CheckBoxBaseFont.Checked = False

        Dim i As Integer

        For i = 0 To 9
            If RadioButtonSelect.Checked = True Then
                EXbL(i).Text = SCNM(i)
            Else
                EXbL(i).Text = TKNM(i)
            End If
            ' Refresh repaints each button at once instead of waiting for the next paint cycle.
            EXbL(i).Refresh()
        Next

        ' The font name comes from the grid that backs the current source: DataGridViewSC for
        ' SCNM, DataGridViewNB for TKNM. The size 18 has no effect on the name match below.
        If RadioButtonSelect.Checked = True Then
            fa = New Font(DataGridViewSC.RowsDefaultCellStyle.Font.Name.ToString, 18)
        Else
            fa = New Font(DataGridViewNB.RowsDefaultCellStyle.Font.Name.ToString, 18)
        End If

        ' Selects the first ListBox1 item whose text equals the font name; if no item matches, the
        ' existing selection is left as it was.
        For i = 0 To ListBox1.Items.Count - 1
            If ListBox1.Items(i).ToString = fa.Name.ToString Then
                ListBox1.SelectedIndex = i
                ' Forces the loop to end after the first match, the same early-exit idiom used in
                ' the RBAL scan.
                i = ListBox1.Items.Count
            End If
        Next
    End Sub
    '
    '--------------------------------------------------------
    '  
    Private Sub TokuteiGaiji_TextInit()
        ' Fills every TokuteiGaijiLBS label with one string and sets each TokuteiGaijiRBS tooltip
        ' to its row's ten strings run together. Dialog2.CheckBoxGaiji picks the table: checked
        ' uses TG, which is built from numeric code points, otherwise GT, which is built from
        ' literal characters. Label row i reads row i of the chosen table, so TokuteiGaijiLBS may
        ' have at most ten rows of at most ten labels. TokuteiGaijiRBS needs an entry for each
        ' row.
        Dim i, j, k As Integer

        Dim number As String
        ' Ten rows of ten single-character strings, one per label position, used when the gaiji
        ' option is on.
        Dim TG(9)() As String

        TG(0) = {
        ChrW(57520), ChrW(57521), ChrW(57522), ChrW(57523), ChrW(57524),
        ChrW(57525), ChrW(57526), ChrW(57527), ChrW(57528), ChrW(57529)}
        TG(1) = {
        ChrW(58208), ChrW(58209), ChrW(58210), ChrW(58211), ChrW(58212),
        ChrW(58213), ChrW(58214), ChrW(58215), ChrW(58216), ChrW(58217)}
        TG(2) = {
        ChrW(58240), ChrW(58241), ChrW(58242), ChrW(58243), ChrW(58244),
        ChrW(58245), ChrW(58246), ChrW(58247), ChrW(58248), ChrW(58249)}
        TG(3) = {
        ChrW(58224), ChrW(58225), ChrW(58226), ChrW(58227), ChrW(58228),
        ChrW(58229), ChrW(58230), ChrW(58231), ChrW(58232), ChrW(58233)}
        TG(4) = {
        ChrW(58192), ChrW(58193), ChrW(58194), ChrW(58195), ChrW(58196),
        ChrW(58197), ChrW(58198), ChrW(58199), ChrW(58200), ChrW(58201)}
        TG(5) = {
        ChrW(58288), ChrW(58289), ChrW(58290), ChrW(58291), ChrW(58292),
        ChrW(58293), ChrW(58294), ChrW(58295), ChrW(58296), ChrW(58297)}
        TG(6) = {
        ChrW(58304), ChrW(58305), ChrW(58306), ChrW(58307), ChrW(58308),
        ChrW(58309), ChrW(58310), ChrW(58311), ChrW(58312), ChrW(58313)}
        TG(7) = {
        ChrW(58256), ChrW(58257), ChrW(58258), ChrW(58259), ChrW(58260),
        ChrW(58261), ChrW(58262), ChrW(58263), ChrW(58264), ChrW(58265)}
        TG(8) = {
        ChrW(58320), ChrW(58321), ChrW(58322), ChrW(58323), ChrW(58324),
        ChrW(58325), ChrW(58326), ChrW(58327), ChrW(58328), ChrW(58329)}
        TG(9) = {
        ChrW(58480), ChrW(58481), ChrW(58482), ChrW(58483), ChrW(58484),
        ChrW(58485), ChrW(58486), ChrW(58487), ChrW(58488), ChrW(58489)}

        ' Second table with the same ten-by-ten shape as TG, used when the gaiji option is off;
        ' row i here lines up with row i of TG.
        Dim GT(9)() As String

        GT(0) = {
        "𑃰", "𑃱", "𑃲", "𑃳", "𑃴",
        "𑃵", "𑃶", "𑃷", "𑃸", "𑃹"}
        GT(1) = {
        "𑋰", "𑋱", "𑋲", "𑋳", "𑋴",
        "𑋵", "𑋶", "𑋷", "𑋸", "𑋹"}
        GT(2) = {
        "𑙐", "𑙑", "𑙒", "𑙓", "𑙔",
        "𑙕", "𑙖", "𑙗", "𑙘", "𑙙"}
        GT(3) = {
        "𑓐", "𑓑", "𑓒", "𑓓", "𑓔",
        "𑓕", "𑓖", "𑓗", "𑓘", "𑓙"}
        GT(4) = {
        "෦", "෧", "෨", "෩", "෪",
        "෫", "෬", "෭", "෮", "෯"}
        GT(5) = {
        "𖩠", "𖩡", "𖩢", "𖩣", "𖩤",
        "𖩥", "𖩦", "𖩧", "𖩨", "𖩩"}
        GT(6) = {
        "꧰", "꧱", "꧲", "꧳", "꧴",
        "꧵", "꧶", "꧷", "꧸", "꧹"}
        GT(7) = {
        "𑣠", "𑣡", "𑣢", "𑣣", "𑣤",
        "𑣥", "𑣦", "𑣧", "𑣨", "𑣩"}
        GT(8) = {
        "𖭐", "𖭑", "𖭒", "𖭓", "𖭔",
        "𖭕", "𖭖", "𖭗", "𖭘", "𖭙"}
        GT(9) = {
        "𑜰", "𑜱", "𑜲", "𑜳", "𑜴",
        "𑜵", "𑜶", "𑜷", "𑜸", "𑜹"}

        number = ""

        ' The branch is chosen once for the whole grid of labels, so the two tables are never
        ' mixed.
        If Dialog2.CheckBoxGaiji.Checked = True Then
            For i = 0 To TokuteiGaijiLBS.Length - 1
                ' number restarts for each row, so each tooltip holds only that row's strings.
                number = ""
                For j = 0 To TokuteiGaijiLBS(i).Length - 1
                    number = number & TG(i)(j)
                    TokuteiGaijiLBS(i)(j).Text = TG(i)(j)
                Next
                ' Example: a row holding the strings c0 to c9 gives the tooltip text c0c1c2…c9,
                ' with no separators.
                ToolTip1.SetToolTip(TokuteiGaijiRBS(i), number)
            Next
        Else
            ' Same loop as above, but reading GT instead of TG.
            For i = 0 To TokuteiGaijiLBS.Length - 1
                number = ""
                For j = 0 To TokuteiGaijiLBS(i).Length - 1
                    number = number & GT(i)(j)
                    TokuteiGaijiLBS(i)(j).Text = GT(i)(j)
                Next
                ToolTip1.SetToolTip(TokuteiGaijiRBS(i), number)
            Next
        End If

    End Sub
    '
    '--------------------------------------------------------
    '  
    Private Sub MyGaiji_TextInit()
        ' Fills each MyGaijiLBS row from the KisuuhouDigits table. MyGaijis(i) names a table row;
        ' its ten strings go into the labels of row i, and the same strings joined by spaces
        ' become the tooltip of MyGaijiRBS(i). Every MyGaijis value must lie in 0 to 99, and
        ' MyGaijiLBS and MyGaijiRBS need an entry for each.
        Dim i, j As Integer

        Dim kisuuhouD(99)() As String
        Dim number As String

        ' Filled once and then read for every MyGaijis entry.
        Call KisuuhouDigits(kisuuhouD)

        number = ""
        For i = 0 To MyGaijis.Length - 1
            number = ""
            For j = 0 To 9
                ' A space is added only between two non-empty parts: none before the first part,
                ' and none when the current string is empty. Example: the strings "a", "b", "",
                ' "c" build "a", then "a b", then "a b" again, then "a b c".
                If number = "" Or kisuuhouD(MyGaijis(i))(j) = "" Then
                    number = number & kisuuhouD(MyGaijis(i))(j)
                Else
                    number = number & " " & kisuuhouD(MyGaijis(i))(j)
                End If
                ' Empty table entries leave their labels blank, matching the gaps skipped in the
                ' tooltip.
                MyGaijiLBS(i)(j).Text = kisuuhouD(MyGaijis(i))(j)
            Next
            ' The tooltip is set once per row, after all ten strings are joined.
            ToolTip1.SetToolTip(MyGaijiRBS(i), number)
        Next
    End Sub
    '
    '--------------------------------------------------------
    '  
    Private Sub AllGaijiS_FontInit()

        ' Applies the font named in Dialog2.ButtonGaijiFont's Tag to the gaiji labels. This
        ' happens only when the name differs from the font of MyGaijiLBS(0)(0). That single label
        ' stands in for all of them, so a call with an unchanged name does nothing. The Tag must
        ' be set, since ToString is called on it, and MyGaijiLBS must have a first row.
        Dim myfontname As String = Dialog2.ButtonGaijiFont.Tag.ToString
        ' Starting size, used as is for the TokuteiGaiji labels; the MyGaiji loop overwrites it
        ' with each label's own size.
        Dim size As Single = 9
        Dim style As FontStyle = FontStyle.Regular

        If myfontname <> MyGaijiLBS(0)(0).Font.Name Then

            ' This one Font object is shared by every TokuteiGaiji label.
            Dim afont As Font = New Font(myfontname, size, style)

            ' The waiting dialog's two status lines are set before it is shown, so its first paint
            ' already carries them.
            DialogWaiting.Label1.Text = "準備しています。。。"
            DialogWaiting.Label2.Text = "外字用フォントを調整しています。"

            Dim MyLocS As Point = New Point(0, 0)
            ' Centres the waiting dialog over this form. Example: a form at X 100 that is 800
            ' wide, with a dialog 300 wide, gives 100 + 400 - 150 = 350. CInt rounds any
            ' fractional result to a whole pixel.
            MyLocS.X = CInt(Me.Location.X + (Me.Width / 2) - (DialogWaiting.Width / 2))
            MyLocS.Y = CInt(Me.Location.Y + (Me.Height / 2) - (DialogWaiting.Height / 2))
            DialogWaiting.Location = MyLocS
            DialogWaiting.Show()
            ' Lets the waiting dialog paint before the label loops keep the UI thread busy.
            Application.DoEvents()

            Dim i, j, k As Integer

            ' TokuteiGaiji labels change font only while the gaiji option is checked; otherwise
            ' they keep whatever font they had.
            If Dialog2.CheckBoxGaiji.Checked = True Then
                For j = 0 To TokuteiGaijiLBS.Length - 1
                    For k = 0 To TokuteiGaijiLBS(j).Length - 1
                        TokuteiGaijiLBS(j)(k).Font = afont
                    Next
                Next
            End If

            ' Covers one label row per MyGaijis entry, ten labels each, the same shape that
            ' MyGaiji_TextInit fills.
            For i = 0 To MyGaijis.Length - 1
                For j = 0 To 9
                    ' Each MyGaiji label keeps its own size and only the family changes, so a new
                    ' Font is built for every label.
                    size = MyGaijiLBS(i)(j).Font.Size
                    afont = New Font(myfontname, size, style)
                    MyGaijiLBS(i)(j).Font = afont
                Next
            Next

            ' Hidden only if it is still visible, after every label has been updated.
            If DialogWaiting.Visible = True Then DialogWaiting.Visible = False
        End If

    End Sub
    '
    '--------------------------------------------------------
    '  RadioButtonL
    '
    Private Sub RBxL_MouseEnter(sender As Object, e As EventArgs) _
        Handles RBxL56.MouseEnter, RBxL55.MouseEnter, RBxL54.MouseEnter, RBxL52.MouseEnter, RBxL51.MouseEnter, RBxL53.MouseEnter, RBxL47.MouseEnter, RBxL49.MouseEnter, RBxL40.MouseEnter, RBxL41.MouseEnter, RBxL45.MouseEnter, RBxL48.MouseEnter, RBxL39.MouseEnter, RBxL38.MouseEnter, RBxL46.MouseEnter, RBxL44.MouseEnter, RBxL42.MouseEnter, RBxL43.MouseEnter, RBxL37.MouseEnter, RBxL33.MouseEnter, RBxL32.MouseEnter, RBxL35.MouseEnter, RBxL34.MouseEnter, RBxL36.MouseEnter, RBxL26.MouseEnter, RBxL25.MouseEnter, RBxL02.MouseEnter, RBxL19.MouseEnter, RBxL00.MouseEnter, RBxL01.MouseEnter, RBxL03.MouseEnter, RBxL04.MouseEnter, RBxL05.MouseEnter, RBxL06.MouseEnter, RBxL07.MouseEnter, RBxL28.MouseEnter, RBxL08.MouseEnter, RBxL09.MouseEnter, RBxL10.MouseEnter, RBxL11.MouseEnter, RBxL12.MouseEnter, RBxL29.MouseEnter, RBxL30.MouseEnter, RBxL13.MouseEnter, RBxL18.MouseEnter, RBxL27.MouseEnter, RBxL31.MouseEnter, RBxL17.MouseEnter, RBxL16.MouseEnter, RBxL15.MouseEnter, RBxL14.MouseEnter, RBxL20.MouseEnter, RBxL21.MouseEnter, RBxL22.MouseEnter, RBxL23.MouseEnter, RBxL24.MouseEnter
        ' Raises the custom tooltip for an RBxL button. The sender is matched to RBxL by Name to
        ' find the paired LBxL label, whose font becomes ToolTipFont; if no name matches, index 0
        ' is used. The tooltip takes the button's colours, and focus moves to Panel2 before
        ' DialogToolTipShow receives ToolTip1's and ToolTip2's texts for the button plus its Tag.
        Dim idx As Integer
        Dim i As Integer
        Dim exB As RadioButton
        exB = CType(sender, RadioButton)

        idx = 0
        ' Linear search by Name; the result depends on RBxL and LBxL staying in the same order.
        For i = 0 To RBxL.Length - 1
            If RBxL(i).Name = exB.Name Then
                idx = i
                i = RBxL.Length       ' exit from loop
            End If
        Next

        ToolTipFont = LBxL(idx).Font
        ToolTip1.BackColor = exB.BackColor
        ToolTip1.ForeColor = exB.ForeColor

        Panel2.Focus()

        ' sender.tag is resolved at run time on Object, so whatever the Tag holds is passed
        ' through unchanged.
        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)

    End Sub
    '
    '--------------------------------------------------------
    '  RadioButtonL
    '
    Private Sub RBxLx_MouseEnter(sender As Object, e As EventArgs) _
        Handles RBxL50.MouseEnter, RBxL64.MouseEnter, RBxL63.MouseEnter, RBxL62.MouseEnter, RBxL61.MouseEnter, RBxL60.MouseEnter, RBxL59.MouseEnter, RBxL58.MouseEnter, RBxL57.MouseEnter, RBxL65.MouseEnter
        ' Same lookup and tooltip colouring as RBxL_MouseEnter, for the RBxL buttons handled here,
        ' which also rebuild their ToolTip2 text on every entry.
        Dim idx As Integer
        Dim i As Integer
        Dim exB As RadioButton
        exB = CType(sender, RadioButton)

        idx = 0
        For i = 0 To RBxL.Length - 1
            If RBxL(i).Name = exB.Name Then
                idx = i
                i = RBxL.Length       ' exit from loop
            End If
        Next

        ToolTipFont = LBxL(idx).Font
        ToolTip1.BackColor = exB.BackColor
        ToolTip1.ForeColor = exB.ForeColor

        ' The text is built fresh from the Tag each time, so the appended note never stacks up
        ' over repeated hovers. The Tag must be set, since ToString is called on it.
        Dim Tips As String = exB.Tag.ToString
        ' The second line reports the state of the gaiji option: one bracketed note when
        ' Dialog2.CheckBoxGaiji is checked, a different one when it is not.
        If Dialog2.CheckBoxGaiji.Checked = True Then
            Tips = Tips & vbCrLf & "【特定外字を適用中】"
        Else
            Tips = Tips & vbCrLf & "【特定外字が利用可能】"
        End If
        ' Set before DialogToolTipShow reads ToolTip2 back, so the dialog shows the note for the
        ' current state.
        ToolTip2.SetToolTip(exB, Tips)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub
    '
    '--------------------------------------------------------
    '  RadioButtonx
    '
    Private Sub RBxx_MouseEnter(sender As Object, e As EventArgs) _
        Handles RBxx38.MouseEnter, RBxx37.MouseEnter, RBxx36.MouseEnter, RBxx35.MouseEnter, RBxx34.MouseEnter, RBxx33.MouseEnter, RBxx32.MouseEnter, RBxx31.MouseEnter, RBxx30.MouseEnter, RBxx29.MouseEnter, RBxx28.MouseEnter, RBxx27.MouseEnter, RBxx26.MouseEnter, RBxx25.MouseEnter, RBxx24.MouseEnter, RBxx23.MouseEnter, RBxx22.MouseEnter, RBxx21.MouseEnter, RBxx20.MouseEnter, RBxx19.MouseEnter, RBxx18.MouseEnter, RBxx17.MouseEnter, RBxx16.MouseEnter, RBxx15.MouseEnter, RBxx14.MouseEnter, RBxx13.MouseEnter, RBxx12.MouseEnter, RBxx11.MouseEnter, RBxx10.MouseEnter, RBxx09.MouseEnter, RBxx08.MouseEnter, RBxx07.MouseEnter, RBxx06.MouseEnter, RBxx05.MouseEnter, RBxx04.MouseEnter, RBxx03.MouseEnter, RBxx02.MouseEnter, RBxx01.MouseEnter, RBxx39.MouseEnter, RBxx41.MouseEnter, RBxx42.MouseEnter, RBxx43.MouseEnter, RBxx47.MouseEnter, RBxx46.MouseEnter, RBxx45.MouseEnter, RBxx44.MouseEnter, RBxx48.MouseEnter, RBxx54.MouseEnter, RBxx53.MouseEnter, RBxx52.MouseEnter, RBxx51.MouseEnter, RBxx50.MouseEnter, RBxx49.MouseEnter, RBxx58.MouseEnter, RBxx57.MouseEnter, RBxx56.MouseEnter, RBxx55.MouseEnter, RBxx64.MouseEnter, RBxx63.MouseEnter, RBxx62.MouseEnter, RBxx61.MouseEnter, RBxx60.MouseEnter, RBxx59.MouseEnter, RBxx65.MouseEnter, RBxx67.MouseEnter, RBxx66.MouseEnter, RBxx71.MouseEnter, RBxx70.MouseEnter, RBxx69.MouseEnter, RBxx68.MouseEnter, RBxx73.MouseEnter, RBxx72.MouseEnter, RBxx75.MouseEnter, RBxx74.MouseEnter, RBxx77.MouseEnter, RBxx76.MouseEnter, RBxx78.MouseEnter, RBxx80.MouseEnter, RBxx79.MouseEnter, RBxx81.MouseEnter, RBxx82.MouseEnter, RBxx83.MouseEnter, RBxx84.MouseEnter, RBxx86.MouseEnter, RBxx85.MouseEnter, RBxx87.MouseEnter, RBxx88.MouseEnter, RBxx89.MouseEnter, RBxy00.MouseEnter, RBxx91.MouseEnter, RBxy03.MouseEnter, RBxy04.MouseEnter, RBxy02.MouseEnter, RBxy01.MouseEnter, RBxy08.MouseEnter, RBxy07.MouseEnter, RBxy06.MouseEnter, RBxy05.MouseEnter, RBxx90.MouseEnter
        ' Counterpart of RBxL_MouseEnter for the RBxx buttons. The Name match runs over RBxx, and
        ' the font comes from LBxx at the same index, falling back to index 0 when nothing
        ' matches.
        Dim idx As Integer
        Dim i As Integer
        Dim exB As RadioButton
        exB = CType(sender, RadioButton)

        idx = 0
        For i = 0 To RBxx.Length - 1
            If RBxx(i).Name = exB.Name Then
                idx = i
                i = RBxx.Length       ' exit from loop
            End If
        Next

        ToolTipFont = LBxx(idx).Font
        ToolTip1.BackColor = exB.BackColor
        ToolTip1.ForeColor = exB.ForeColor

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub
    '
    '--------------------------------------------------------
    '  Numeric Labels
    '
    Private Sub LBxL0_MouseEnter(sender As Object, e As EventArgs) _
        Handles LBxL090.MouseEnter, LBxL091.MouseEnter, LBxL092.MouseEnter, LBxL093.MouseEnter, LBxL094.MouseEnter, LBxL095.MouseEnter, LBxL096.MouseEnter, LBxL097.MouseEnter, LBxL098.MouseEnter, LBxL099.MouseEnter, LBxL080.MouseEnter, LBxL081.MouseEnter, LBxL082.MouseEnter, LBxL083.MouseEnter, LBxL084.MouseEnter, LBxL085.MouseEnter, LBxL086.MouseEnter, LBxL087.MouseEnter, LBxL088.MouseEnter, LBxL089.MouseEnter, LBxL070.MouseEnter, LBxL071.MouseEnter, LBxL072.MouseEnter, LBxL073.MouseEnter, LBxL074.MouseEnter, LBxL075.MouseEnter, LBxL076.MouseEnter, LBxL077.MouseEnter, LBxL078.MouseEnter, LBxL079.MouseEnter, LBxL060.MouseEnter, LBxL061.MouseEnter, LBxL062.MouseEnter, LBxL063.MouseEnter, LBxL064.MouseEnter, LBxL065.MouseEnter, LBxL066.MouseEnter, LBxL067.MouseEnter, LBxL068.MouseEnter, LBxL069.MouseEnter, LBxL050.MouseEnter, LBxL051.MouseEnter, LBxL052.MouseEnter, LBxL053.MouseEnter, LBxL054.MouseEnter, LBxL055.MouseEnter, LBxL056.MouseEnter, LBxL057.MouseEnter, LBxL058.MouseEnter, LBxL059.MouseEnter, LBxL040.MouseEnter, LBxL041.MouseEnter, LBxL042.MouseEnter, LBxL043.MouseEnter, LBxL044.MouseEnter, LBxL045.MouseEnter, LBxL046.MouseEnter, LBxL047.MouseEnter, LBxL048.MouseEnter, LBxL049.MouseEnter, LBxL030.MouseEnter, LBxL031.MouseEnter, LBxL032.MouseEnter, LBxL033.MouseEnter, LBxL034.MouseEnter, LBxL035.MouseEnter, LBxL036.MouseEnter, LBxL037.MouseEnter, LBxL038.MouseEnter, LBxL039.MouseEnter, LBxL010.MouseEnter, LBxL011.MouseEnter, LBxL012.MouseEnter, LBxL013.MouseEnter, LBxL014.MouseEnter, LBxL015.MouseEnter, LBxL016.MouseEnter, LBxL017.MouseEnter, LBxL018.MouseEnter, LBxL019.MouseEnter, LBxL009.MouseEnter, LBxL008.MouseEnter, LBxL007.MouseEnter, LBxL006.MouseEnter, LBxL005.MouseEnter, LBxL004.MouseEnter, LBxL003.MouseEnter, LBxL002.MouseEnter, LBxL001.MouseEnter, LBxL000.MouseEnter, LBxL029.MouseEnter, LBxL028.MouseEnter, LBxL027.MouseEnter, LBxL026.MouseEnter, LBxL025.MouseEnter, LBxL024.MouseEnter, LBxL023.MouseEnter, LBxL022.MouseEnter, LBxL021.MouseEnter, LBxL020.MouseEnter
        ' Tooltip for a sample label in the LBxL0 block. ToolTip1 shows the label's own text in
        ' its font and colours. ToolTip2 shows one character of the label's name, a separator
        ' character and the font name. Substring(6, 1) takes the seventh character, which is the
        ' last digit of these seven-character names: LBxL057 gives 7. A name shorter than seven
        ' characters would throw.
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ' The tooltip text is set on each entry, so it matches the label's text at the moment of
        ' hovering.
        ToolTip1.SetToolTip(c1, c1.Text)

        ' Example: label LBxL057 in font F gives 7, then the separator, then "( sample font: F)".
        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        ' Focus moves to Panel2 before the tooltip dialog is shown, as in the button handlers.
        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub
    ''' <summary>
    ''' Same tooltip steps as LBxL0_MouseEnter, for the LBxL1 label block; only the handled labels
    ''' differ.
    ''' </summary>
    Private Sub LBxL1_MouseEnter(sender As Object, e As EventArgs) _
   Handles LBxL190.MouseEnter, LBxL191.MouseEnter, LBxL192.MouseEnter, LBxL193.MouseEnter, LBxL194.MouseEnter, LBxL180.MouseEnter, LBxL181.MouseEnter, LBxL182.MouseEnter, LBxL183.MouseEnter, LBxL184.MouseEnter, LBxL185.MouseEnter, LBxL186.MouseEnter, LBxL187.MouseEnter, LBxL188.MouseEnter, LBxL189.MouseEnter, LBxL170.MouseEnter, LBxL171.MouseEnter, LBxL172.MouseEnter, LBxL173.MouseEnter, LBxL174.MouseEnter, LBxL175.MouseEnter, LBxL176.MouseEnter, LBxL177.MouseEnter, LBxL178.MouseEnter, LBxL179.MouseEnter, LBxL160.MouseEnter, LBxL161.MouseEnter, LBxL162.MouseEnter, LBxL163.MouseEnter, LBxL164.MouseEnter, LBxL165.MouseEnter, LBxL166.MouseEnter, LBxL167.MouseEnter, LBxL168.MouseEnter, LBxL169.MouseEnter, LBxL150.MouseEnter, LBxL151.MouseEnter, LBxL152.MouseEnter, LBxL153.MouseEnter, LBxL154.MouseEnter, LBxL155.MouseEnter, LBxL156.MouseEnter, LBxL157.MouseEnter, LBxL158.MouseEnter, LBxL159.MouseEnter, LBxL140.MouseEnter, LBxL141.MouseEnter, LBxL142.MouseEnter, LBxL143.MouseEnter, LBxL144.MouseEnter, LBxL145.MouseEnter, LBxL146.MouseEnter, LBxL147.MouseEnter, LBxL148.MouseEnter, LBxL149.MouseEnter, LBxL130.MouseEnter, LBxL131.MouseEnter, LBxL132.MouseEnter, LBxL133.MouseEnter, LBxL134.MouseEnter, LBxL135.MouseEnter, LBxL136.MouseEnter, LBxL137.MouseEnter, LBxL138.MouseEnter, LBxL139.MouseEnter, LBxL120.MouseEnter, LBxL121.MouseEnter, LBxL122.MouseEnter, LBxL123.MouseEnter, LBxL124.MouseEnter, LBxL125.MouseEnter, LBxL126.MouseEnter, LBxL127.MouseEnter, LBxL128.MouseEnter, LBxL129.MouseEnter, LBxL110.MouseEnter, LBxL111.MouseEnter, LBxL112.MouseEnter, LBxL113.MouseEnter, LBxL114.MouseEnter, LBxL115.MouseEnter, LBxL116.MouseEnter, LBxL117.MouseEnter, LBxL118.MouseEnter, LBxL119.MouseEnter, LBxL100.MouseEnter, LBxL101.MouseEnter, LBxL102.MouseEnter, LBxL103.MouseEnter, LBxL104.MouseEnter, LBxL105.MouseEnter, LBxL106.MouseEnter, LBxL107.MouseEnter, LBxL108.MouseEnter, LBxL109.MouseEnter, LBxL195.MouseEnter, LBxL196.MouseEnter, LBxL197.MouseEnter, LBxL198.MouseEnter, LBxL199.MouseEnter
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub

    ''' <summary>
    ''' Same tooltip steps for the LBxL2 label block, again reading the last digit of the name.
    ''' </summary>
    Private Sub LBxL2_MouseEnter(sender As Object, e As EventArgs) _
   Handles LBxL269.MouseEnter, LBxL268.MouseEnter, LBxL267.MouseEnter, LBxL266.MouseEnter, LBxL265.MouseEnter, LBxL264.MouseEnter, LBxL263.MouseEnter, LBxL262.MouseEnter, LBxL261.MouseEnter, LBxL260.MouseEnter, LBxL259.MouseEnter, LBxL258.MouseEnter, LBxL257.MouseEnter, LBxL256.MouseEnter, LBxL255.MouseEnter, LBxL254.MouseEnter, LBxL253.MouseEnter, LBxL252.MouseEnter, LBxL251.MouseEnter, LBxL250.MouseEnter, LBxL270.MouseEnter, LBxL271.MouseEnter, LBxL272.MouseEnter, LBxL273.MouseEnter, LBxL274.MouseEnter, LBxL275.MouseEnter, LBxL276.MouseEnter, LBxL277.MouseEnter, LBxL278.MouseEnter, LBxL279.MouseEnter, LBxL290.MouseEnter, LBxL291.MouseEnter, LBxL292.MouseEnter, LBxL293.MouseEnter, LBxL294.MouseEnter, LBxL295.MouseEnter, LBxL296.MouseEnter, LBxL297.MouseEnter, LBxL298.MouseEnter, LBxL299.MouseEnter, LBxL280.MouseEnter, LBxL281.MouseEnter, LBxL282.MouseEnter, LBxL283.MouseEnter, LBxL284.MouseEnter, LBxL285.MouseEnter, LBxL286.MouseEnter, LBxL287.MouseEnter, LBxL288.MouseEnter, LBxL289.MouseEnter, LBxL209.MouseEnter, LBxL208.MouseEnter, LBxL207.MouseEnter, LBxL206.MouseEnter, LBxL205.MouseEnter, LBxL204.MouseEnter, LBxL203.MouseEnter, LBxL202.MouseEnter, LBxL201.MouseEnter, LBxL200.MouseEnter, LBxL219.MouseEnter, LBxL218.MouseEnter, LBxL217.MouseEnter, LBxL216.MouseEnter, LBxL210.MouseEnter, LBxL211.MouseEnter, LBxL215.MouseEnter, LBxL212.MouseEnter, LBxL213.MouseEnter, LBxL214.MouseEnter, LBxL229.MouseEnter, LBxL228.MouseEnter, LBxL227.MouseEnter, LBxL226.MouseEnter, LBxL225.MouseEnter, LBxL224.MouseEnter, LBxL223.MouseEnter, LBxL222.MouseEnter, LBxL221.MouseEnter, LBxL220.MouseEnter, LBxL230.MouseEnter, LBxL231.MouseEnter, LBxL232.MouseEnter, LBxL233.MouseEnter, LBxL234.MouseEnter, LBxL235.MouseEnter, LBxL236.MouseEnter, LBxL237.MouseEnter, LBxL238.MouseEnter, LBxL239.MouseEnter, LBxL240.MouseEnter, LBxL241.MouseEnter, LBxL242.MouseEnter, LBxL244.MouseEnter, LBxL243.MouseEnter, LBxL245.MouseEnter, LBxL246.MouseEnter, LBxL249.MouseEnter, LBxL248.MouseEnter, LBxL247.MouseEnter
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub

    ''' <summary>
    ''' Same tooltip steps for the LBxL3 label block.
    ''' </summary>
    Private Sub LBxL3_MouseEnter(sender As Object, e As EventArgs) _
   Handles LBxL399.MouseEnter, LBxL398.MouseEnter, LBxL397.MouseEnter, LBxL396.MouseEnter, LBxL395.MouseEnter, LBxL394.MouseEnter, LBxL393.MouseEnter, LBxL392.MouseEnter, LBxL391.MouseEnter, LBxL390.MouseEnter, LBxL389.MouseEnter, LBxL388.MouseEnter, LBxL387.MouseEnter, LBxL386.MouseEnter, LBxL385.MouseEnter, LBxL384.MouseEnter, LBxL383.MouseEnter, LBxL382.MouseEnter, LBxL381.MouseEnter, LBxL380.MouseEnter, LBxL379.MouseEnter, LBxL378.MouseEnter, LBxL377.MouseEnter, LBxL376.MouseEnter, LBxL375.MouseEnter, LBxL374.MouseEnter, LBxL373.MouseEnter, LBxL372.MouseEnter, LBxL371.MouseEnter, LBxL370.MouseEnter, LBxL369.MouseEnter, LBxL310.MouseEnter, LBxL311.MouseEnter, LBxL312.MouseEnter, LBxL313.MouseEnter, LBxL314.MouseEnter, LBxL315.MouseEnter, LBxL316.MouseEnter, LBxL317.MouseEnter, LBxL318.MouseEnter, LBxL319.MouseEnter, LBxL300.MouseEnter, LBxL301.MouseEnter, LBxL302.MouseEnter, LBxL303.MouseEnter, LBxL304.MouseEnter, LBxL305.MouseEnter, LBxL306.MouseEnter, LBxL307.MouseEnter, LBxL308.MouseEnter, LBxL309.MouseEnter, LBxL320.MouseEnter, LBxL321.MouseEnter, LBxL322.MouseEnter, LBxL323.MouseEnter, LBxL324.MouseEnter, LBxL325.MouseEnter, LBxL326.MouseEnter, LBxL327.MouseEnter, LBxL328.MouseEnter, LBxL329.MouseEnter, LBxL330.MouseEnter, LBxL331.MouseEnter, LBxL332.MouseEnter, LBxL333.MouseEnter, LBxL334.MouseEnter, LBxL335.MouseEnter, LBxL336.MouseEnter, LBxL337.MouseEnter, LBxL338.MouseEnter, LBxL339.MouseEnter, LBxL340.MouseEnter, LBxL341.MouseEnter, LBxL342.MouseEnter, LBxL343.MouseEnter, LBxL344.MouseEnter, LBxL345.MouseEnter, LBxL346.MouseEnter, LBxL347.MouseEnter, LBxL348.MouseEnter, LBxL349.MouseEnter, LBxL350.MouseEnter, LBxL351.MouseEnter, LBxL352.MouseEnter, LBxL353.MouseEnter, LBxL354.MouseEnter, LBxL355.MouseEnter, LBxL356.MouseEnter, LBxL357.MouseEnter, LBxL358.MouseEnter, LBxL359.MouseEnter, LBxL360.MouseEnter, LBxL361.MouseEnter, LBxL362.MouseEnter, LBxL363.MouseEnter, LBxL364.MouseEnter, LBxL365.MouseEnter, LBxL366.MouseEnter, LBxL367.MouseEnter, LBxL368.MouseEnter
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub
    ''' <summary>
    ''' Same tooltip steps for the LBxL4 label block.
    ''' </summary>
    Private Sub LBxL4_MouseEnter(sender As Object, e As EventArgs) _
   Handles LBxL479.MouseEnter, LBxL478.MouseEnter, LBxL477.MouseEnter, LBxL476.MouseEnter, LBxL475.MouseEnter, LBxL474.MouseEnter, LBxL473.MouseEnter, LBxL472.MouseEnter, LBxL471.MouseEnter, LBxL470.MouseEnter, LBxL499.MouseEnter, LBxL498.MouseEnter, LBxL497.MouseEnter, LBxL496.MouseEnter, LBxL495.MouseEnter, LBxL494.MouseEnter, LBxL493.MouseEnter, LBxL492.MouseEnter, LBxL491.MouseEnter, LBxL490.MouseEnter, LBxL409.MouseEnter, LBxL408.MouseEnter, LBxL407.MouseEnter, LBxL406.MouseEnter, LBxL405.MouseEnter, LBxL404.MouseEnter, LBxL403.MouseEnter, LBxL402.MouseEnter, LBxL401.MouseEnter, LBxL400.MouseEnter, LBxL419.MouseEnter, LBxL418.MouseEnter, LBxL417.MouseEnter, LBxL416.MouseEnter, LBxL415.MouseEnter, LBxL414.MouseEnter, LBxL413.MouseEnter, LBxL412.MouseEnter, LBxL411.MouseEnter, LBxL410.MouseEnter, LBxL459.MouseEnter, LBxL458.MouseEnter, LBxL457.MouseEnter, LBxL456.MouseEnter, LBxL455.MouseEnter, LBxL454.MouseEnter, LBxL453.MouseEnter, LBxL452.MouseEnter, LBxL451.MouseEnter, LBxL450.MouseEnter, LBxL489.MouseEnter, LBxL488.MouseEnter, LBxL487.MouseEnter, LBxL486.MouseEnter, LBxL485.MouseEnter, LBxL484.MouseEnter, LBxL483.MouseEnter, LBxL482.MouseEnter, LBxL481.MouseEnter, LBxL480.MouseEnter, LBxL469.MouseEnter, LBxL468.MouseEnter, LBxL467.MouseEnter, LBxL466.MouseEnter, LBxL465.MouseEnter, LBxL464.MouseEnter, LBxL463.MouseEnter, LBxL462.MouseEnter, LBxL461.MouseEnter, LBxL460.MouseEnter, LBxL449.MouseEnter, LBxL448.MouseEnter, LBxL447.MouseEnter, LBxL446.MouseEnter, LBxL445.MouseEnter, LBxL444.MouseEnter, LBxL443.MouseEnter, LBxL442.MouseEnter, LBxL441.MouseEnter, LBxL440.MouseEnter, LBxL429.MouseEnter, LBxL428.MouseEnter, LBxL427.MouseEnter, LBxL426.MouseEnter, LBxL425.MouseEnter, LBxL424.MouseEnter, LBxL423.MouseEnter, LBxL422.MouseEnter, LBxL421.MouseEnter, LBxL420.MouseEnter, LBxL439.MouseEnter, LBxL438.MouseEnter, LBxL437.MouseEnter, LBxL436.MouseEnter, LBxL435.MouseEnter, LBxL434.MouseEnter, LBxL433.MouseEnter, LBxL432.MouseEnter, LBxL431.MouseEnter, LBxL430.MouseEnter
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)

    End Sub
    ''' <summary>
    ''' Same tooltip steps for part of the LBxL5 label block, except that the ToolTip2 text reads "(
    ''' font: " rather than "( sample font: ".
    ''' </summary>
    Private Sub LBxL5_MouseEnter(sender As Object, e As EventArgs) _
   Handles LBxL569.MouseEnter, LBxL568.MouseEnter, LBxL567.MouseEnter, LBxL566.MouseEnter, LBxL565.MouseEnter, LBxL564.MouseEnter, LBxL563.MouseEnter, LBxL562.MouseEnter, LBxL561.MouseEnter, LBxL560.MouseEnter, LBxL559.MouseEnter, LBxL558.MouseEnter, LBxL557.MouseEnter, LBxL556.MouseEnter, LBxL555.MouseEnter, LBxL554.MouseEnter, LBxL553.MouseEnter, LBxL552.MouseEnter, LBxL551.MouseEnter, LBxL550.MouseEnter, LBxL549.MouseEnter, LBxL548.MouseEnter, LBxL547.MouseEnter, LBxL546.MouseEnter, LBxL545.MouseEnter, LBxL544.MouseEnter, LBxL543.MouseEnter, LBxL542.MouseEnter, LBxL541.MouseEnter, LBxL540.MouseEnter, LBxL529.MouseEnter, LBxL528.MouseEnter, LBxL527.MouseEnter, LBxL526.MouseEnter, LBxL525.MouseEnter, LBxL524.MouseEnter, LBxL523.MouseEnter, LBxL522.MouseEnter, LBxL521.MouseEnter, LBxL520.MouseEnter, LBxL519.MouseEnter, LBxL518.MouseEnter, LBxL517.MouseEnter, LBxL516.MouseEnter, LBxL515.MouseEnter, LBxL514.MouseEnter, LBxL513.MouseEnter, LBxL512.MouseEnter, LBxL511.MouseEnter, LBxL510.MouseEnter, LBxL539.MouseEnter, LBxL538.MouseEnter, LBxL537.MouseEnter, LBxL536.MouseEnter, LBxL535.MouseEnter, LBxL534.MouseEnter, LBxL533.MouseEnter, LBxL532.MouseEnter, LBxL531.MouseEnter, LBxL530.MouseEnter
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)

    End Sub
    ''' <summary>
    ''' Same tooltip steps, with the sample-font wording, for the LBxL5 names not taken by
    ''' LBxL5_MouseEnter and for the LBxL6 names.
    ''' </summary>
    Private Sub LBxLx_MouseEnter(sender As Object, e As EventArgs) _
   Handles LBxL509.MouseEnter, LBxL508.MouseEnter, LBxL507.MouseEnter, LBxL506.MouseEnter, LBxL505.MouseEnter, LBxL504.MouseEnter, LBxL503.MouseEnter, LBxL502.MouseEnter, LBxL501.MouseEnter, LBxL500.MouseEnter, LBxL579.MouseEnter, LBxL578.MouseEnter, LBxL577.MouseEnter, LBxL576.MouseEnter, LBxL575.MouseEnter, LBxL574.MouseEnter, LBxL573.MouseEnter, LBxL572.MouseEnter, LBxL571.MouseEnter, LBxL570.MouseEnter, LBxL609.MouseEnter, LBxL608.MouseEnter, LBxL607.MouseEnter, LBxL606.MouseEnter, LBxL605.MouseEnter, LBxL604.MouseEnter, LBxL603.MouseEnter, LBxL602.MouseEnter, LBxL601.MouseEnter, LBxL600.MouseEnter, LBxL599.MouseEnter, LBxL598.MouseEnter, LBxL597.MouseEnter, LBxL596.MouseEnter, LBxL595.MouseEnter, LBxL594.MouseEnter, LBxL593.MouseEnter, LBxL592.MouseEnter, LBxL591.MouseEnter, LBxL590.MouseEnter, LBxL589.MouseEnter, LBxL588.MouseEnter, LBxL587.MouseEnter, LBxL586.MouseEnter, LBxL585.MouseEnter, LBxL584.MouseEnter, LBxL583.MouseEnter, LBxL582.MouseEnter, LBxL581.MouseEnter, LBxL580.MouseEnter, LBxL629.MouseEnter, LBxL628.MouseEnter, LBxL627.MouseEnter, LBxL626.MouseEnter, LBxL625.MouseEnter, LBxL624.MouseEnter, LBxL623.MouseEnter, LBxL622.MouseEnter, LBxL621.MouseEnter, LBxL620.MouseEnter, LBxL619.MouseEnter, LBxL618.MouseEnter, LBxL617.MouseEnter, LBxL616.MouseEnter, LBxL615.MouseEnter, LBxL614.MouseEnter, LBxL613.MouseEnter, LBxL612.MouseEnter, LBxL611.MouseEnter, LBxL610.MouseEnter, LBxL649.MouseEnter, LBxL648.MouseEnter, LBxL647.MouseEnter, LBxL646.MouseEnter, LBxL645.MouseEnter, LBxL644.MouseEnter, LBxL643.MouseEnter, LBxL642.MouseEnter, LBxL641.MouseEnter, LBxL640.MouseEnter, LBxL639.MouseEnter, LBxL638.MouseEnter, LBxL637.MouseEnter, LBxL636.MouseEnter, LBxL635.MouseEnter, LBxL634.MouseEnter, LBxL633.MouseEnter, LBxL632.MouseEnter, LBxL631.MouseEnter, LBxL630.MouseEnter, LBxL659.MouseEnter, LBxL658.MouseEnter, LBxL657.MouseEnter, LBxL656.MouseEnter, LBxL655.MouseEnter, LBxL654.MouseEnter, LBxL653.MouseEnter, LBxL652.MouseEnter, LBxL651.MouseEnter, LBxL650.MouseEnter
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)

    End Sub
    '
    '--------------------------------------------------------
    '  Kisuuhou Labels
    '
    Private Sub LBxx0_MouseEnter(sender As Object, e As EventArgs) _
        Handles LBxx109.MouseEnter, LBxx108.MouseEnter, LBxx107.MouseEnter, LBxx106.MouseEnter, LBxx105.MouseEnter, LBxx104.MouseEnter, LBxx103.MouseEnter, LBxx102.MouseEnter, LBxx101.MouseEnter, LBxx100.MouseEnter, LBxx099.MouseEnter, LBxx098.MouseEnter, LBxx097.MouseEnter, LBxx096.MouseEnter, LBxx095.MouseEnter, LBxx094.MouseEnter, LBxx093.MouseEnter, LBxx092.MouseEnter, LBxx091.MouseEnter, LBxx090.MouseEnter, LBxx089.MouseEnter, LBxx088.MouseEnter, LBxx087.MouseEnter, LBxx086.MouseEnter, LBxx085.MouseEnter, LBxx084.MouseEnter, LBxx083.MouseEnter, LBxx082.MouseEnter, LBxx081.MouseEnter, LBxx080.MouseEnter, LBxx079.MouseEnter, LBxx078.MouseEnter, LBxx077.MouseEnter, LBxx076.MouseEnter, LBxx075.MouseEnter, LBxx074.MouseEnter, LBxx073.MouseEnter, LBxx072.MouseEnter, LBxx071.MouseEnter, LBxx070.MouseEnter, LBxx069.MouseEnter, LBxx068.MouseEnter, LBxx067.MouseEnter, LBxx066.MouseEnter, LBxx065.MouseEnter, LBxx064.MouseEnter, LBxx063.MouseEnter, LBxx062.MouseEnter, LBxx061.MouseEnter, LBxx060.MouseEnter, LBxx059.MouseEnter, LBxx058.MouseEnter, LBxx057.MouseEnter, LBxx056.MouseEnter, LBxx055.MouseEnter, LBxx054.MouseEnter, LBxx053.MouseEnter, LBxx052.MouseEnter, LBxx051.MouseEnter, LBxx050.MouseEnter, LBxx049.MouseEnter, LBxx048.MouseEnter, LBxx047.MouseEnter, LBxx046.MouseEnter, LBxx045.MouseEnter, LBxx044.MouseEnter, LBxx043.MouseEnter, LBxx042.MouseEnter, LBxx041.MouseEnter, LBxx040.MouseEnter, LBxx039.MouseEnter, LBxx038.MouseEnter, LBxx037.MouseEnter, LBxx036.MouseEnter, LBxx035.MouseEnter, LBxx034.MouseEnter, LBxx033.MouseEnter, LBxx032.MouseEnter, LBxx031.MouseEnter, LBxx030.MouseEnter, LBxx029.MouseEnter, LBxx028.MouseEnter, LBxx027.MouseEnter, LBxx026.MouseEnter, LBxx025.MouseEnter, LBxx024.MouseEnter, LBxx023.MouseEnter, LBxx022.MouseEnter, LBxx021.MouseEnter, LBxx020.MouseEnter, LBxx019.MouseEnter, LBxx018.MouseEnter, LBxx017.MouseEnter, LBxx016.MouseEnter, LBxx015.MouseEnter, LBxx014.MouseEnter, LBxx013.MouseEnter, LBxx012.MouseEnter, LBxx011.MouseEnter, LBxx010.MouseEnter
        ' Tooltip for the LBxx labels named 010 to 109, using the same steps as the LBxL label
        ' handlers; Substring(6, 1) again yields the last digit, so LBxx109 gives 9.
        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub

    ''' <summary>
    ''' Same tooltip steps for the LBxx labels named 110 to 209.
    ''' </summary>
    Private Sub LBxx1_MouseEnter(sender As Object, e As EventArgs) _
        Handles LBxx209.MouseEnter, LBxx208.MouseEnter, LBxx207.MouseEnter, LBxx206.MouseEnter, LBxx205.MouseEnter, LBxx204.MouseEnter, LBxx203.MouseEnter, LBxx202.MouseEnter, LBxx201.MouseEnter, LBxx200.MouseEnter, LBxx199.MouseEnter, LBxx198.MouseEnter, LBxx197.MouseEnter, LBxx196.MouseEnter, LBxx195.MouseEnter, LBxx194.MouseEnter, LBxx193.MouseEnter, LBxx192.MouseEnter, LBxx191.MouseEnter, LBxx190.MouseEnter, LBxx189.MouseEnter, LBxx188.MouseEnter, LBxx187.MouseEnter, LBxx186.MouseEnter, LBxx185.MouseEnter, LBxx184.MouseEnter, LBxx183.MouseEnter, LBxx182.MouseEnter, LBxx181.MouseEnter, LBxx180.MouseEnter, LBxx179.MouseEnter, LBxx178.MouseEnter, LBxx177.MouseEnter, LBxx176.MouseEnter, LBxx175.MouseEnter, LBxx174.MouseEnter, LBxx173.MouseEnter, LBxx172.MouseEnter, LBxx171.MouseEnter, LBxx170.MouseEnter, LBxx169.MouseEnter, LBxx168.MouseEnter, LBxx167.MouseEnter, LBxx166.MouseEnter, LBxx165.MouseEnter, LBxx164.MouseEnter, LBxx163.MouseEnter, LBxx162.MouseEnter, LBxx161.MouseEnter, LBxx160.MouseEnter, LBxx159.MouseEnter, LBxx158.MouseEnter, LBxx157.MouseEnter, LBxx156.MouseEnter, LBxx155.MouseEnter, LBxx154.MouseEnter, LBxx153.MouseEnter, LBxx152.MouseEnter, LBxx151.MouseEnter, LBxx150.MouseEnter, LBxx149.MouseEnter, LBxx148.MouseEnter, LBxx147.MouseEnter, LBxx146.MouseEnter, LBxx145.MouseEnter, LBxx144.MouseEnter, LBxx143.MouseEnter, LBxx142.MouseEnter, LBxx141.MouseEnter, LBxx140.MouseEnter, LBxx139.MouseEnter, LBxx138.MouseEnter, LBxx137.MouseEnter, LBxx136.MouseEnter, LBxx135.MouseEnter, LBxx134.MouseEnter, LBxx133.MouseEnter, LBxx132.MouseEnter, LBxx131.MouseEnter, LBxx130.MouseEnter, LBxx129.MouseEnter, LBxx128.MouseEnter, LBxx127.MouseEnter, LBxx126.MouseEnter, LBxx125.MouseEnter, LBxx124.MouseEnter, LBxx123.MouseEnter, LBxx122.MouseEnter, LBxx121.MouseEnter, LBxx120.MouseEnter, LBxx119.MouseEnter, LBxx118.MouseEnter, LBxx117.MouseEnter, LBxx116.MouseEnter, LBxx115.MouseEnter, LBxx114.MouseEnter, LBxx113.MouseEnter, LBxx112.MouseEnter, LBxx111.MouseEnter, LBxx110.MouseEnter

        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub

    ''' <summary>
    ''' Same tooltip steps for the LBxx labels named 210 to 309.
    ''' </summary>
    Private Sub LBxx2_MouseEnter(sender As Object, e As EventArgs) _
        Handles LBxx309.MouseEnter, LBxx308.MouseEnter, LBxx307.MouseEnter, LBxx306.MouseEnter, LBxx305.MouseEnter, LBxx304.MouseEnter, LBxx303.MouseEnter, LBxx302.MouseEnter, LBxx301.MouseEnter, LBxx300.MouseEnter, LBxx299.MouseEnter, LBxx298.MouseEnter, LBxx297.MouseEnter, LBxx296.MouseEnter, LBxx295.MouseEnter, LBxx294.MouseEnter, LBxx293.MouseEnter, LBxx292.MouseEnter, LBxx291.MouseEnter, LBxx290.MouseEnter, LBxx289.MouseEnter, LBxx288.MouseEnter, LBxx287.MouseEnter, LBxx286.MouseEnter, LBxx285.MouseEnter, LBxx284.MouseEnter, LBxx283.MouseEnter, LBxx282.MouseEnter, LBxx281.MouseEnter, LBxx280.MouseEnter, LBxx279.MouseEnter, LBxx278.MouseEnter, LBxx277.MouseEnter, LBxx276.MouseEnter, LBxx275.MouseEnter, LBxx274.MouseEnter, LBxx273.MouseEnter, LBxx272.MouseEnter, LBxx271.MouseEnter, LBxx270.MouseEnter, LBxx269.MouseEnter, LBxx268.MouseEnter, LBxx267.MouseEnter, LBxx266.MouseEnter, LBxx265.MouseEnter, LBxx264.MouseEnter, LBxx263.MouseEnter, LBxx262.MouseEnter, LBxx261.MouseEnter, LBxx259.MouseEnter, LBxx258.MouseEnter, LBxx257.MouseEnter, LBxx256.MouseEnter, LBxx255.MouseEnter, LBxx254.MouseEnter, LBxx253.MouseEnter, LBxx252.MouseEnter, LBxx251.MouseEnter, LBxx260.MouseEnter, LBxx250.MouseEnter, LBxx249.MouseEnter, LBxx248.MouseEnter, LBxx247.MouseEnter, LBxx246.MouseEnter, LBxx245.MouseEnter, LBxx244.MouseEnter, LBxx243.MouseEnter, LBxx242.MouseEnter, LBxx241.MouseEnter, LBxx239.MouseEnter, LBxx238.MouseEnter, LBxx237.MouseEnter, LBxx236.MouseEnter, LBxx235.MouseEnter, LBxx234.MouseEnter, LBxx233.MouseEnter, LBxx232.MouseEnter, LBxx231.MouseEnter, LBxx240.MouseEnter, LBxx230.MouseEnter, LBxx229.MouseEnter, LBxx228.MouseEnter, LBxx227.MouseEnter, LBxx226.MouseEnter, LBxx225.MouseEnter, LBxx224.MouseEnter, LBxx223.MouseEnter, LBxx222.MouseEnter, LBxx221.MouseEnter, LBxx220.MouseEnter, LBxx219.MouseEnter, LBxx218.MouseEnter, LBxx217.MouseEnter, LBxx216.MouseEnter, LBxx215.MouseEnter, LBxx214.MouseEnter, LBxx213.MouseEnter, LBxx212.MouseEnter, LBxx211.MouseEnter, LBxx210.MouseEnter

        Dim c1 As Label
        c1 = CType(sender, Label)

        ToolTipFont = c1.Font

        ToolTip1.BackColor = c1.BackColor
        ToolTip1.ForeColor = c1.ForeColor
        ToolTip1.SetToolTip(c1, c1.Text)

        Dim st As String = c1.Name.Substring(6, 1) & ChrW(12288) &
            "( sample font: " & c1.Font.Name & ")"
        ToolTip2.SetToolTip(c1, st)

        Panel2.Focus()

        Call DialogToolTipShow(
            ToolTip1.GetToolTip(CType(sender, Control)),
            ToolTip2.GetToolTip(CType(sender, Control)),
            sender.tag)
    End Sub

End Class
