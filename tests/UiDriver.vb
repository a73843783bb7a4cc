Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Test helper shared by the suite's test projects: pumps the UI loop, answers the message boxes
''' that the programs open, and runs a scenario in a child process for code that ends the process
''' (Environment.Exit).
''' </summary>
Public Module UiDriver

    ''' <summary>The answers given, in order, to the message boxes that open. Empty: the default button.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>The caption and text of each message box answered.</summary>
    Public ReadOnly Shown As New List(Of String)

    Private WithEvents Watcher As Timer

    Public Sub Reset()
        Answers.Clear()
        Shown.Clear()
        If Watcher IsNot Nothing Then Watcher.Dispose()
        Watcher = New Timer With {.Interval = 50}
        Watcher.Start()
    End Sub

    Public Sub Answer(ParamArray results As DialogResult())
        For Each r In results
            Answers.Enqueue(r)
        Next
    End Sub

    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim text As String = String.Join(" ", f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).
                Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(f))))
            Shown.Add(f.Text & ": " & text)
            Dim want As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.None)
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            ' Mono's message box buttons carry no DialogResult of their own (No says Cancel): the text names the answer.
            Dim btn = If(buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = want.ToString()), buttons.FirstOrDefault(Function(b) b.DialogResult = want))
            If btn Is Nothing Then btn = buttons.FirstOrDefault()
            If btn IsNot Nothing Then btn.PerformClick() Else f.Close()
        Next
    End Sub

    ''' <summary>Pumps the UI loop for the given time.</summary>
    Public Sub Pump(ms As Integer)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Pumps the UI loop until the condition holds; False on timeout.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional ms As Integer = 10000) As Boolean
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>Shows the form and pumps until it is shown.</summary>
    Public Function ShowForm(Of T As Form)(form As T) As T
        Reset()
        form.Show()
        Pump(300)
        Return form
    End Function

    ''' <summary>Runs TypeName.MethodName of this test assembly in a child process; returns its exit code.</summary>
    Public Function RunScenario(typeName As String, methodName As String, Optional timeoutMs As Integer = 60000) As Integer
        Dim psi As New ProcessStartInfo("mono", """" & New Uri(Assembly.GetExecutingAssembly().CodeBase).LocalPath & """ " & typeName & " " & methodName) With {
            .UseShellExecute = False}
        Using p = Process.Start(psi)
            If Not p.WaitForExit(timeoutMs) Then
                p.Kill()
                Return -1
            End If
            Return p.ExitCode
        End Using
    End Function

    ''' <summary>The child process of RunScenario: runs the named scenario.</summary>
    Public Sub Main(args As String())
        Reset()
        Dim t As Type = Assembly.GetExecutingAssembly().GetType(args(0), True)
        t.GetMethod(args(1)).Invoke(Nothing, Nothing)
    End Sub

End Module
