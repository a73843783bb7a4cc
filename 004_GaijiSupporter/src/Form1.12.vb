' Lets the user pick three colors for the grid, fitting and curve labels and save them, and also
' launches Paint. The BackColor of LabelColorGrid, LabelColorFitting and LabelColorCurve holds the
' working colors. The three color buttons each open the shared ColorDialog1 to change one label.
' The init button writes fixed defaults and the reset button calls GetColors. SettingColors reads
' the labels back and hands each color to Settings as space-separated RGB text. The color buttons
' only change the labels, so nothing is stored until SettingColors runs.
Imports System.Runtime.InteropServices
Imports System.Drawing.Text


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Managed layout of the Win32 SHFILEINFO structure used by the shell file-info API, with
    ''' fields in the native order.
    ''' </summary>
    Private Structure SHFILEINFO
        Public hIcon As IntPtr ' : アイコンへのハンドル
        Public iIcon As Integer ' : リスト内のインデックス
        Public dwAttributes As Integer ' : SFGAO_フラグ
        ''' <summary>
        ''' ByValTStr with SizeConst stores the name as a fixed 260-character buffer inside the
        ''' structure, not as a pointer, so the marshalled size matches the native one.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)> _
        Public szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80)> _
        Public szTypeName As String
    End Structure

#Region "色の設定"

    ''' <summary>
    ''' Opens the dialog on the grid label's color and puts all three current label colors into the
    ''' custom color slots, so the user can see and reuse the other two while picking.
    ''' </summary>
    Private Sub BtnColorGrid_Click(sender As System.Object, e As System.EventArgs) Handles BtnColorGrid.Click

        Dim tmpAcolor As Color = LabelColorGrid.BackColor
        Dim tmpAcolor_s As Color = LabelColorFitting.BackColor
        Dim tmpAcolor_f As Color = LabelColorCurve.BackColor

        ' The components are written in B, G, R order because ColorDialog custom colors are Win32
        ' COLORREF values laid out as 0x00BBGGRR. For example, pure red (R=255, G=0, B=0) becomes
        ' "#0000FF", which gives 255, the COLORREF for red.
        Dim tmpS1 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor.B, tmpAcolor.G, tmpAcolor.R)
        Dim tmpS2 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor_s.B, tmpAcolor_s.G, tmpAcolor_s.R)
        Dim tmpS3 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor_f.B, tmpAcolor_f.G, tmpAcolor_f.R)

        ' VB string conversion reads an "&H" prefix as hexadecimal, so swapping "#" for "&H" turns
        ' each string into its integer value. Six hex digits always fit in a positive Integer.
        Dim custColors As Integer() = {CInt(tmpS1.Replace("#", "&H")), CInt(tmpS2.Replace("#", "&H")), CInt(tmpS3.Replace("#", "&H"))}

        ColorDialog1.Color = tmpAcolor
        ColorDialog1.CustomColors = custColors
        ColorDialog1.FullOpen = True

        Dim result As DialogResult = ColorDialog1.ShowDialog()

        ' Cancel or close leaves the label's color unchanged.
        If result = System.Windows.Forms.DialogResult.OK Then
            LabelColorGrid.BackColor = ColorDialog1.Color
        End If

    End Sub


    ''' <summary>
    ''' Same flow as the grid button, but the dialog starts on the fitting label's color and only
    ''' that label is updated.
    ''' </summary>
    Private Sub BtnColorFitting_Click(sender As System.Object, e As System.EventArgs) Handles BtnColorFitting.Click

        Dim tmpAcolor As Color = LabelColorGrid.BackColor
        Dim tmpAcolor_s As Color = LabelColorFitting.BackColor
        Dim tmpAcolor_f As Color = LabelColorCurve.BackColor

        Dim tmpS1 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor.B, tmpAcolor.G, tmpAcolor.R)
        Dim tmpS2 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor_s.B, tmpAcolor_s.G, tmpAcolor_s.R)
        Dim tmpS3 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor_f.B, tmpAcolor_f.G, tmpAcolor_f.R)

        Dim custColors As Integer() = {CInt(tmpS1.Replace("#", "&H")), CInt(tmpS2.Replace("#", "&H")), CInt(tmpS3.Replace("#", "&H"))}

        ColorDialog1.Color = tmpAcolor_s
        ColorDialog1.CustomColors = custColors
        ColorDialog1.FullOpen = True

        Dim result As DialogResult = ColorDialog1.ShowDialog()

        If result = System.Windows.Forms.DialogResult.OK Then
            LabelColorFitting.BackColor = ColorDialog1.Color
        End If

    End Sub


    ''' <summary>
    ''' Same flow as the grid button, but the dialog starts on the curve label's color and only that
    ''' label is updated.
    ''' </summary>
    Private Sub BtnColorCurve_Click(sender As System.Object, e As System.EventArgs) Handles BtnColorCurve.Click

        Dim tmpAcolor As Color = LabelColorGrid.BackColor
        Dim tmpAcolor_s As Color = LabelColorFitting.BackColor
        Dim tmpAcolor_f As Color = LabelColorCurve.BackColor

        Dim tmpS1 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor.B, tmpAcolor.G, tmpAcolor.R)
        Dim tmpS2 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor_s.B, tmpAcolor_s.G, tmpAcolor_s.R)
        Dim tmpS3 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpAcolor_f.B, tmpAcolor_f.G, tmpAcolor_f.R)

        Dim custColors As Integer() = {CInt(tmpS1.Replace("#", "&H")), CInt(tmpS2.Replace("#", "&H")), CInt(tmpS3.Replace("#", "&H"))}

        ColorDialog1.Color = tmpAcolor_f
        ColorDialog1.CustomColors = custColors
        ColorDialog1.FullOpen = True

        Dim result As DialogResult = ColorDialog1.ShowDialog()

        If result = System.Windows.Forms.DialogResult.OK Then
            LabelColorCurve.BackColor = ColorDialog1.Color
        End If

    End Sub


    Private Sub BtnColorInit_Click(sender As Object, e As EventArgs) Handles BtnColorInit.Click
        ' Defaults: mid gray (128, 128, 128) for grid and fitting, pure red for the curve.
        LabelColorGrid.BackColor = Color.FromArgb(128, 128, 128)
        LabelColorFitting.BackColor = Color.FromArgb(128, 128, 128)
        LabelColorCurve.BackColor = Color.FromArgb(255, 0, 0)
    End Sub

    Private Sub BtnColorReset_Click(sender As Object, e As EventArgs) Handles BtnColorReset.Click
        GetColors()
    End Sub


    ''' <summary>
    ''' Saves the three label colors under the keys "Grid", "Fitting" and "Curve" through
    ''' Settings.SaveToRegistryEUDCEDITcolor.
    ''' </summary>
    Private Sub SettingColors()

        Dim tmpAcolor As Color = LabelColorGrid.BackColor
        Dim tmpAcolor_s As Color = LabelColorFitting.BackColor
        Dim tmpAcolor_f As Color = LabelColorCurve.BackColor

        ' Unlike the dialog's BGR integers, this text is decimal R G B separated by single spaces,
        ' e.g. pure red gives "255 0 0".
        Dim tmpS1 As String = tmpAcolor.R.ToString() + " " + tmpAcolor.G.ToString() + " " + tmpAcolor.B.ToString()
        Dim tmpS2 As String = tmpAcolor_s.R.ToString() + " " + tmpAcolor_s.G.ToString() + " " + tmpAcolor_s.B.ToString()
        Dim tmpS3 As String = tmpAcolor_f.R.ToString() + " " + tmpAcolor_f.G.ToString() + " " + tmpAcolor_f.B.ToString()

        Settings.SaveToRegistryEUDCEDITcolor("Grid", tmpS1)
        Settings.SaveToRegistryEUDCEDITcolor("Fitting", tmpS2)
        Settings.SaveToRegistryEUDCEDITcolor("Curve", tmpS3)

    End Sub


#End Region

#Region "ペイント起動"
    Private Sub Button_PaintExecute_Click(sender As Object, e As EventArgs) Handles Button_PaintExecute.Click
        ' Started by file name through the shell. No exception handling surrounds the call, so a
        ' failure to start propagates out of the click handler.
        Process.Start("mspaint.exe")
    End Sub
#End Region


End Class
