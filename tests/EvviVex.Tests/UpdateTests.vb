Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Reflection

' Update's FormMain against the IBM i and HTTP stand-ins. Its Load downloads into the program folder (the folder of
' Update.exe: the test's bin) and ends in Shell("EvviVex.exe") and End; the tests run in an empty current folder, so
' Shell finds no EvviVex.exe to start and throws before End. Message boxes are closed by a WinForms timer.
Public Class UpdateTests
    Private ReadOnly dir As String = Global.Update.My.MyProject.Application.Info.DirectoryPath
    Private ReadOnly exe As String = Path.Combine(dir, "EvviVex.exe")
    Private said As String

    ' Shows the form and pumps its messages until done (at most 30 s), keeping the last message box's text in said.
    Private Sub Run(f As Global.Update.FormMain, done As Func(Of Boolean))
        Dim cwd = Environment.CurrentDirectory, empty = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim ctx = Threading.SynchronizationContext.Current
        Directory.CreateDirectory(empty)
        Environment.CurrentDirectory = empty
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext)
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "MessageBoxForm")
                                If box Is Nothing Then Return
                                said = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                box.Close()
                            End Sub
        tm.Start()
        Try
            f.Show()
            Dim until = Now.AddSeconds(30)
            Do Until done() OrElse Now > until
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Loop
        Finally
            tm.Stop()
            f.Dispose()
            Threading.SynchronizationContext.SetSynchronizationContext(ctx)
            Environment.CurrentDirectory = cwd
            Directory.Delete(empty, True)
        End Try
    End Sub

    <Fact>
    Sub Update_downloads_the_four_files_with_the_IBM_i_credentials_into_the_program_folder()
        Dim names = {"EvviVex.exe", "cmsnotifier.exe", "rlsdoc.csv", "queuedoc.csv"}
        Dim keep = File.ReadAllBytes(exe)
        For Each n In names.Skip(1)
            File.Delete(Path.Combine(dir, n))
        Next
        ' An update script on the IBM i, run against the local database.
        Sql("insert into update_scripts (us_package, us_uid, us_sql) values ('CMS', 1, 'insert into DBUpdates (db_lastUSuid) values (424242)')")
        Try
            Dim f As New Global.Update.FormMain
            Run(f, Function() names.All(Function(n) File.Exists(Path.Combine(dir, n))))
            Assert.Equal("YOUR_PASSWORD", f.GetType().GetField("_password", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
            Assert.Null(said)
            Assert.Equal(1L, CLng(Sql("select count(*) from DBUpdates where db_lastUSuid = 424242", "data")))
            Dim web As New WebClient With {.Credentials = New NetworkCredential("update_user", "YOUR_PASSWORD")}
            For Each n In names
                Assert.Equal(web.DownloadData("http://updates.example/CMS/" & n), File.ReadAllBytes(Path.Combine(dir, n)))
            Next
        Finally
            File.WriteAllBytes(exe, keep)
            Sql("delete from update_scripts; delete from data.DBUpdates where db_lastUSuid = 424242")
        End Try
    End Sub

    <Fact>
    Sub A_refused_download_keeps_the_installed_program_and_fetches_nothing_more()
        Dim keep = File.ReadAllBytes(exe)
        File.Delete(Path.Combine(dir, "rlsdoc.csv"))
        Sql("update update_server2 set us_password = aes_encrypt('wrong', 'YOUR_DECRYPT_KEY')")
        Try
            Run(New Global.Update.FormMain, Function() said IsNot Nothing)
            ' The empty download is not installed; the code goes on to start the installed program (Shell, here in vain).
            Assert.Contains("File not found", said)
            Assert.Equal(keep, File.ReadAllBytes(exe))
            Assert.False(File.Exists(Path.Combine(dir, "rlsdoc.csv")))
        Finally
            Sql("update update_server2 set us_password = aes_encrypt('YOUR_PASSWORD', 'YOUR_DECRYPT_KEY')")
        End Try
    End Sub
End Class
