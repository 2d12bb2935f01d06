' Stand-in for the members of My.Computer.FileSystem that the run calls. Mono's run-time fails on
' FileSystem.DeleteFile(file, UIOption, RecycleOption); each member here hands on to the served
' call.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property FileSystem As New MyFileSystem
    End Class

    Friend Class MyFileSystem

        Public Function GetDriveInfo(ByVal drive As String) As IO.DriveInfo
            Return New IO.DriveInfo(drive)
        End Function

        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub
    End Class
End Namespace
