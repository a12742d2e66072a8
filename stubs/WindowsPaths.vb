' Stand-in for the Windows paths that the program names, such as C:\ExportData\AAPR\x.mdb. Mono 6.8's
' MONO_IOMAP turns a path's backslashes into slashes only where it opens a file, not in File.Exists,
' Directory.Exists or Directory.CreateDirectory. These members, the ones the program calls, take the
' path as Windows does and hand it on with slashes: C:\ExportData\AAPR is then the folder
' C:/ExportData/AAPR under the working folder, the same one for every call.
Namespace Global.System.IO

    Public NotInheritable Class File
        Public Shared Function Exists(ByVal path As String) As Boolean
            Return New FileInfo(path.Replace("\", "/")).Exists
        End Function

        Public Shared Sub Copy(ByVal sourceFileName As String, ByVal destFileName As String)
            Call New FileInfo(sourceFileName.Replace("\", "/")).CopyTo(destFileName.Replace("\", "/"))
        End Sub
    End Class

    Public NotInheritable Class Directory
        Public Shared Function Exists(ByVal path As String) As Boolean
            Return New DirectoryInfo(path.Replace("\", "/")).Exists
        End Function

        Public Shared Function CreateDirectory(ByVal path As String) As DirectoryInfo
            Dim dir As New DirectoryInfo(path.Replace("\", "/"))
            dir.Create()
            Return dir
        End Function
    End Class

End Namespace
