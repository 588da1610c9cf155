Imports System.IO

Partial Public Class helper

    ''' <summary>
    ''' Sets egactive to 0 for active edgega rows whose time has passed, but never for the row whose
    ''' id equals lastGaID. Stale ids are gathered into a comma list in one reader pass, then
    ''' cleared in a single update.
    ''' </summary>
    Public Sub setInactives(ByVal lastGaID As Long)
        Dim Err As New ErrorWriter
        Dim ogconn As OleDb.OleDbConnection = Nothing
        Try
            Dim stale As String = Nothing
            ogconn = New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String = String.Format("select egid, egtimestamp, egexpire, egend from edgega where egactive =1")
            Dim ogcmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(sql, ogconn)
            ogcmd.CommandText = sql
            ogcmd.Connection = ogconn
            If ogconn.State <> ConnectionState.Open Then
                ogconn.Open()
            End If
            ogcmd.Prepare()
            Dim ogred As OleDb.OleDbDataReader = ogcmd.ExecuteReader
            While ogred.Read
                ' A nonzero egexpire is a minute count added to the decoded egtimestamp. For
                ' example, 30 on a timestamp of 10:00 makes the row stale once Now passes 10:30. A
                ' zero egexpire uses the egend day instead.
                If ogred("egexpire") <> 0 Then
                    Dim expiration As Long = CLng(ogred("egexpire"))
                    Dim endTime As DateTime = CType(decodeSystemTimestamp(CStr(ogred("egtimestamp"))), Date).AddMinutes(expiration)
                    If endTime < (Now) Then
                        If IsNothing(stale) Then
                            stale = ogred("egid")
                        Else
                            stale += "," & ogred("egid")
                        End If
                    End If
                Else
                    ' egend is compared as text with today's yyyyMMdd string, and eight-digit day
                    ' strings sort in date order. A row whose egend is today is not yet stale.
                    If ogred("egend") < Now.ToString("yyyyMMdd") Then
                        If IsNothing(stale) Then
                            stale = ogred("egid")
                        Else
                            stale += "," & ogred("egid")
                        End If
                    End If
                End If
            End While
            ' The reader is closed and its command disposed before the same connection is reused
            ' for the update command.
            ogred.Close()
            ogcmd.Dispose()
            If IsNothing(stale) Then Exit Sub
            If stale.StartsWith(",") Then stale = stale.Substring(1, stale.Length - 1)
            ' A nonzero lastGaID converts to True, so zero skips this exclusion. The id is removed
            ' by exact trimmed text match: "5,9,12" with lastGaID 9 becomes "5,12". If it was the
            ' only stale id, the list becomes empty and the Sub exits without updating.
            If lastGaID Then
                If stale.Contains(",") Then
                    stale = String.Join(",", stale.Split(","c).Where(Function(id) id.Trim() <> CStr(lastGaID)))
                Else
                    If stale.Trim() = CStr(lastGaID) Then stale = ""
                End If
            End If
            If stale = "" Then Exit Sub

            sql = String.Format("update edgega set egactive = 0 where egid in ({0})", stale)
            ogcmd = New OleDb.OleDbCommand(sql, ogconn)
            ogcmd.CommandText = sql
            ogcmd.Connection = ogconn
            If ogconn.State <> ConnectionState.Open Then
                ogconn.Open()
            End If
            ogcmd.Prepare()
            ogcmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Failures from either query go to Err.Trap and are not rethrown. The Finally disposes
            ' the connection on every path.
            Err.Trap(ex, "setInactives", True, Nothing, Nothing)
        Finally
            If ogconn IsNot Nothing Then ogconn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Returns four color names for "light" or "dark". The match is exact, so any other value,
    ''' including a different case, reaches no Return and the caller gets Nothing.
    ''' </summary>
    Function getThemeColors(themeType As String)
        Dim lightTheme As String() = New String(3) {}
        Dim darkTheme As String() = New String(3) {}

        lightTheme(0) = Color.WhiteSmoke.Name
        lightTheme(1) = Color.Silver.Name
        lightTheme(2) = Color.White.Name
        lightTheme(3) = Color.Black.Name

        darkTheme(0) = Color.Gray.Name
        darkTheme(1) = Color.Gray.Name
        darkTheme(2) = Color.Black.Name
        darkTheme(3) = Color.White.Name

        Select Case themeType
            Case "light"
                Return lightTheme
            Case "dark"
                Return darkTheme
            Case Else

        End Select

    End Function
    ''' <summary>
    ''' Downloads an update file into the temp folder, then starts moveFile on its own thread to
    ''' copy it into the application folder. True means the copy thread was started, not that the
    ''' copy succeeded.
    ''' </summary>
    Public Function HttpUpdates() As Boolean
        Try
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

            ' The mode defaults to "R". It becomes "A" when test.txt exists in the current
            ' directory, and "B" when beta.txt exists, which wins because it is checked last.
            Dim strMode As String = "R"
            If File.Exists("test.txt") Then
                strMode = "A"
            End If
            If File.Exists("beta.txt") Then
                strMode = "B"
            End If

            'CHANGE THE FILE NAME BELOW

            Dim exeName As String = "EvviVex.exe"

            Dim url As String = String.Format("https://build.example:10090/apc/updates.php?prod={0}&build={1}&file={2}", "C", strMode, filename)
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(url)

            Dim res As System.Net.WebResponse
            Dim httpRes As System.Net.HttpWebResponse

            Dim fullpath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename)
            Dim newPath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename)
            Try
                res = req.GetResponse
            Catch ex As Exception
                MessageBox.Show(ex.Message, "An error has occurred", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try

            httpRes = CType(res, System.Net.HttpWebResponse)
            Try
            ' Only an OK status writes the file. Any other status returns False, and the Finally
            ' closes the response in both cases.
            If httpRes.StatusCode = System.Net.HttpStatusCode.OK Then


                Dim reader As System.IO.Stream = res.GetResponseStream
                Dim mem As System.IO.MemoryStream = New IO.MemoryStream
                ' The whole body is read into memory before the temp file is opened, so a failed
                ' read throws before any file is created or overwritten.
                reader.CopyTo(mem)
                reader.Close()

                Dim fs As IO.FileStream = New IO.FileStream(fullpath, IO.FileMode.Create, IO.FileAccess.Write)
                mem.WriteTo(fs)
                fs.Close()
                mem.Close()
                ' The calling thread blocks for 8.5 seconds here before the copy thread starts.
                System.Threading.Thread.Sleep(8500)

                Dim thrMove As New System.Threading.Thread(AddressOf moveFile)
                thrMove.Start()
            Else
                Return False
            End If
            Finally
                res.Close()
            End Try
            Return True
        Catch ex2 As UnauthorizedAccessException
            MsgBox(ex2.ToString)
            MsgBox("Please verify that AldeRia Call Management has been closed prior to running the update.", MsgBoxStyle.Exclamation, "AldeRia Call Management Update Error")
            Return False
        Catch ex As Exception
            MsgBox("Download SQL" & ControlChars.NewLine & ex.ToString)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Copies the temp file over the application folder's copy, overwriting it. A failed copy only
    ''' shows a message, because this runs on its own thread and HttpUpdates has already returned.
    ''' </summary>
    Public Sub moveFile()
        Try
            Dim fullpath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename)
            Dim newPath As String = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, filename)
            Try
                IO.File.Copy(fullpath, newPath, True)
            Catch ex As Exception
                MsgBox("Please verify that AldeRia Call Management has been closed prior to running the update.", MsgBoxStyle.Exclamation, "AldeRia Call Management Update Error")
            End Try
        Catch ex As Exception

        End Try

    End Sub
End Class
