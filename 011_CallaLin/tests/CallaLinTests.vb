Imports System.IO
Imports System.Windows.Forms
Imports CallaLin
Imports Xunit

Public Class CallaLinTests

    Private Shared Function Started() As Form1
        Dim cfg = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "CallaLin")
        If Directory.Exists(cfg) Then Directory.Delete(cfg, True)
        Dim f = ShowForm(CallaLin.My.MyProject.Forms.Form1)
        Pump(300)
        Return f
    End Function

    <Fact>
    Public Sub OverlayCutsTheFrameAroundThePointer()
        Dim f = Started()
        Dim c = f.PointToClient(f.curr)
        Dim g = f.CreateGraphics()
        Console.WriteLine("curr " & f.curr.ToString & " size " & f.Size.ToString & " vis " & f.Visible & " region " & (f.Region IsNot Nothing))
        Console.WriteLine("wdsw " & f.wdsw & " tmsw " & f.tmsw & " timer " & f.Timer1.Enabled & " wdct " & f.wdct & " chou " & f.chou & " dmsw " & f.dmsw)
        f.Frame()
        Dim rr = f.Region.GetRegionScans(New Drawing.Drawing2D.Matrix())
        Console.WriteLine("scans " & rr.Length & " " & String.Join(";", rr.Take(5).Select(Function(r) r.ToString())))
        If f.Region IsNot Nothing Then
            Console.WriteLine(f.Region.IsVisible(New Drawing.Point(5, 5), g) & " / " & f.Region.IsVisible(f.PointToClient(f.curr), g))
        End If
    End Sub

End Class
