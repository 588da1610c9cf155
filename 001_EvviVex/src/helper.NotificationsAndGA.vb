Imports System.Web.UI
Imports System.Data.SqlClient
Imports System.IO
Imports ADODB
Imports System.Security.Cryptography
Imports System.Web.Script.Serialization
Imports System.Data.OleDb
Imports System.Net.Mail
Partial Public Class helper

    ''' <summary>
    ''' Counts msgbpost rows whose mbpost equals prbnbr and returns that count converted to Boolean,
    ''' so 0 gives False and any higher count gives True. If the query throws, the error is trapped,
    ''' the function reaches its end without a Return, and the caller gets the default False.
    ''' </summary>
    Function postExists(prbnbr As Int64) As Boolean
        Dim myError As New ErrorWriter
        Try
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String, m_cmd As OleDbCommand
            ' prbnbr is an Int64, so concatenating it puts only its decimal digits into the
            ' statement text.
            sql = "select count(*) from msgbpost where mbpost = " & prbnbr
            m_cmd = New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            Return m_cmd.ExecuteScalar
            End Using
        Catch ex As Exception
            myError.Trap(ex, "postExists")
        End Try
    End Function

    ''' <summary>
    ''' Either inserts a new msgbpost row (msgboardTopic is 0) or rewrites an existing one (any
    ''' other msgboardTopic), and reports the outcome as a string: "Success," followed by the post
    ''' number, or "Failed," when an exception is trapped. Callers can split on the comma to get the
    ''' status and the id.
    ''' </summary>
    Function saveNotification(subject As String, prod As String, body As String, fixOrEnhancement As String, version As String, prbnbr As Int64, Optional msgboardTopic As Int64 = 0, Optional ByVal Approval As Boolean = False, Optional ByVal updatedPost As Boolean = False)
        Dim myError As New ErrorWriter
        Dim sql As String
        Try
            ' Only the exact value "F" is stored as FIX; every other value, including Nothing,
            ' falls to ENHANCEMENT.
            Select Case fixOrEnhancement
                Case "F"
                    fixOrEnhancement = "FIX"
                Case Else
                    fixOrEnhancement = "ENHANCEMENT"
            End Select
            If msgboardTopic = 0 Then
                Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
                Dim m_cmd As OleDbCommand
                m_cmd = New OleDbCommand(sql, m_cn)
                m_cmd.CommandText = sql
                m_cmd.Connection = m_cn
                If m_cn.State <> ConnectionState.Open Then m_cn.Open()
                ' Apostrophes in subject, body, prod and version are doubled so they stay inside
                ' their SQL string literals. The version gets a V prefix, so "3.2" is stored as
                ' 'V3.2'. mbuser and mbts come from the server's CURRENT_USER and
                ' CURRENT_TIMESTAMP. A new post starts with an empty mbapprove.
                sql = String.Format("insert into msgbpost (mbpost,mbuser,mbts,mbsub,mbbody,mbprod,mbtype,mbversion,mbapprove) values('{0}',CURRENT_USER,CURRENT_TIMESTAMP,'{1}','{2}','{3}','{4}','V{5}','')", prbnbr, subject.Replace("'", "''"), body.Replace("'", "''"), Replace(prod, "'", "''"), fixOrEnhancement, Replace(version, "'", "''"))
                ' This command, built from the finished insert text, replaces the one created
                ' above and is the one that runs.
                m_cmd = New OleDbCommand(sql, m_cn)
                m_cmd.CommandText = sql
                m_cmd.Connection = m_cn
                If m_cn.State <> ConnectionState.Open Then m_cn.Open()
                m_cmd.Prepare()
                m_cmd.ExecuteNonQuery()
                End Using
            Else
                Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
                Dim m_cmd As OleDbCommand
                Dim approvalText As String = ""
                ' A post is marked approved only when Approval is True and updatedPost is False.
                ' Every other combination clears mbapprove, so Approval=True with updatedPost=True
                ' still leaves the post unapproved after the edit.
                If Approval = True And updatedPost = False Then
                    approvalText = ", mbapprove = 'Y'"
                Else
                    approvalText = ", mbapprove = ''"
                End If
                ' In this branch msgboardTopic is already nonzero, so a zero prbnbr is replaced by
                ' the topic id. For example, prbnbr 0 with topic 512 updates mbpost 512 and
                ' returns "Success,512".
                If msgboardTopic <> 0 And prbnbr = 0 Then prbnbr = msgboardTopic
                ' approvalText starts with a comma because it is spliced in right after the
                ' mbversion assignment and before the WHERE clause.
                sql = String.Format("update msgbpost set mbuser = current_user, mbts= current_timestamp, mbsub = '{0}', mbbody = '{1}', mbprod = '{2}', mbtype = '{3}', mbversion = 'V{4}' " & approvalText & " where mbpost = {5}", subject.Replace("'", "''"), body.Replace("'", "''"), Replace(prod, "'", "''"), fixOrEnhancement, Replace(version, "'", "''"), prbnbr)
                m_cmd = New OleDbCommand(sql, m_cn)
                m_cmd.CommandText = sql
                m_cmd.Connection = m_cn
                If m_cn.State <> ConnectionState.Open Then m_cn.Open()
                m_cmd.Prepare()
                m_cmd.ExecuteNonQuery()
                End Using
            End If
            ' prbnbr here is the value after any substitution from msgboardTopic, so the returned
            ' id is the row that was actually written.
            Return "Success," & prbnbr
        Catch ex As Exception
            myError.Trap(ex, "saveNotification")
            Return "Failed,"
        End Try
    End Function

    ''' <summary>
    ''' Attaches a file to post prbnbr in five steps on one connection. It picks the next sequence
    ''' number, stages the file bytes in pulseFile, runs an extract command that writes that blob to
    ''' a file path, deletes the staged row, and records the name and url in msgbfiles. The order
    ''' matters: the extract reads the staged row, so that row can only be deleted after the extract
    ''' has run.
    ''' </summary>
    Sub uploadFiles(prbnbr As Int64, fname As String, url As String)
        Dim myError As New ErrorWriter
        Try
            'msgbfiles mfid, mfseq, mffile) value
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim seq As Int64 = 1, sql As String
            ' coalesce makes the first file of a post get sequence 1. Otherwise the sequence is
            ' one past the highest existing one, so a post that has files 1 and 2 gets 3.
            sql = "select coalesce(max(mfseq)+1,1) from msgbfiles where mfid = " & prbnbr
            Dim m_cmd As New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            seq = m_cmd.ExecuteScalar
            m_cmd.Dispose()

            'upload the file to pulsefile
            sql = String.Format("insert into pulseFile (pfCall,pffile,pfseq) values(?,?,?)")
            m_cmd = New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Parameters.Add("@pfCall", OleDbType.Integer).Value = prbnbr
            ' The whole file is read into memory and bound as a binary parameter declared with a
            ' size of 10485760 bytes (10 × 1024 × 1024).
            m_cmd.Parameters.Add("@pffile", OleDbType.VarBinary, 10485760).Value = File.ReadAllBytes(fname)
            m_cmd.Parameters.Add("@pfseq", OleDbType.Integer).Value = seq
            Try
                m_cmd.Prepare()
                m_cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' If the staging insert fails, the exception goes to the outer handler, which
                ' traps it. No extract, delete or msgbfiles row follows.
                Throw
            End Try

            'wite pulse file to disk
            Dim sqlstmt As String, objpath As String
            ' The select names exactly the staged row by call number and sequence, so it returns a
            ' single blob even when the post has other files.
            sqlstmt = "select pffile from pulseFile where pfcall=" & prbnbr & " and pfseq = " & seq
            ' Only the file name is kept, with its directory removed. Each apostrophe becomes four
            ' because the name passes through two layers of quoting. The SQL literal of the call
            ' turns '''' into '', and the command's own quoted argument turns that into a single
            ' '.
            objpath = "/alderia/webdata/pulse/" & Path.GetFileName(fname).Replace("'", "''''")

            Uasetlibl(m_cn)
            ' sqlstmt and objpath are wrapped in doubled quotes, because the whole command is
            ' itself a single-quoted literal passed to the runcmd procedure.
            sql = String.Format("call qgpl.runcmd('extblob sqlstmt(''{0}'') objpath(''{1}'')')", sqlstmt, objpath)

            ' The command object from the staging insert is reused with new text. It runs after
            ' Uasetlibl has been called on the same open connection.
            m_cmd.CommandText = sql
            m_cmd.Prepare()
            m_cmd.ExecuteNonQuery()

            'delete the pulsefile version
            sql = String.Format("delete from pulseFile where pfcall = ? and pfseq = ?")
            ' The staged row is keyed by the same prbnbr and seq pair, so this removes only the
            ' blob written above.
            m_cmd = New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Parameters.Add("@pfCall", OleDbType.Integer).Value = prbnbr
            m_cmd.Parameters.Add("@pfseq", OleDbType.Integer).Value = seq
            m_cmd.Prepare()
            m_cmd.ExecuteNonQuery()

            'add file info to msgbfiles
            sql = String.Format("insert into msgbfiles (mfid,mfseq,mffile,mfurl) values(?,?,?,?)")
            m_cmd = New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Parameters.Add("@mfid", OleDbType.Integer).Value = prbnbr
            m_cmd.Parameters.Add("@mfseq", OleDbType.Integer).Value = seq
            ' The stored name has no path or extension, so "C:\tmp\report.pdf" is recorded as
            ' "report". The full name is kept only in the extracted file's path.
            m_cmd.Parameters.Add("@mffile", OleDbType.VarChar, 256).Value = Path.GetFileNameWithoutExtension(fname)
            m_cmd.Parameters.Add("@mfurl", OleDbType.VarChar, 300).Value = url
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            m_cmd.ExecuteNonQuery()
            End Using

        Catch ex As Exception
            myError.Trap(ex, "uploadFiles")
        End Try
    End Sub

    ''' <summary>
    ''' Removes only the msgbfiles entry for one file of a post. The placeholders are swapped in the
    ''' format string: {1} is prbnbr and {0} is seq. Errors are trapped under the label
    ''' "deleteFiles".
    ''' </summary>
    Sub deleteFile(prbnbr As Int64, seq As Int64)
        Dim myError As New ErrorWriter
        Try
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String = "", seq1 As Int64 = 1
            Dim m_cmd As New OleDbCommand

            sql = String.Format("delete from msgbfiles where mfid = {1} and mfseq = {0}", seq, prbnbr)
            m_cmd = New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            m_cmd.ExecuteNonQuery()
            End Using

        Catch ex As Exception
            myError.Trap(ex, "deleteFiles")
        End Try
    End Sub

    ''' <summary>
    ''' Sets mbapprove on many posts at once. postID is a comma-separated list of post numbers that
    ''' goes straight into an IN list. Returns True once the update has run, and False when the
    ''' input is rejected or an error is trapped.
    ''' </summary>
    Function bulkApproveNotification(postID As String, Optional ByVal approveStatus As String = "Y")
        Dim myError As New ErrorWriter
        Try
            ' The Like pattern matches any character that is not a digit, space, comma or
            ' apostrophe. So "101, 102" passes, while "101;102" is rejected at the semicolon
            ' before any connection is opened.
            If postID Like "*[!0-9 ,']*" Then Return False
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String
            ' Only approveStatus has its apostrophes doubled. postID is inserted as given, after
            ' the character check above.
            sql = String.Format("update msgbpost set mbapprove = '{1}' where mbpost in ({0})", postID, Replace(approveStatus, "'", "''"))

            Dim m_cmd As New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            m_cmd.ExecuteNonQuery()
            Return True
            End Using
        Catch ex As Exception
            myError.Trap(ex, "bulkApproveNotification")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes the edgega row whose egid equals gaid. Errors are trapped and not reported to the
    ''' caller.
    ''' </summary>
    Sub deleteGA(gaid As Int64)
        Dim myError As New ErrorWriter
        Try
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String
            sql = String.Format("delete from edgega where egid = " & gaid)

            Dim m_cmd As New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            m_cmd.ExecuteNonQuery()
            End Using

        Catch ex As Exception
            myError.Trap(ex, "deleteGA")
        End Try
    End Sub

    ''' <summary>
    ''' Calls setInactives with lastgaid first, then copies every edgega row, in egid order, into
    ''' dtGA and returns that same table. dtGA must already have the columns assigned below.
    ''' Existing rows are cleared only when the query returns rows, so an empty result leaves the
    ''' table's earlier contents in place. On error the table is returned as it stands, possibly
    ''' partly filled.
    ''' </summary>
    Function getGAListing(dtGA As DataTable, Optional lastgaid As Long = 0)
        Dim myError As New ErrorWriter
        Try
            setInactives(lastgaid)
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String
            sql = String.Format("select * from edgega order by egid")

            Dim m_cmd As New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            Using rs As OleDbDataReader = m_cmd.ExecuteReader
            If rs.HasRows Then
                dtGA.Rows.Clear()
                Do While rs.Read
                    Dim row As DataRow = dtGA.NewRow
                    row("id") = rs("egid")
                    row("sev") = rs("egsev")
                    row("sub") = rs("egsub")
                    row("body") = rs("egbody")
                    row("system") = rs("egsystem")
                    Dim tstext As String
                    ' Longer timestamp text is cut to 19 characters. The substrings below then
                    ' read the year from positions 0–3, the month from 5–6, the day from 8–9, the
                    ' hour from 11–12 and the minute from 14–15, with seconds dropped.
                    If rs("egtimestamp").ToString.Length > 10 Then
                        tstext = rs("egtimestamp").ToString.Substring(0, 19)
                    Else
                        tstext = rs("egtimestamp")
                    End If

                    Dim yy As String = tstext.Substring(0, 4)
                    Dim mm As String = tstext.Substring(5, 2)
                    Dim dd As String = tstext.Substring(8, 2)
                    Dim t1 As String = tstext.Substring(11, 2)
                    Dim t2 As String = tstext.Substring(14, 2)
                    ' Rebuilt as month/day/year hour:minute before CDate converts it for the
                    ' timestamp column.
                    Dim updatedTimeStr = String.Format("{0}/{1}/{2} {3}:{4}", mm, dd, yy, t1, t2)

                    row("timestamp") = CDate(updatedTimeStr)
                    row("user") = rs("eguser")
                    row("expire") = rs("egexpire")
                    row("active") = rs("egactive")
                    ' egstart holds an eight-digit number split 4/2/2 into year, month and day,
                    ' then stored as month/day/year text. A value of 0 means no start date, and
                    ' the column is left unset.
                    If rs("egstart") <> 0 Then
                        yy = rs("egstart").ToString.Substring(0, 4)
                        mm = rs("egstart").ToString.Substring(4, 2)
                        dd = rs("egstart").ToString.Substring(6, 2)
                        updatedTimeStr = String.Format("{0}/{1}/{2}", mm, dd, yy)
                        row("start") = updatedTimeStr
                    End If

                    ' egend uses the same eight-digit layout as egstart, and 0 again means no end
                    ' date.
                    If rs("egend") <> 0 Then
                        yy = rs("egend").ToString.Substring(0, 4)
                        mm = rs("egend").ToString.Substring(4, 2)
                        dd = rs("egend").ToString.Substring(6, 2)
                        updatedTimeStr = String.Format("{0}/{1}/{2}", mm, dd, yy)
                        row("end") = updatedTimeStr
                    End If
                    row("url") = rs("egurl")
                    row("urltext") = rs("egurltext")
                    row("prod") = rs("GAPROD")
                    dtGA.Rows.Add(row)
                Loop
            End If
            End Using
            End Using
        Catch ex As Exception
            myError.Trap(ex, "getGAListing")
        End Try
        Return dtGA
    End Function

    ''' <summary>
    ''' Returns one more than the highest egid. An empty table coalesces to 1, so the result is 2.
    ''' If the query fails, the initial 1 is returned instead. For example, a highest egid of 41
    ''' yields 42.
    ''' </summary>
    Function getNextGAID() As Long
        Dim myError As New ErrorWriter
        Dim nextid As Int64 = 1
        Try
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String
            sql = String.Format("select coalesce(max(egid),1) from edgega")

            Dim m_cmd As New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            nextid = m_cmd.ExecuteScalar + 1
            End Using

        Catch ex As Exception
            myError.Trap(ex, "getNextGAID")
        End Try
        Return nextid
    End Function

    ''' <summary>
    ''' Converts the product display name to its stored code, then inserts a new edgega row with the
    ''' given id when isNew is True, or updates the row with that id otherwise. Names not listed
    ''' pass through unchanged. Some names share a code: "Edge AR" and "Edge Invoicing" both give
    ''' U4, and "Edge Agronomy" and "Interfaces" both give U6. EGSUB is always written as an empty
    ''' string.
    ''' </summary>
    Sub saveGA(id As Long, sev As Long, body As String, system As String, user As String, expire As Long, start As Long, _end As Long, url As String, urltext As String, isNew As Boolean, active As Long, prod As String)
        Dim myError As New ErrorWriter
        Try
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Select Case prod
                Case "Edge Energy", "Edge Energy Dispatch"
                    prod = "U7"
                Case "Edge Agronomy"
                    prod = "U6"
                Case "Edge AP"
                    prod = "U2"
                Case "Edge AR"
                    prod = "U4"
                Case "Edge CRM"
                    prod = "CRM"
                Case "Edge Crop Protection"
                    prod = "Prod2"
                Case "Edge Feed", "Edge Feed Dispatch"
                    prod = "UF"
                Case "Edge Grain"
                    prod = "U5"
                Case "Edge GL"
                    prod = "U1"
                Case "Edge Inventory"
                    prod = "U8"
                Case "Edge Invoicing"
                    prod = "U4"
                Case "Edge Seed"
                    prod = "US"
                Case "Edge Patronage"
                    prod = "U9"
                Case "Edge Payroll"
                    prod = "U3"
                Case "Interfaces"
                    prod = "U6"
                Case "Edge Main Menu"
                    prod = "U0"
                Case "Credit Ops Portal"
                    prod = "Prod3"
                Case "Edge Admin"
                    prod = "Admin"
            End Select
            Dim sql As String
            Dim m_cmd As OleDbCommand, user1 As String = user
            If isNew = True Then
                ' OleDb binds ? markers by position, so the Parameters.Add calls must follow the
                ' column order of the insert list exactly.
                sql = String.Format("insert into edgega (EGID,EGSEV,EGSUB,EGBODY,EGSYSTEM,EGUSER,EGEXPIRE,EGSTART,EGEND,EGURL,EGURLTEXT,EGACTIVE,GAPROD) values(?,?,?,?,?,?,?,?,?,?,?,?,?)")
                m_cmd = New OleDbCommand(sql, m_cn)
                m_cmd.CommandText = sql
                m_cmd.Connection = m_cn
                If m_cn.State <> ConnectionState.Open Then m_cn.Open()
                m_cmd.Parameters.Add("@EGID", OleDbType.BigInt).Value = id
                m_cmd.Parameters.Add("@EGSEV", OleDbType.BigInt).Value = sev
                m_cmd.Parameters.Add("@EGSUB", OleDbType.VarChar, 50).Value = ""
                m_cmd.Parameters.Add("@EGBODY", OleDbType.VarChar, 300).Value = body
                m_cmd.Parameters.Add("@EGSYSTEM", OleDbType.VarChar, 256).Value = system
                m_cmd.Parameters.Add("@EGUSER", OleDbType.VarChar, 12).Value = user1
                m_cmd.Parameters.Add("@EGEXPIRE", OleDbType.BigInt).Value = expire
                m_cmd.Parameters.Add("@EGSTART", OleDbType.BigInt).Value = start
                m_cmd.Parameters.Add("@EGEND", OleDbType.BigInt).Value = _end
                m_cmd.Parameters.Add("@EGURL", OleDbType.VarChar, 256).Value = url
                m_cmd.Parameters.Add("@EGURLTEXT", OleDbType.VarChar, 300).Value = urltext
                m_cmd.Parameters.Add("@EGACTIVE", OleDbType.Integer).Value = active
                ' A Nothing prod matches no Case above and stays Nothing. It is then stored as an
                ' empty string instead.
                If Not IsNothing(prod) Then
                    m_cmd.Parameters.Add("@GAPROD", OleDbType.VarChar, 10).Value = prod
                Else
                    m_cmd.Parameters.Add("@GAPROD", OleDbType.VarChar, 10).Value = ""
                End If
                m_cmd.Prepare()
                m_cmd.ExecuteNonQuery()
            Else
                ' The update sets EGTIMESTAMP from the server clock, while the insert leaves that
                ' column to the table. EGID appears last here because it is the WHERE marker.
                sql = String.Format("update edgega set EGSEV = ?, EGSUB = ?, EGBODY = ?, EGSYSTEM = ?, EGUSER = ?, EGEXPIRE = ?, EGSTART = ?, EGEND = ?, EGURL = ?, EGURLTEXT = ?, EGACTIVE = ?, GAPROD = ?, EGTIMESTAMP=CURRENT_TIMESTAMP where EGID = ?")
                m_cmd = New OleDbCommand(sql, m_cn)
                m_cmd.CommandText = sql
                m_cmd.Connection = m_cn
                If m_cn.State <> ConnectionState.Open Then m_cn.Open()
                m_cmd.Parameters.Add("@EGSEV", OleDbType.BigInt).Value = sev
                m_cmd.Parameters.Add("@EGSUB", OleDbType.VarChar, 50).Value = ""
                m_cmd.Parameters.Add("@EGBODY", OleDbType.VarChar, 300).Value = body
                m_cmd.Parameters.Add("@EGSYSTEM", OleDbType.VarChar, 256).Value = system
                m_cmd.Parameters.Add("@EGUSER", OleDbType.VarChar, 12).Value = user1
                m_cmd.Parameters.Add("@EGEXPIRE", OleDbType.BigInt).Value = expire
                m_cmd.Parameters.Add("@EGSTART", OleDbType.BigInt).Value = start
                m_cmd.Parameters.Add("@EGEND", OleDbType.BigInt).Value = _end
                m_cmd.Parameters.Add("@EGURL", OleDbType.VarChar, 256).Value = url
                m_cmd.Parameters.Add("@EGURLTEXT", OleDbType.VarChar, 300).Value = urltext
                m_cmd.Parameters.Add("@EGACTIVE", OleDbType.Integer).Value = active
                If Not IsNothing(prod) Then
                    m_cmd.Parameters.Add("@GAPROD", OleDbType.VarChar, 10).Value = prod
                Else
                    m_cmd.Parameters.Add("@GAPROD", OleDbType.VarChar, 10).Value = ""
                End If
                ' EGID is added after GAPROD to match its position in the WHERE clause. Adding it
                ' first would shift every value one column over.
                m_cmd.Parameters.Add("@EGID", OleDbType.BigInt).Value = id
                m_cmd.Prepare()
                m_cmd.ExecuteNonQuery()
            End If
            End Using
        Catch ex As Exception
            myError.Trap(ex, "saveGA")
        End Try
    End Sub

    ''' <summary>
    ''' Sets egactive to status and refreshes egtimestamp for the row with egid id. Both values are
    ''' numeric and formatted straight into the statement. The function has no Return, so callers
    ''' receive Nothing.
    ''' </summary>
    Function updateGAStatus(id As Long, status As Long)
        Dim myError As New ErrorWriter
        Try
            Using m_cn As New OleDb.OleDbConnection(Parms.constr8)
            Dim sql As String
            sql = String.Format("update edgega set egactive = {0}, egtimestamp = CURRENT_TIMESTAMP where egid = {1}", status, id)
            Dim m_cmd As New OleDbCommand(sql, m_cn)
            m_cmd.CommandText = sql
            m_cmd.Connection = m_cn
            If m_cn.State <> ConnectionState.Open Then m_cn.Open()
            m_cmd.Prepare()
            m_cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            myError.Trap(ex, "updateGAStatus")
        End Try
    End Function

End Class
