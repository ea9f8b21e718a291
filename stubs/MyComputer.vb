' Stand-in for one member of Visual Basic's run-time under Mono: there
' My.Computer.FileSystem.DeleteFile(file, UIOption, RecycleOption) calls DeleteDirectory and throws
' DirectoryNotFoundException on the first photo. Compiled only where the OS is not Windows (see
' WindowsApplication1.vbproj); each member that Form1 calls hands on to
' Microsoft.VisualBasic.FileIO.FileSystem, whose DeleteFile works.

Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property FileSystem As MonoFileSystem
            Get
                Return New MonoFileSystem()
            End Get
        End Property
    End Class

    Friend Class MonoFileSystem

        Public Sub CopyDirectory(sourceDirectoryName As String, destinationDirectoryName As String, overwrite As Boolean)
            FileIO.FileSystem.CopyDirectory(sourceDirectoryName, destinationDirectoryName, overwrite)
        End Sub

        Public Function GetFiles(directory As String) As Collections.ObjectModel.ReadOnlyCollection(Of String)
            Return FileIO.FileSystem.GetFiles(directory)
        End Function

        Public Function GetFiles(directory As String, searchType As FileIO.SearchOption, ParamArray wildcards As String()) As Collections.ObjectModel.ReadOnlyCollection(Of String)
            Return FileIO.FileSystem.GetFiles(directory, searchType, wildcards)
        End Function

        Public Sub DeleteFile(file As String, showUI As FileIO.UIOption, recycle As FileIO.RecycleOption)
            FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub
    End Class
End Namespace
