Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization
Imports System.Runtime.CompilerServices
Imports System.Threading

''' <summary>
''' Update launcher form. On load it reads the update server details, then downloads files one at a
''' time, with each completion handler starting the next step. The order is: main executable, SQL
''' script (unless scripts come from the update_scripts table), notifier executable, then two CSV
''' files. At the end it starts the main executable and ends this process. Each file is downloaded
''' to the user's temp folder first and moved into the application directory only after its download
''' completes.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' Shared error sink; each handled failure is passed to Trap with a short label for the step
    ''' that failed.
    ''' </summary>
    Dim err As New ErrorWriter

    ''' <summary>
    ''' Filled by getUpdateHost and used by every download step as the base address and credentials,
    ''' so no download starts until that call has succeeded.
    ''' </summary>
    Dim _host As String
    Dim _username As String
    Dim _password As String

    ''' <summary>
    ''' Remote file names; each is appended to the server's CMS/ path and also used as the file name
    ''' in the temp folder and the application directory.
    ''' </summary>
    Dim filename As String = "EvviVex.exe"
    Dim filename2 As String = "sql.sql"
    Dim filename3 As String = "cmsnotifier.exe"
    Dim filename4 As String = "rlsdoc.csv"
    Dim filename5 As String = "queuedoc.csv"
    ''' <summary>
    ''' Local SQL Express user instance that attaches Data.mdf from the application directory; both
    ''' SQL import paths run their statements against it.
    ''' </summary>
    Dim dbase As String = String.Format("Data Source=.\SQLEXPRESS;AttachDbFilename={0}\Data.mdf;Integrated Security=True;User Instance=True", My.Application.Info.DirectoryPath)

    ''' <summary>
    ''' Read from the application config while the form is constructed; c2 is the OleDb source
    ''' holding the update server and update_scripts tables.
    ''' </summary>
    Dim _conn As String = System.Configuration.ConfigurationManager.ConnectionStrings("apcupdate").ConnectionString
    Dim c2 As String = System.Configuration.ConfigurationManager.ConnectionStrings("coadata").ConnectionString

    Dim _mode As Int64 = 0


    Dim JSON As New JavaScriptSerializer

    ''' <summary>
    ''' Passed into the decrypt_char call that getUpdateHost sends, so the password is decrypted by
    ''' the database rather than in this code.
    ''' </summary>
    Dim decryptHash As String = "YOUR_DECRYPT_KEY"


    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles Me.Load

        Text = "AldeRia CMS Update"

        ' When the server details cannot be read, the update is skipped and the main executable
        ' starts at once.
        If getUpdateHost() Then
            download()
        Else
            startEvviVex()
        End If
    End Sub

    ''' <summary>
    ''' Starts the asynchronous download of the main executable; DownloadComplete continues the
    ''' chain when it finishes.
    ''' </summary>
    Private Sub download()
        Dim webClient As New System.Net.WebClient
        AddHandler webClient.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf DownloadComplete)
        Dim siteuri As String = String.Format("{0}CMS/", _host)
        Dim uri As Uri
        Try
            uri = New Uri(String.Format("{0}{1}", siteuri, filename))

            ' Marker files are looked for relative to the current working directory. The checks
            ' run in order, so when several exist the last match wins: test2 over beta over Test.
            ' For a _host of "X/" with only beta.txt present, the file is fetched from
            ' "X/CMS/beta/" plus the file name.
            If File.Exists("test.txt") Then
                uri = New Uri(String.Format("{0}Test/{1}", siteuri, filename))
            End If

            If File.Exists("beta.txt") Then
                uri = New Uri(String.Format("{0}beta/{1}", siteuri, filename))
            End If

            If File.Exists("test2.txt") Then
                uri = New Uri(String.Format("{0}test2/{1}", siteuri, filename))
            End If

            webClient.Credentials = New NetworkCredential(_username, _password)

            ' The file lands in temp first, so the installed copy is untouched until the
            ' completion handler moves it.
            webClient.DownloadFileAsync(uri, String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename))
        Catch ex As Exception
            ' If building the URI or starting the download throws, the failure is logged and no
            ' completion event follows.
            err.Trap(ex, "Download EXE", False)
        End Try
    End Sub


    Private Sub DownloadComplete(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        Try
            ' An error or a cancel skips all remaining downloads and launches the currently
            ' installed executable.
            If e.Error IsNot Nothing OrElse e.Cancelled Then
                If e.Error IsNot Nothing Then err.Trap(e.Error, "Download complete", False)
                startEvviVex()
                Exit Sub
            End If
            Dim strTempfilepath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename)
            Dim strfilepath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename)

            Dim fi As New FileInfo(strTempfilepath)

            ' An empty download counts as nothing to update: the installed file stays and the
            ' chain ends with the launch.
            If fi.Length > 0 Then

                ' The installed executable is deleted and then overwritten by the move; while that
                ' executable is running this raises access denied, which the handler below
                ' reports.
                If File.Exists(strfilepath) Then File.Delete(strfilepath)

                If File.Exists(strTempfilepath) Then

                    My.Computer.FileSystem.MoveFile(strTempfilepath, strfilepath, True)
                End If
                ' SQL updates run only after the new executable is in place.
                download2()
            Else
                startEvviVex()
            End If
        Catch UnAuthEx As UnauthorizedAccessException
            ' This path shows a message and neither continues nor launches, so the form stays
            ' open.
            MsgBox("Please verify that AldeRia Call Management has been closed prior to running the update.", MsgBoxStyle.Exclamation, "AldeRia Call Management Update Error")
        Catch ex As Exception
            err.Trap(ex, "Download complete", False)
        End Try


    End Sub

    Private Sub download2()
        Dim webClient2 As New System.Net.WebClient

        ' Scripts from the update_scripts table take priority. The sql.sql download happens only
        ' when ImportSQLStatements returns False, meaning the table read itself failed, not that
        ' it returned no rows.
        If ImportSQLStatements() Then
            download3()
        Else
            AddHandler webClient2.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf Download2Complete)
            Dim siteuri As String = String.Format("{0}CMS/", _host)
            Dim uri As Uri
            Try
                uri = New Uri(String.Format("{0}{1}", siteuri, filename2))

                If File.Exists("test.txt") Then
                    uri = New Uri(String.Format("{0}Test/{1}", siteuri, filename2))
                End If


                If File.Exists("beta.txt") Then
                    uri = New Uri(String.Format("{0}beta/{1}", siteuri, filename2))
                End If

                If File.Exists("test2.txt") Then
                    uri = New Uri(String.Format("{0}test2/{1}", siteuri, filename2))
                End If


                webClient2.Credentials = New NetworkCredential(_username, _password)

                webClient2.DownloadFileAsync(uri, String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename2))

            Catch ex As Exception

                err.Trap(ex, "Download Complete SQL", False)
            End Try
        End If

    End Sub

    Private Sub Download2Complete(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        Try
            ' Unlike the other handlers, a failed or cancelled SQL download is not logged, and the
            ' chain carries on to the notifier download.
            If e.Error IsNot Nothing OrElse e.Cancelled Then
                download3()
                Exit Sub
            End If
            Dim strTempfilepath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename2)
            Dim strfilepath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename2)

            ' The old script is deleted even when no new file arrived, so ImportSQLUpdates then
            ' finds no file and returns without running anything.
            If File.Exists(strfilepath) Then File.Delete(strfilepath)

            If File.Exists(strTempfilepath) Then

                File.Move(strTempfilepath, strfilepath)

            End If
            ' Runs after the move, so the freshly downloaded script is read from the application
            ' directory.
            ImportSQLUpdates()
            download3()
        Catch UnAuthEx As UnauthorizedAccessException
            MsgBox("Please verify that AldeRia Call Management has been closed prior to running the update.", MsgBoxStyle.Exclamation, "AldeRia Call Management Update Error")
        Catch ex As Exception
            err.Trap(ex, "Download SQL", False)
        End Try


    End Sub

    ''' <summary>
    ''' Third step: fetches the notifier executable, using the same marker-file folder choice as the
    ''' first two steps.
    ''' </summary>
    Private Sub download3()
        Dim webClient2 As New System.Net.WebClient

        AddHandler webClient2.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf Download3Complete)
        Dim siteuri As String = String.Format("{0}CMS/", _host)
        Dim uri As Uri
        Try
            uri = New Uri(String.Format("{0}{1}", siteuri, filename3))

            If File.Exists("test.txt") Then
                uri = New Uri(String.Format("{0}Test/{1}", siteuri, filename3))
            End If


            If File.Exists("beta.txt") Then
                uri = New Uri(String.Format("{0}beta/{1}", siteuri, filename3))
            End If

            If File.Exists("test2.txt") Then
                uri = New Uri(String.Format("{0}test2/{1}", siteuri, filename3))
            End If


            webClient2.Credentials = New NetworkCredential(_username, _password)

            webClient2.DownloadFileAsync(uri, String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename3))

        Catch ex As Exception

            err.Trap(ex, "Download Complete SQL", False)
        End Try


    End Sub

    Private Sub Download3Complete(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        Try
            If e.Error IsNot Nothing OrElse e.Cancelled Then
                If e.Error IsNot Nothing Then err.Trap(e.Error, "Download SQL", False)
                startEvviVex()
                Exit Sub
            End If
            Dim strTempfilepath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename3)
            Dim strfilepath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename3)

            If File.Exists(strfilepath) Then File.Delete(strfilepath)

            If File.Exists(strTempfilepath) Then

                File.Move(strTempfilepath, strfilepath)

            End If
            ' The CSV downloads start only after the notifier file is in place.
            download4()
        Catch UnAuthEx As UnauthorizedAccessException
            MsgBox("Please verify that AldeRia Call Management has been closed prior to running the update.", MsgBoxStyle.Exclamation, "AldeRia Call Management Update Error")
        Catch ex As Exception
            err.Trap(ex, "Download SQL", False)
        End Try


    End Sub

    ''' <summary>
    ''' Fourth step: fetches the first CSV file.
    ''' </summary>
    Private Sub download4()
        Dim webClient2 As New System.Net.WebClient

        AddHandler webClient2.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf Download4Complete)
        Dim siteuri As String = String.Format("{0}CMS/", _host)
        Dim uri As Uri
        Try
            ' Unlike the executables and the script, both CSV files ignore the marker files and
            ' always come from the CMS/ root.
            uri = New Uri(String.Format("{0}{1}", siteuri, filename4))

            webClient2.Credentials = New NetworkCredential(_username, _password)

            webClient2.DownloadFileAsync(uri, String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename4))

        Catch ex As Exception

            err.Trap(ex, "Download Complete SQL", False)
        End Try


    End Sub

    Private Sub Download4Complete(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        Try
            If e.Error IsNot Nothing OrElse e.Cancelled Then
                If e.Error IsNot Nothing Then err.Trap(e.Error, "Download SQL", False)
                startEvviVex()
                Exit Sub
            End If
            Dim strTempfilepath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename4)
            Dim strfilepath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename4)

            If File.Exists(strfilepath) Then File.Delete(strfilepath)

            If File.Exists(strTempfilepath) Then

                File.Move(strTempfilepath, strfilepath)

            End If
            download5()
        Catch UnAuthEx As UnauthorizedAccessException
            MsgBox("Please verify that AldeRia Call Management has been closed prior to running the update.", MsgBoxStyle.Exclamation, "AldeRia Call Management Update Error")
        Catch ex As Exception
            err.Trap(ex, "Download SQL", False)
        End Try


    End Sub

    ''' <summary>
    ''' Last download step; its completion handler is the one that ends the chain.
    ''' </summary>
    Private Sub download5()
        Dim webClient2 As New System.Net.WebClient

        AddHandler webClient2.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf Download5Complete)
        Dim siteuri As String = String.Format("{0}CMS/", _host)
        Dim uri As Uri
        Try
            uri = New Uri(String.Format("{0}{1}", siteuri, filename5))

            webClient2.Credentials = New NetworkCredential(_username, _password)

            webClient2.DownloadFileAsync(uri, String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename5))

        Catch ex As Exception

            err.Trap(ex, "Download Complete SQL", False)
        End Try


    End Sub

    Private Sub Download5Complete(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        Try
            ' Exit Sub inside Try still runs the Finally block, so the launch below happens on
            ' every outcome of this step, including errors and access denied.
            If e.Error IsNot Nothing OrElse e.Cancelled Then
                If e.Error IsNot Nothing Then err.Trap(e.Error, "Download SQL", False)
                Exit Sub
            End If
            Dim strTempfilepath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename5)
            Dim strfilepath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename5)

            If File.Exists(strfilepath) Then File.Delete(strfilepath)

            If File.Exists(strTempfilepath) Then

                File.Move(strTempfilepath, strfilepath)

            End If
        Catch UnAuthEx As UnauthorizedAccessException
            MsgBox("Please verify that AldeRia Call Management has been closed prior to running the update.", MsgBoxStyle.Exclamation, "AldeRia Call Management Update Error")
        Catch ex As Exception
            err.Trap(ex, "Download SQL", False)
        Finally
            startEvviVex()
        End Try

    End Sub

    ''' <summary>
    ''' Applies sql.sql line by line. The whole file is read, split on CR LF, and each trimmed line
    ''' runs as a separate command on one open connection, so each statement must fit on a single
    ''' line.
    ''' </summary>
    Private Sub ImportSQLUpdates()

        Dim conn As New SqlConnection
        Dim cmd As SqlCommand = New SqlCommand

        Dim strRecord As String

        Dim strSplit() As String
        Dim i As Integer

        Dim sr As StreamReader

        Try
            Dim strPath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename2)

            If File.Exists(strPath) = False Then Exit Sub

            conn.ConnectionString = dbase

            conn.Open()

            sr = New StreamReader(strPath)

            strRecord = sr.ReadToEnd()

            sr.Close()
            sr.Dispose()

            strSplit = Split(strRecord, vbNewLine, , CompareMethod.Binary)

            For i = 0 To UBound(strSplit)
                cmd = New SqlCommand
                cmd.Connection = conn
                cmd.CommandText = Trim(strSplit(i))

                ' A failing line is ignored so the rest still run; for a three-line file whose
                ' middle line fails, lines one and three still execute. Blank lines end up here
                ' too.
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception

                End Try
            Next

        Catch ex As Exception
            ' Exceptions whose text contains "pipes" are not logged; any other outer failure is.
            If ex.ToString.Contains("pipes") = False Then err.Trap(ex, "Parse SQL", False)
        Finally
            cmd.Dispose()
            conn.Dispose()
        End Try

    End Sub

    Private Sub moveFile()
        Try
            Dim strTempfilepath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename)
            Dim strfilepath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename)

            File.Copy(strTempfilepath, strfilepath, True)

        Catch ex As Exception
            err.Trap(ex, "filemove", False)
        End Try

    End Sub

    <MethodImpl(MethodImplOptions.NoInlining Or MethodImplOptions.NoOptimization)>
    Private Sub startEvviVex()

        ' Starts the main executable by relative name without waiting for it. End then terminates
        ' this process at once, so nothing after a call to this method runs.
        Shell("EvviVex.exe", AppWinStyle.MinimizedFocus, False, -1)
        End

    End Sub

    ''' <summary>
    ''' Loads scripts for packages CMS_R and CMS from the OleDb update_scripts table into the form's
    ''' DataSet table, then passes them to ParseSQLUpdates. Returns True once the read succeeds,
    ''' even with zero rows, and False when any step throws.
    ''' </summary>
    Private Function ImportSQLStatements()
        Dim success As Boolean = False

        Dim conn2 As New MySqlConnection(_conn)
        Dim cmd2 As New MySqlCommand

        Dim row As DataRow

        Dim conn3 As New OleDbConnection(c2)
        Dim cmd3 As New OleDbCommand
        Dim dr As OleDbDataReader

        Dim packages As String = "'CMS_R', 'CMS'"


        ' Clearing first keeps rows from an earlier call from being run a second time.
        DataSet.Tables("update_scripts").Rows.Clear()

        Try

            If conn3.State <> ConnectionState.Open Then conn3.Open()
            cmd3 = New OleDbCommand
            cmd3.Connection = conn3
            cmd3.CommandText = "SELECT us_package, us_uid, us_sql FROM update_scripts WHERE us_package IN (" & packages & ") "

            cmd3.Prepare()
            dr = cmd3.ExecuteReader

            ' Copies only the three columns the parser uses into a new DataSet row for each
            ' script.
            While dr.Read
                row = DataSet.Tables("update_scripts").NewRow
                row.Item("us_package") = dr.Item("us_package")
                row.Item("us_uid") = dr.Item("us_uid")
                row.Item("us_sql") = dr.Item("us_sql")
                DataSet.Tables("update_scripts").Rows.Add(row)
            End While
            dr.Close()

            ' ParseSQLUpdates always returns True and swallows its own errors, so only the read
            ' from update_scripts can make this function report failure.
            ParseSQLUpdates()


            success = True
        Catch ex As Exception
            err.Trap(ex, "Import SQL Statements", True)
            success = False
        Finally
            If dr IsNot Nothing Then dr.Close()
            cmd3.Dispose()
            conn3.Dispose()
        End Try
        Return success
    End Function

    ''' <summary>
    ''' Runs each loaded us_sql value as one command against the local database, ignoring failures
    ''' on individual rows; with no rows it does nothing.
    ''' </summary>
    Private Function ParseSQLUpdates()

        If DataSet.Tables("update_scripts").Rows.Count = 0 Then
        Else
            ' Waits half a second before opening the local connection.
            Thread.Sleep(500)

            Dim conn As New SqlConnection
            Dim cmd As New SqlCommand

            Try

                If DataSet.Tables("update_scripts").Rows.Count <> 0 Then
                    conn.ConnectionString = dbase
                    conn.Open()

                    For Each row As DataRow In DataSet.Tables("update_scripts").Rows
                        cmd = New SqlCommand
                        cmd.Connection = conn
                        cmd.CommandText = Trim(row("us_sql"))

                        Try
                            Dim uid As Int64 = CLng(row("us_uid"))


                            cmd.ExecuteNonQuery()

                        Catch ex As Exception

                        End Try


                    Next
                    conn.Close()
                End If
            Catch ex As Exception

            Finally
                cmd.Dispose()
                conn.Dispose()

            End Try

        End If
        ' The result is the same for every outcome, so callers learn nothing from it.
        Return True
    End Function

    ''' <summary>
    ''' Reads the first row of update_server2 into _host, _username and _password. Returns True only
    ''' if all three were read. Otherwise it logs and returns False: a failed connection, a failed
    ''' query or an empty table each make a step throw.
    ''' </summary>
    Public Function getUpdateHost() As Boolean
        Dim success As Boolean
        Dim conn As New OleDbConnection(c2)
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim dr As OleDbDataReader

        Try
            conn.Open()
            cmd.Connection = conn
            cmd.CommandText = String.Format("SELECT us_server, us_username, decrypt_char(us_password,'{0}') as us_password FROM update_server2", decryptHash)
            dr = cmd.ExecuteReader
            ' Read's result is not checked; with no row, the Item calls below throw and land in
            ' the Catch.
            dr.Read()

            ' Each value is converted implicitly to String; a DBNull throws here and also ends in
            ' the Catch, leaving success False.
            _host = dr.Item("us_server")
            _username = dr.Item("us_username")
            _password = dr.Item("us_password")

            dr.Close()
            conn.Close()
            success = True

        Catch ex As Exception
            err.Trap(ex, "Get Update Server Information", False)
        Finally
            ' dr is still Nothing if opening or executing failed, hence the check before closing.
            If dr IsNot Nothing Then dr.Close()
            cmd.Dispose()
            conn.Dispose()
        End Try

        Return success
    End Function

End Class
