' Stand-in for one member of Mono's Visual Basic runtime, linked by the parts that call it:
' My.Computer.FileSystem.DeleteFile(file, UIOption, RecycleOption) there deletes a directory of
' that name instead of the file (DirectoryNotFoundException). The file is deleted through
' Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile, which does the same work correctly here.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As MyFileSystemStandIn
            Get
                Return New MyFileSystemStandIn()
            End Get
        End Property
    End Class

    Friend Class MyFileSystemStandIn
        Public Sub DeleteFile(file As String, showUI As Microsoft.VisualBasic.FileIO.UIOption, recycle As Microsoft.VisualBasic.FileIO.RecycleOption)
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub
    End Class

End Namespace
