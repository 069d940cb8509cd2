Imports System.IO

Namespace fentaTo
''' <summary>
''' The folder calls that FileSystemInfo makes on the paths it holds.
''' </summary>
Public NotInheritable Class Directory

    ''' <summary>
    ''' Throws ArgumentException when the name holds a character that no path may hold; with
    ''' check_wildcard also for the wildcards * and ?.
    ''' </summary>
    Public Shared Sub CheckInvalidPathName(ByVal path_name As String, ByVal check_wildcard As Boolean)
        If path_name Is Nothing Then
            Throw New ArgumentNullException("path_name")
        End If
        If path_name.IndexOfAny(Path.GetInvalidPathChars()) >= 0 OrElse
           (check_wildcard AndAlso path_name.IndexOfAny({"*"c, "?"c}) >= 0) Then
            Throw New ArgumentException("Illegal characters in path.", "path_name")
        End If
    End Sub

    ''' <summary>
    ''' Deletes an empty folder.
    ''' </summary>
    Public Shared Sub Delete(ByVal path_name As String)
        System.IO.Directory.Delete(path_name)
    End Sub

    Public Shared Function Exists(ByVal path_name As String) As Boolean
        Return System.IO.Directory.Exists(path_name)
    End Function

End Class
End Namespace
