' Applies a list of font family names to the dialog's label and combo box arrays, taking one name
' per control in a fixed group order. Every font is size 9, and italic when RBs1 is checked.
' TBLftx must hold at least as many names as the six arrays have entries together.
Option Strict On
Option Explicit On


Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

Private LBx() As System.Windows.Forms.Label
Private LBk() As System.Windows.Forms.Label
Private LBF1() As Label
Private LBF2() As Label
Private LBF3() As Label
Private CBX4() As ComboBox
Private LBF5() As Label
Private LBF6() As Label

Private Sub FontsSett(ByVal TBLftx() As String)
Dim J As Integer, FTN As String, FSZ As Single, FTSL As FontStyle
Dim FNT1 As Font, IND As Integer
FTN = "" : FSZ = 9 : FTSL = FontStyle.Regular
If RBs1.Checked Then FTSL = FontStyle.Italic
' IND keeps counting across all six loops; for example, with 3 LBF1 entries, LBF2 starts at name
' 3.
IND = 0
For J = 0 To LBF1.Length - 1
FTN = TBLftx(IND)
FNT1 = New Font(FTN, FSZ, FTSL)
LBF1(J).Font = FNT1 : LBF1(J).Refresh()
' LBx(J) gets the same font as LBF1(J), so LBx needs at least as many entries as LBF1.
LBx(J).Font = FNT1 : LBx(J).Refresh()
IND += 1
Next J

For J = 0 To LBF2.Length - 1
FTN = TBLftx(IND)
FNT1 = New Font(FTN, FSZ, FTSL)
LBF2(J).Font = FNT1 : LBF2(J).Refresh()
' LBk(J) likewise shares the LBF2(J) font.
LBk(J).Font = FNT1 : LBk(J).Refresh()
IND += 1
Next J

For J = 0 To LBF3.Length - 1
FTN = TBLftx(IND)
FNT1 = New Font(FTN, FSZ, FTSL)
LBF3(J).Font = FNT1 : LBF3(J).Refresh()
IND += 1
Next J

For J = 0 To CBX4.Length - 1
FTN = TBLftx(IND)
FNT1 = New Font(FTN, FSZ, FTSL)
CBX4(J).Font = FNT1 : CBX4(J).Refresh()
IND += 1
Next J

For J = 0 To LBF5.Length - 1
FTN = TBLftx(IND)
FNT1 = New Font(FTN, FSZ, FTSL)
LBF5(J).Font = FNT1 : LBF5(J).Refresh()
IND += 1
Next J

For J = 0 To LBF6.Length - 1
FTN = TBLftx(IND)
FNT1 = New Font(FTN, FSZ, FTSL)
LBF6(J).Font = FNT1 : LBF6(J).Refresh()
IND += 1
Next J

Me.Refresh()
End Sub

End Class
