' Stand-in for the Windows shell call ShellExecuteA (shell32): opens the given file or URL with the
' system's opener, xdg-open. Returns more than 32 on success and 32 or less on failure (2, file not
' found, when the opener can't be started), as the shell does.
Public Module Shell32

    Public Function ShellExecuteA(ByVal hwnd As Integer, ByVal lpVerb As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
        Try
            Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdg-open", """" & lpFile & """") With {.UseShellExecute = False})
            Return 42
        Catch ex As Exception
            Return 2
        End Try
    End Function

End Module
