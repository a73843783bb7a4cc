Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' Stand-in for Windows Script Host's WScript.Shell, which is no part of this host: the installers
''' make it with CreateObject("WScript.Shell") and use CreateShortcut alone.
''' </summary>
<ProgId("WScript.Shell")>
Public Class WshShell

    Public Function CreateShortcut(pathLink As String) As WshShortcut
        Return New WshShortcut(pathLink)
    End Function

End Class

''' <summary>
''' A shortcut that the installers fill in. Save writes it at FullName as a Shell Link (.lnk) file:
''' the header, then the description, target, working folder and icon as its strings.
''' </summary>
Public Class WshShortcut

    Public ReadOnly FullName As String
    Public Property TargetPath As String = ""
    Public Property WorkingDirectory As String = ""
    Public Property WindowStyle As Integer = 1
    Public Property Description As String = ""
    Public Property IconLocation As String = ""

    Friend Sub New(pathLink As String)
        FullName = pathLink
    End Sub

    Public Sub Save()
        ' IconLocation is "file,index".
        Dim iconFile As String = IconLocation
        Dim iconIndex As Integer = 0
        Dim comma As Integer = IconLocation.LastIndexOf(",")
        If comma >= 0 Then
            iconFile = IconLocation.Substring(0, comma)
            Integer.TryParse(IconLocation.Substring(comma + 1), iconIndex)
        End If
        Const HasName As Integer = &H4, HasRelativePath As Integer = &H8, HasWorkingDir As Integer = &H10,
              HasIconLocation As Integer = &H40, IsUnicode As Integer = &H80
        Using w As New BinaryWriter(File.Create(FullName))
            w.Write(&H4C)                                                  ' HeaderSize
            w.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray())
            w.Write(HasName Or HasRelativePath Or HasWorkingDir Or HasIconLocation Or IsUnicode)
            w.Write(0)                                                     ' FileAttributes
            w.Write(New Byte(23) {})                                       ' three FILETIMEs
            w.Write(0)                                                     ' FileSize
            w.Write(iconIndex)
            w.Write(WindowStyle)                                           ' ShowCommand
            w.Write(New Byte(11) {})                                       ' HotKey, reserved
            For Each s As String In {Description, TargetPath, WorkingDirectory, iconFile}
                w.Write(CShort(s.Length))
                w.Write(System.Text.Encoding.Unicode.GetBytes(s))
            Next
        End Using
    End Sub

End Class
