' Handles an exception the application leaves uncaught by writing its full text to a timestamped
' file in the temp folder, then rethrowing it.
Namespace My
    Partial Friend Class MyApplication
        Private Sub A360Manager_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Dim LogPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\GarvavikValroLor-" & Date.Now.ToString("yyyyMMddHHmmss") & ".txt"
            ' False overwrites rather than appends.
            My.Computer.FileSystem.WriteAllText(LogPath, e.Exception.ToString, False)
            Throw e.Exception
        End Sub
    End Class
End Namespace
