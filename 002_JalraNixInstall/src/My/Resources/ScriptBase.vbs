' Delete script of ********** : written by the installer beside the program folder, started by
' Uninstall.exe. It removes the program folder, the shortcuts listed below and itself.
Option Explicit
Dim fso, here, links, i
Set fso = CreateObject("Scripting.FileSystemObject")
here = fso.GetParentFolderName(WScript.ScriptFullName)
' Uninstall.exe starts this script from inside the program folder and then ends.
WScript.Sleep 3000
If fso.FolderExists(here & "\**********") Then fso.DeleteFolder here & "\**********", True
links = Array("EX_SHORTCUT1", "EX_SHORTCUT2", "EX_SHORTCUT3", "EX_SHORTCUT4", "EX_SHORTCUT5", "EX_SHORTCUT6")
For i = 0 To UBound(links)
    If fso.FileExists(links(i)) Then fso.DeleteFile links(i), True
Next
' The [TOOLs] folder is shared with the other programs of the same publisher.
If fso.FolderExists("EX_FOLDERNAME") Then
    If fso.GetFolder("EX_FOLDERNAME").Files.Count = 0 Then fso.DeleteFolder "EX_FOLDERNAME", True
End If
fso.DeleteFile WScript.ScriptFullName, True
If fso.GetFolder(here).Files.Count = 0 And fso.GetFolder(here).SubFolders.Count = 0 Then fso.DeleteFolder here, True
