Namespace My

    ''' <summary>
    ''' Under Mono, Network.DownloadFile fails (NullReferenceException) when it is to show its
    ''' progress dialog, and when the destination folder is missing. ClassPDF's downloads go through
    ''' this Network, which downloads the same way without that dialog and makes the folder. Projects that link ClassPDF.vb link this file too.
    ''' </summary>
    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property Network As MonoNetwork
            Get
                Return New MonoNetwork()
            End Get
        End Property

    End Class

    Friend Class MonoNetwork
        Inherits Microsoft.VisualBasic.Devices.Network

        Public Shadows Sub DownloadFile(address As String, destinationFileName As String, userName As String, password As String,
                                        showUI As Boolean, connectionTimeout As Integer, overwrite As Boolean,
                                        onUserCancel As Microsoft.VisualBasic.FileIO.UICancelOption)
            ' As on Windows, the folder of the destination is created when it is missing.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(destinationFileName))
            MyBase.DownloadFile(address, destinationFileName, userName, password, False, connectionTimeout, overwrite, onUserCancel)
        End Sub

    End Class

End Namespace
