' Stand-in for one My.Computer.FileSystem member that fails under Mono: DeleteFile(file, showUI,
' recycle) of Mono's FileSystemProxy deletes a directory by that name instead (seen:
' DirectoryNotFoundException from FileSystem.DeleteDirectory for an existing file). This partial of
' the program's My.MyComputer gives a FileSystem with the members the program calls, each passed
' on to Microsoft.VisualBasic.FileIO.FileSystem, which does the right thing.
Imports Microsoft.VisualBasic.FileIO

Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly m_FileSystem As New FileSystemWithDeleteFile

        Public Shadows ReadOnly Property FileSystem As FileSystemWithDeleteFile
            Get
                Return m_FileSystem
            End Get
        End Property

    End Class

    Friend Class FileSystemWithDeleteFile

        Public Function FileExists(ByVal file As String) As Boolean
            Return FileIO.FileSystem.FileExists(file)
        End Function

        Public Sub DeleteFile(ByVal file As String)
            FileIO.FileSystem.DeleteFile(file)
        End Sub

        Public Sub DeleteFile(ByVal file As String, ByVal showUI As UIOption, ByVal recycle As RecycleOption)
            FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub

        Public Sub RenameFile(ByVal file As String, ByVal newName As String)
            FileIO.FileSystem.RenameFile(file, newName)
        End Sub

        Public Sub CreateDirectory(ByVal directory As String)
            FileIO.FileSystem.CreateDirectory(directory)
        End Sub

        Public Sub DeleteDirectory(ByVal directory As String, ByVal onDirectoryNotEmpty As DeleteDirectoryOption)
            FileIO.FileSystem.DeleteDirectory(directory, onDirectoryNotEmpty)
        End Sub

    End Class

End Namespace
