' Stand-in for My.Computer.FileSystem (Visual Basic's FileSystemProxy). Mono's proxy fails
' DeleteFile(file, UIOption, RecycleOption): it deletes a directory of that name and throws
' DirectoryNotFoundException. That member goes to Microsoft.VisualBasic.FileIO.FileSystem, which
' works here; every other member the program calls hands on to the real proxy. GetFiles returns
' the names sorted, as Windows lists them: Mono returns the folder's own order.
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.MyServices

Namespace My
    Partial Friend Class MyComputer
        Private fileSystemStandIn As FileSystemStandIn

        Friend Shadows ReadOnly Property FileSystem() As FileSystemStandIn
            Get
                If fileSystemStandIn Is Nothing Then fileSystemStandIn = New FileSystemStandIn(MyBase.FileSystem)
                Return fileSystemStandIn
            End Get
        End Property
    End Class

    Friend Class FileSystemStandIn
        Private ReadOnly proxy As FileSystemProxy

        Friend Sub New(proxy As FileSystemProxy)
            Me.proxy = proxy
        End Sub

        Friend ReadOnly Property SpecialDirectories() As SpecialDirectoriesProxy
            Get
                Return proxy.SpecialDirectories
            End Get
        End Property

        Friend Sub DeleteFile(file As String)
            proxy.DeleteFile(file)
        End Sub

        Friend Sub DeleteFile(file As String, showUI As UIOption, recycle As RecycleOption)
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub

        Friend Sub CreateDirectory(directory As String)
            proxy.CreateDirectory(directory)
        End Sub

        Friend Function FileExists(file As String) As Boolean
            Return proxy.FileExists(file)
        End Function

        Friend Function GetFileInfo(file As String) As System.IO.FileInfo
            Return proxy.GetFileInfo(file)
        End Function

        Friend Function GetFiles(directory As String, searchType As SearchOption, ParamArray wildcards() As String) As ObjectModel.ReadOnlyCollection(Of String)
            Dim files As New List(Of String)(proxy.GetFiles(directory, searchType, wildcards))
            files.Sort(StringComparer.Ordinal)
            Return files.AsReadOnly()
        End Function

        Friend Function GetParentPath(path As String) As String
            Return proxy.GetParentPath(path)
        End Function

        Friend Function ReadAllText(file As String) As String
            Return proxy.ReadAllText(file)
        End Function

        Friend Sub WriteAllText(file As String, text As String, append As Boolean)
            proxy.WriteAllText(file, text, append)
        End Sub
    End Class
End Namespace
