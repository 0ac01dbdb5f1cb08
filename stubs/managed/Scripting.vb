' Stand-in for the COM library Scripting (FileSystemObject), which is not available here. Only
' FileExists is used; it asks System.IO.
Namespace Scripting

    Public Class FileSystemObject
        Public Function FileExists(ByVal FileSpec As String) As Boolean
            Return System.IO.File.Exists(FileSpec)
        End Function
    End Class

End Namespace
