Imports System.Windows.Forms
Imports RosettaCalc
Imports Xunit

''' <summary>
''' The kanji numerals of the settings dialog: the options of the first kanji sphere, set on its tab
''' as the user sets them, and its previews (LBk1 with 54321 on that tab, LBk01 with 123456789.012
''' on the first tab); and the 特定外字 digits of the digit sets.
''' </summary>
Public Class KanjiOptionsTests

    ''' <summary>Opens the kanji tab on the first sphere and returns what puts the dialog's options back.</summary>
    Private Shared Function KanjiTab(d As Dialog2) As Action
        Dim tab As Integer = d.TabControl1.SelectedIndex
        d.TabControl1.SelectedIndex = 2
        d.RBk1.Checked = True
        Dim all = SettingsDialogTests.AllControls(d).ToList()
        Dim boxes = all.OfType(Of CheckBox)().Select(Function(c) Tuple.Create(c, c.Checked)).ToList()
        Dim radios = all.OfType(Of RadioButton)().Where(Function(r) r.Checked).OrderBy(Function(r) r.Name.StartsWith("RBkS")).ToList()
        Return Sub()
                   d.TabControl1.SelectedIndex = 2
                   For Each b In boxes : b.Item1.Checked = b.Item2 : Next
                   For Each r In radios : r.Checked = True : Next
                   d.TabControl1.SelectedIndex = tab
               End Sub
    End Function

    ''' <summary>The first tab's preview of the sphere, which is redrawn when that tab is chosen.</summary>
    Private Shared Function FirstTabPreview(d As Dialog2) As String
        d.TabControl1.SelectedIndex = 0
        Dim s As String = d.LBk01.Text
        d.TabControl1.SelectedIndex = 2
        Return s
    End Function

    <Fact>
    Public Sub GroupingAndUnitsFollowTheOptions()
        Dim d = SettingsDialogTests.Settings()
        Dim restore = KanjiTab(d)
        Dim other As String = d.LBk2.Text
        Try
            ' The designer's 万進 is where a new install starts.
            Assert.True(d.RBkc4.Checked)
            Assert.Equal("五万四千三百二十一", d.LBk1.Text)
            d.CBkc2.Checked = False
            Assert.Equal("五万四三二一", d.LBk1.Text)
            d.RBkc3.Checked = True
            Assert.Equal("五四、三二一", d.LBk1.Text)
            d.CBkc0.Checked = False
            Assert.Equal("五四三二一", d.LBk1.Text)
            Assert.Equal(other, d.LBk2.Text)
        Finally
            restore()
        End Try
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

    <Fact>
    Public Sub CharactersOnesAndFractionFollowTheOptions()
        Dim d = SettingsDialogTests.Settings()
        Dim restore = KanjiTab(d)
        Try
            d.RBkc4.Checked = True
            d.CBkc0.Checked = True
            d.CBkc2.Checked = True
            d.CBkc5.Checked = True
            d.RBkd0.Checked = True
            Assert.Equal("一億二千三百四十五万六千七百八十九・〇一二", FirstTabPreview(d))
            ' The 大字 of legal documents and 零.
            For Each r In {d.RBkn1_2, d.RBkn2_2, d.RBkn3_2, d.RBknA_2, d.RBkn0_3}
                r.Checked = True
            Next
            Assert.Equal("壱億弐千参百四拾五万六千七百八拾九・零壱弐", FirstTabPreview(d))
            ' 廿 for 20 and 伍 for 5 in the tab's own sample.
            d.RBkm2_2.Checked = True
            d.RBkn5_3.Checked = True
            Assert.Equal("伍万四千参百廿壱", d.LBk1.Text)
            ' No 壱 before 億, the point 点, the small units and 割 before them.
            d.CBkc5.Checked = False
            d.RBkd2.Checked = True
            d.CBkc1.Checked = True
            Assert.Equal("億弐千参百四拾伍万六千七百八拾九点壱厘弐毛", FirstTabPreview(d))
            d.CBkc8.Checked = True
            Assert.Equal("億弐千参百四拾伍万六千七百八拾九点壱分弐厘", FirstTabPreview(d))
        Finally
            restore()
        End Try
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

    <Fact>
    Public Sub GaijiSwitchGivesTheProgramsOwnDigits()
        Dim d = SettingsDialogTests.Settings()
        Dim restore = KanjiTab(d)
        Try
            d.TabControl1.SelectedIndex = 1
            d.CheckBoxGaiji.Checked = False
            d.RBx1.Checked = True
            d.RBxw0.Checked = True
            d.RBxL50.Checked = True
            Assert.Contains(Char.ConvertFromUtf32(&H110F9), d.LBx1.Text, StringComparison.Ordinal)
            d.CheckBoxGaiji.Checked = True
            d.TabControl1.SelectedIndex = 0
            d.TabControl1.SelectedIndex = 1
            Assert.Contains(ChrW(&HE0B9).ToString, d.LBx1.Text, StringComparison.Ordinal)
            Assert.DoesNotContain(Char.ConvertFromUtf32(&H110F9), d.LBx1.Text, StringComparison.Ordinal)
        Finally
            restore()
        End Try
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

    <Fact>
    Public Sub DigitSetWithoutACulturePatternKeepsTheMinusSign()
        Dim d = SettingsDialogTests.Settings()
        Dim restore = KanjiTab(d)
        Try
            d.TabControl1.SelectedIndex = 1
            d.RBx1.Checked = True
            d.RBxw0.Checked = True
            ' The sample is -987654321.01234.
            Assert.StartsWith("-987,654,321", d.LBx1.Text)
        Finally
            restore()
        End Try
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

    <Fact>
    Public Sub PresetSetsItsCharactersAndDecimalPoint()
        Dim d = SettingsDialogTests.Settings()
        Dim restore = KanjiTab(d)
        Try
            d.RBkS5.Checked = True
            Assert.Equal("伍萬肆阡參陌貮拾壹", d.LBk1.Text)
            d.RBkSH.Checked = True
            Assert.Equal("伍萬肆仟叁佰贰拾壹", d.LBk1.Text)
            ' 【贰元角分】: the point is 元.
            Assert.True(d.RBkd7.Checked)
            d.RBkS0.Checked = True
            Assert.Equal("5万4321", d.LBk1.Text)
            ' Another option keeps the preset's other choices.
            d.CBkc2.Checked = True
            Assert.Equal("5万4千3百2十1", d.LBk1.Text)
        Finally
            ' The first pass checks the saved preset again, which sets its options; the second puts the others back.
            restore()
            restore()
        End Try
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

    <Fact>
    Public Sub UnitStyleWritesThePointAfterEveryNumber()
        Dim d = SettingsDialogTests.Settings()
        Dim restore = KanjiTab(d)
        Try
            d.RBkd2.Checked = True
            d.RBky1.Checked = True
            Dim plain As String = d.LBk1.Text
            Assert.DoesNotContain("点", plain)
            d.RBky2.Checked = True
            Assert.Equal(plain & "点", d.LBk1.Text)
        Finally
            restore()
        End Try
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

    <Fact>
    Public Sub CurrencyStyleWritesYenAndSen()
        Dim d = SettingsDialogTests.Settings()
        Dim restore = KanjiTab(d)
        Try
            d.RBkd5.Checked = True
            d.RBky0.Checked = True
            Assert.Equal("五万四千三百二十一円", d.LBk1.Text)
            ' The first two places are one number of 銭, the third is 厘.
            Assert.Equal("一億二千三百四十五万六千七百八十九円〇一銭二厘", FirstTabPreview(d))
        Finally
            restore()
        End Try
        Assert.Empty(SettingsDialogTests.Errors)
    End Sub

End Class
