' Stand-in for Microsoft.VisualBasic's Shell on Mono, which starts a program only when its file has the execute bit
' (a downloaded EvviVex.exe has none): the program is started on the runtime itself. A missing file throws, as Shell does.
Namespace Global.Update
    Module MonoShell
        Function Shell(PathName As String, Optional Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional Wait As Boolean = False, Optional Timeout As Integer = -1) As Integer
            If Not IO.File.Exists(PathName) Then Throw New IO.FileNotFoundException("File not found.", PathName)
            Return Process.Start(New ProcessStartInfo("mono", """" & IO.Path.GetFullPath(PathName) & """") With {.UseShellExecute = False}).Id
        End Function
    End Module
End Namespace
