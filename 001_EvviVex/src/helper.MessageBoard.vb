' Stores and reads data tied to a problem number: evaluation rows, instance details, test-plan
' fields, attached documents and a message-board post, spread over an OLE DB database and a MySQL
' forum database. Most methods open their own connection from a Parms connection string, and the
' update methods delete the current rows for the problem before inserting replacements, so each
' call leaves one current set. updateMessageBoard reads the problem row, asks messageBoardCategory
' for the board number of its product, then either creates a new topic with its first message or
' rewrites the first message of an existing topic. Failures are mostly passed to ErrorWriter.Trap
' and reported through the return value rather than rethrown.
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Imports System.Xml.Serialization
Imports System.IO

Partial Public Class helper

    Public filename As String
    ''' <summary>
    ''' Used by the instance methods UploadFile and GetDocList to log failures; the shared methods
    ''' cannot reach it and create their own ErrorWriter.
    ''' </summary>
    Dim err As New ErrorWriter

    ''' <summary>
    ''' Looks up the board category of a product among rows whose qcinac is not 'Y'. The
    ''' newNotifications setting picks the column: prdflg when False, ENTITL when True. The product
    ''' code is upper-cased, trimmed and has single quotes doubled before going into the SQL text.
    ''' When no active product matches, ExecuteScalar yields Nothing, which updateMessageBoard's
    ''' Integer conversion turns into 0.
    ''' </summary>
    Public Shared Function messageBoardCategory(product As String)
        Dim cat As String

        Dim conn As New OleDb.OleDbConnection(Parms.constr)
        Dim oCmd As New OleDb.OleDbCommand
        oCmd.Connection = conn
        conn.Open()
        Uasetlibl(conn)

        If My.Settings.newNotifications = False Then
            oCmd.CommandText = "select prdflg from cmsprods where qcinac <> 'Y' and prod = '" & product.ToUpper.Trim.Replace("'", "''") & "'"
        Else
            oCmd.CommandText = "select ENTITL from cmsprods where qcinac <> 'Y' and prod = '" & product.ToUpper.Trim.Replace("'", "''") & "'"
        End If
        oCmd.Prepare()
        cat = oCmd.ExecuteScalar
        Return cat
    End Function

    ''' <summary>
    ''' Marks the callhist row of the problem by setting cusara to 1. Any exception is swallowed,
    ''' and the function returns Nothing in every case.
    ''' </summary>
    Shared Function SetDocList(prbnbr As Integer, fcount As Integer)
        Try
            Dim cmdstr As String = String.Format("update callhist set cusara = (1) where prbnbr = {0}", prbnbr, fcount)
            Dim connX As New OleDb.OleDbConnection(Parms.constr)
            connX.Open()
            Dim oCmdx As New OleDb.OleDbCommand(cmdstr, connX)
            oCmdx.Prepare()
            oCmdx.ExecuteNonQuery()
            connX.Close()
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Replaces the evaluation row of a problem by deleting its cmsevalcls rows and then inserting
    ''' one new row on the same connection. Returns True on success and False after logging an
    ''' exception.
    ''' </summary>
    Shared Function updateEvalTabData(prbnbr As Integer, desc As String, outline As String, impactOthers As String, custom As String, fileList As String, fixOrEnhancement As String, scale As String, status As Long)

        Try

            Dim conn As New OleDb.OleDbConnection(Parms.constr)
            conn.Open()
            Uasetlibl(conn)

            Dim oCmd As New OleDb.OleDbCommand
            ' Deleting first makes repeated saves replace the evaluation rather than duplicate it;
            ' if the insert then fails, the problem is left with no evaluation row.
            oCmd.CommandText = "delete from cmsevalcls where ecprob= " & prbnbr
            oCmd.Connection = conn
            oCmd.Prepare()
            oCmd.ExecuteNonQuery()

            Dim isCustom As Integer
            Dim scaleInt As Integer
            ' A scale that is not numeric leaves scaleInt at 0. For example, "" and "high" both
            ' store 0, while "3" stores 3.
            If IsNumeric(scale) Then
                scaleInt = CInt(scale)
            End If
            ' Only the first character counts, and the test is case-sensitive: "Yes" gives 1,
            ' while "yes" and "No" give 0. The same rule applies to impactOthers below.
            If custom.StartsWith("Y") Then
                isCustom = 1
            Else
                isCustom = 0
            End If
            Dim impOthers As Integer
            If impactOthers.StartsWith("Y") Then
                impOthers = 1
            Else
                impOthers = 0
            End If

            oCmd = New OleDb.OleDbCommand

            ' The OLE DB provider binds ? markers by position, so the parameters below must be
            ' added in the column-list order; their names are only labels.
            Dim sql As String = "insert into cmsevalcls (ECPROB,ECDESC,ECOUTLINE,ECBENEFIT,ECCUSTOM,ECFILES,ECFORE,ECSCALE,ECSTATUS) values (?,?,?,?,?,?,?,?,?)"

            oCmd.CommandText = sql

            oCmd.Connection = conn

            oCmd.Parameters.Add("@ecprob", OleDb.OleDbType.Integer).Value = prbnbr
            ' Each string argument is trimmed, so a Nothing argument throws, lands in the Catch
            ' and makes the function return False.
            oCmd.Parameters.Add("@ecdesc", OleDb.OleDbType.VarChar, 512).Value = desc.Trim
            oCmd.Parameters.Add("@ecoutline", OleDb.OleDbType.VarChar, 512).Value = outline.Trim
            oCmd.Parameters.Add("@ecbenefit", OleDb.OleDbType.Integer).Value = impOthers
            oCmd.Parameters.Add("@eccustom", OleDb.OleDbType.Integer).Value = isCustom
            oCmd.Parameters.Add("@ecfiles", OleDb.OleDbType.VarChar, 150).Value = fileList.Trim
            oCmd.Parameters.Add("@ecfore", OleDb.OleDbType.Char, 1).Value = fixOrEnhancement.Trim
            oCmd.Parameters.Add("@ecscale", OleDb.OleDbType.Integer).Value = scaleInt
            oCmd.Parameters.Add("@ecstatus", OleDb.OleDbType.Integer).Value = status

            oCmd.Prepare()

            oCmd.ExecuteNonQuery()
            conn.Close()
            oCmd.Dispose()
            Return True

        Catch ex As Exception
            Dim err As New ErrorWriter
            err.Trap(ex, "updateEvalTabData", False, Nothing, Nothing)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Posts message text for a problem to the forum and returns either "Success,topic" or
    ''' "Failed,code". The board comes from the product on the problem's CALLHIST row, and the PTF
    ''' text from GetPTFsForMsgBoard is appended to the body. A topic stored on the row takes
    ''' precedence over the msgBoardTopic argument. With neither, a new message and topic are
    ''' inserted and the board counters raised; otherwise the topic's first message is overwritten.
    ''' </summary>
    Shared Function updateMessageBoard(prbnbr As Integer, msgbaordText As String, cno As Long, Optional msgBoardTopic As Long = 0)
        Dim results As String
        Dim topic As Long

        Try
            Dim mysqlconn As New MySqlConnection(Parms.constr6)
            Dim cmd As New MySqlCommand
            Dim cat As Integer
            Dim ds As New EvviVex.DataTableAdapters.CALLHISTTableAdapter
            Dim dt As New Data.CALLHISTDataTable
            Dim prodx As String
            Dim threadId As Long
            Dim row As Data.CALLHISTRow
            Dim userId As String = "support@helpdesk.example"
            Dim userName As String = "Support"
            Dim subj As String
            Dim ent As String

            ds.Fill_Prbnbr(dt, prbnbr)
            ' Only an exact single match is accepted. Zero or several rows leave row as Nothing,
            ' and the function then returns Nothing rather than a Failed string.
            If dt.Rows.Count = 1 Then
                row = dt.Rows(0)
            End If
            If IsNothing(row) Then
                Return Nothing
            End If

            prodx = row.PRODUCT.Trim

            cat = messageBoardCategory(prodx)

            ' A product with no board yields 0 and the fixed result "Failed,8", which callers can
            ' tell apart from the "Failed,0" returned after an exception.
            If cat = 0 Then

                results = String.Format("Failed,{0}", 8)
                Return results
            End If
            subj = String.Format("{0}:{1} {2}", prodx, prbnbr, row.ABSTRACT.Trim)
            Dim msg As String = msgbaordText
            ' When the PTF text is not empty, it goes on its own line after the caller's text.
            If GetPTFsForMsgBoard(prbnbr) <> "" Then
                msg += vbCrLf & GetPTFsForMsgBoard(prbnbr)
            End If

            cmd.Connection = mysqlconn
            mysqlconn.Open()

            ' A topic saved on the problem row wins, then the optional argument. If both are 0,
            ' topic stays 0 and a new topic is created. The new topic number is not written back
            ' to the row here; it reaches the caller only inside the result string.
            If row.msgBoardTopic <> 0 Then
                topic = Convert.ToInt64(row.msgBoardTopic)
            Else
                If msgBoardTopic <> 0 Then
                    topic = msgBoardTopic
                End If
            End If

            Dim id_msg As Long
            If topic = 0 Then
                ' The next id is the current maximum plus one, with coalesce giving 1 for an empty
                ' table. A maximum of exactly 1 is used as is: max 1 gives topic 1, and max 57
                ' gives topic 58.
                cmd.CommandText = "select coalesce(max(id_topic),1) from smf_topics"
                topic = cmd.ExecuteScalar

                If Not (topic = 1) Then
                    topic = topic + 1
                End If
                cmd = New MySqlCommand
                cmd.Connection = mysqlconn
                ' Message ids follow the same rule: an empty table or a maximum of 1 gives 1, and
                ' a maximum of 900 gives 901.
                cmd.CommandText = "select coalesce(max(id_msg),1) from smf_messages"
                id_msg = cmd.ExecuteScalar

                If id_msg <> 1 Then
                    id_msg = id_msg + 1
                End If

                cmd = New MySqlCommand
                cmd.Connection = mysqlconn
                ' Poster and modified times are the local time plus one hour, converted to a Unix
                ' timestamp by DateConversion.ToUnix.
                Dim posterTime = DateConversion.ToUnix(Now.AddHours(1))
                ' The MySQL connector binds ?name markers by name, so parameter order does not
                ' matter here. smileys_enabled, icon and approved are literals in the SQL, and
                ' id_member and id_msg_modified both receive the constant 2459.
                cmd.CommandText = "insert into smf_messages (id_msg, id_topic,id_board,poster_time,id_member,id_msg_modified,subject,poster_name,poster_email,poster_ip,smileys_enabled,modified_time,modified_name,body,icon,approved) values(?id_msg,?id_topic,?id_board,?poster_time,?id_member,?id_msg_modified,?subject,?poster_name,?poster_email,?poster_ip,1,?modified_time,?modified_name,?body,'xx',1)"

                cmd.Parameters.AddWithValue("?id_msg", id_msg)
                cmd.Parameters.AddWithValue("?id_topic", topic)
                cmd.Parameters.AddWithValue("?id_board", cat)
                cmd.Parameters.AddWithValue("?poster_time", posterTime)
                cmd.Parameters.AddWithValue("?id_member", 2459)
                cmd.Parameters.AddWithValue("?id_msg_modified", 2459)
                cmd.Parameters.AddWithValue("?subject", subj)
                cmd.Parameters.AddWithValue("?poster_name", userName)
                cmd.Parameters.AddWithValue("?poster_email", userId)
                cmd.Parameters.AddWithValue("?poster_ip", "0.0.0.0")
                cmd.Parameters.AddWithValue("?modified_time", posterTime)
                cmd.Parameters.AddWithValue("?modified_name", userName)
                cmd.Parameters.AddWithValue("?body", msg)

                cmd.Prepare()
                cmd.ExecuteNonQuery()

                cmd = New MySqlCommand
                cmd.Connection = mysqlconn
                ' The topic row names the new message as both its first and its last message,
                ' which links the two inserts together.
                cmd.CommandText = "insert into smf_topics (id_topic,id_board,id_first_msg,id_last_msg,id_member_started,id_member_updated,approved) values(?id_topic,?id_board,?id_first_msg,?id_last_msg,?id_member_started,?id_member_updated,1)"
                cmd.Parameters.AddWithValue("?id_topic", topic)
                cmd.Parameters.AddWithValue("?id_board", cat)
                cmd.Parameters.AddWithValue("?id_first_msg", id_msg)
                cmd.Parameters.AddWithValue("?id_last_msg", id_msg)
                cmd.Parameters.AddWithValue("?id_member_started", 2459)
                cmd.Parameters.AddWithValue("?id_member_updated", 2459)
                cmd.Prepare()
                cmd.ExecuteNonQuery()

                cmd = New MySqlCommand
                cmd.Connection = mysqlconn
                ' Only this new-topic path raises num_topics and num_posts; the update path below
                ' changes the board's last message but no counts.
                cmd.CommandText = "update smf_boards set id_last_msg=?id_last_msg, id_msg_updated=?id_msg_updated, num_topics=num_topics + 1, num_posts=num_posts + 1 where id_board=?id_board"
                cmd.Parameters.AddWithValue("?id_last_msg", id_msg)
                cmd.Parameters.AddWithValue("?id_msg_updated", id_msg)
                cmd.Parameters.AddWithValue("?id_board", cat)
                cmd.Prepare()
                cmd.ExecuteNonQuery()

            Else
                ' The existing topic's first message is the one rewritten, so later calls replace
                ' the original post text instead of adding replies. If the topic has no row,
                ' ExecuteScalar gives Nothing, id_msg becomes 0 and the update below matches no
                ' message.
                cmd.CommandText = "select id_first_msg from smf_topics where id_topic = ?id_topic"
                cmd.Parameters.AddWithValue("?id_topic", topic)
                id_msg = cmd.ExecuteScalar

                cmd = New MySqlCommand
                cmd.Connection = mysqlconn
                Dim posterTime = DateConversion.ToUnix(Now.AddHours(1))
                ' The where clause also requires the stored board to match the product's current
                ' board, so if the board has changed since the topic was created, no message is
                ' updated.
                cmd.CommandText = "update smf_messages set poster_time=?poster_time, subject=?subject, poster_name=?poster_name, poster_email=?poster_email, modified_time=?modified_time, modified_name=?modified_name, body=?body, id_member=?id_member,id_msg_modified=?id_msg_modified where id_msg=?id_msg and id_topic=?id_topic and id_board=?id_board"
                cmd.Parameters.AddWithValue("?poster_time", posterTime)
                cmd.Parameters.AddWithValue("?subject", subj)
                cmd.Parameters.AddWithValue("?poster_name", userName)
                cmd.Parameters.AddWithValue("?poster_email", userId)
                cmd.Parameters.AddWithValue("?modified_time", posterTime)
                cmd.Parameters.AddWithValue("?modified_name", userName)
                cmd.Parameters.AddWithValue("?body", msg)
                cmd.Parameters.AddWithValue("?id_member", 2459)
                cmd.Parameters.AddWithValue("?id_msg_modified", 2459)
                cmd.Parameters.AddWithValue("?id_msg", id_msg)
                cmd.Parameters.AddWithValue("?id_topic", topic)
                cmd.Parameters.AddWithValue("?id_board", cat)
                cmd.Prepare()
                cmd.ExecuteNonQuery()

                cmd = New MySqlCommand
                cmd.Connection = mysqlconn
                cmd.CommandText = "update smf_boards set id_last_msg=?id_last_msg, id_msg_updated=?id_msg_updated where id_board=?id_board"

                cmd.Parameters.AddWithValue("?id_last_msg", id_msg)
                cmd.Parameters.AddWithValue("?id_msg_updated", id_msg)
                cmd.Parameters.AddWithValue("?id_board", cat)
                cmd.Prepare()
                cmd.ExecuteNonQuery()
            End If
            ' topic is either the existing id or the new one, e.g. "Success,58".
            results = String.Format("Success,{0}", topic)
        Catch ex As Exception
            Dim err As New ErrorWriter
            err.Trap(ex, "UpdateMessageBoard", False, Nothing, Nothing)
            ' Any exception, connection failures included, becomes "Failed,0" after it is logged.
            results = String.Format("Failed,{0}", 0)
        End Try
        Return results
    End Function
    ''' <summary>
    ''' Writes a board number into prdflg for a product, the column messageBoardCategory reads when
    ''' newNotifications is False. The product code is normalised the same way as in that lookup, so
    ''' both address the same row. cat is a Long and is concatenated into the SQL directly.
    ''' </summary>
    Shared Sub updateMessageBoardCat(prod As String, cat As Long)
        Dim dbConn As New OleDb.OleDbConnection(Parms.constr)
        Dim dbCmd As New OleDb.OleDbCommand
        dbCmd.Connection = dbConn
        If dbConn.State <> ConnectionState.Open Then
            dbConn.Open()
        End If
        Uasetlibl(dbConn)
        dbCmd.CommandText = "update cmsprods set prdflg =" & cat & "  where prod = '" & prod.ToUpper.Trim.Replace("'", "''") & "'"
        dbCmd.Prepare()
        dbCmd.ExecuteNonQuery()
        dbCmd.Dispose()
        dbConn.Close()
    End Sub
    ''' <summary>
    ''' Replaces the instcdtl rows of a problem from an encoded list and adds a comment row.
    ''' instlist holds '&amp;'-separated entries of three ';'-separated fields; the first becomes
    ''' ifield and the third idata, and the middle one is not stored. For example,
    ''' "os;x;Linux&amp;ver;y;7" inserts (os, Linux) and (ver, 7).
    ''' </summary>
    Shared Sub updateInstanceDetail(prbnbr As Long, instlist As String, comments As String)
        Dim err As New ErrorWriter
        Dim cmdstr As String
        Try
            Dim words As String() = instlist.Split(New Char() {"&"c})
            Dim connection As New OleDb.OleDbConnection(Parms.constr)
            connection.Open()
            Dim cmd As New OleDb.OleDbCommand
            cmd.CommandText = "delete from instcdtl where prbnbr = " & prbnbr
            cmd.Connection = connection
            cmd.Prepare()
            cmd.ExecuteNonQuery()
            For Each val As String In words
                Dim flds As String() = val.Split(New Char() {";"c})
                ' An entry without exactly three fields is skipped without error, for example the
                ' empty entry after a trailing '&'.
                If flds.Length <> 3 Then Continue For
                cmdstr = String.Format("insert into instcdtl (prbnbr,ifield,idata) values({0},'{1}','{2}')", prbnbr, flds(0).Replace("'", "''"), flds(2).Replace("'", "''"))
                cmd = New OleDb.OleDbCommand
                cmd.CommandText = cmdstr
                cmd.Connection = connection
                cmd.Prepare()
                cmd.ExecuteNonQuery()
            Next
            '------------------------------
            'write comments
            '-----------------------------
            cmdstr = String.Format("insert into instcdtl (prbnbr,ifield,idata) values({0},'{1}','{2}')", prbnbr, "comment", Replace(comments, "'", "''"))
            ' The comment is stored as one more row with ifield 'comment', and it is written even
            ' when comments is empty.
            cmd = New OleDb.OleDbCommand
            cmd.CommandText = cmdstr
            cmd.Connection = connection
            cmd.Prepare()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Errors are logged and swallowed. No transaction wraps the steps, so rows deleted or
            ' inserted before the failure stay as they are.
            err.Trap(ex, "UpdateInstanceDetails", False, Nothing, Nothing)
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Replaces one field of a problem's test plan in cmststpln. The current row for the field is
    ''' deleted, and a new row is inserted only when tstData is not blank, so passing blank data
    ''' clears the field.
    ''' </summary>
    Shared Sub updateTestPlan(prbnbr As Long, tstField As String, tstData As String)
        Dim err As New ErrorWriter
        Try
            ' Quotes are doubled once here, and the escaped value serves both the delete and the
            ' insert.
            tstField = Replace(tstField, "'", "''")
            Dim connection As New OleDb.OleDbConnection(Parms.constr)
            connection.Open()
            Dim cmd As New OleDb.OleDbCommand
            cmd.CommandText = "delete from cmststpln where tstfld = '" & tstField & "' and prbnbr = " & prbnbr
            cmd.Connection = connection
            cmd.Prepare()
            cmd.ExecuteNonQuery()
            If Trim(tstData) <> "" Then
                tstData = tstData.Replace("'", "''")
                Dim cmdstr As String = String.Format("insert into cmststpln (prbnbr,tstfld,tstdata) values({0},'{1}','{2}')", prbnbr, tstField, tstData)
                cmd = New OleDb.OleDbCommand
                cmd.CommandText = cmdstr
                cmd.Connection = connection
                cmd.Prepare()
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            err.Trap(ex, "updateTestPlan", False, Nothing, Nothing)
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Removes the instance details of a problem through the instance_detail adapter's DeletePrbnbr
    ''' and then with a direct delete on instcdtl. If the adapter call throws, the direct delete
    ''' does not run.
    ''' </summary>
    Shared Sub deleteInstanceDetail(prbnbr As Long)
        Dim err As New ErrorWriter
        Try
            Dim ds As New EvviVex.DataTableAdapters.instance_detailTableAdapter
            ds.DeletePrbnbr(prbnbr)

            Dim connection As New OleDb.OleDbConnection(Parms.constr)
            connection.Open()

            Dim cmd As New OleDb.OleDbCommand
            cmd.CommandText = "delete from instcdtl where prbnbr = " & prbnbr
            cmd.Connection = connection
            cmd.Prepare()
            cmd.ExecuteNonQuery()


        Catch ex As Exception
            err.Trap(ex, "deleteInstanceDetail", False, Nothing, Nothing)
            Return
        End Try

    End Sub
    ''' <summary>
    ''' Stores a local file as a binary row in cmsdocs under the problem's next sequence number.
    ''' Returns a message for files over 10 MB, and an empty string both on success and after a
    ''' logged exception.
    ''' </summary>
    Public Function UploadFile(filename As String, prbnbr As Long, cusnum As Long)
        Dim conn As New OleDb.OleDbConnection(Parms.constr)
        Try
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            Uasetlibl(conn)

            Dim cmdstrx As String = String.Format("select max(cdseq) from cmsdocs where cdprob = {0}", prbnbr)
            Dim ocmd = New OleDb.OleDbCommand(cmdstrx, conn)
            Dim seq As Integer
            ' A problem with no documents gets DBNull from max, so its sequence starts at 1; if
            ' cdseq already holds 1 to 3, the next is 4. The scalar query runs a second time to
            ' read the value.
            If Not IsDBNull(ocmd.ExecuteScalar) Then
                seq = ocmd.ExecuteScalar + 1
            Else
                seq = 1
            End If

            Dim fInfo As New FileInfo(filename)
            Dim fsize As Integer
            ' fsize is an Integer, so a file longer than Integer.MaxValue bytes throws an overflow
            ' here, before the size check.
            fsize = fInfo.Length

            If fsize > 10485760 Then
                Return "You cannot add a file larger than 10 MB in size"
            End If

            ' Spaces become underscores, and if the path starts with '~', every '~' is removed;
            ' GetDocList turns the underscores back into spaces for display. The Path calls below
            ' then drop the directory part.
            Dim fname As String = filename.Replace(" ", "_")
            If fname.StartsWith("~") Then
                fname = fname.Replace("~", "")
            End If
            Dim fileExt As String = Path.GetExtension(fname)
            Dim fileName1 As String = Path.GetFileNameWithoutExtension(fname)
            ' The name is kept under 60 characters. A base name of 60 or more characters, or a
            ' base plus extension reaching 60, is cut to its first 45 characters plus the
            ' extension. For example, a 58-character base with ".docx" makes 63 characters, so it
            ' becomes 45 + 5 = 50.
            If fileName1.Length >= 60 Then
                fname = String.Format("{0}{1}", fileName1.Substring(0, 45), fileExt)
            Else

                fname = String.Format("{0}{1}", fileName1, fileExt)
                If fname.Length >= 60 Then
                    fname = String.Format("{0}{1}", fileName1.Substring(0, 45), fileExt)
                End If
            End If
            Dim cmdstr As String = "insert into cmsdocs (CDCNO,CDSEQ,CDPROB,CDFNAME,CDFILE,CDSIZE) Values(?,?,?,?,?,?)"

            ocmd = New OleDb.OleDbCommand(cmdstr, conn)
            ocmd.Parameters.Add("CDCNO", OleDb.OleDbType.Integer).Value = cusnum
            ocmd.Parameters.Add("CDSEQ", OleDb.OleDbType.Integer).Value = seq
            ocmd.Parameters.Add("CDPROB", OleDb.OleDbType.Integer).Value = prbnbr
            ocmd.Parameters.Add("CDFNAME", OleDb.OleDbType.Char, 60).Value = fname
            ' The whole file is read into memory and sent as a single parameter; the 10 MB check
            ' above keeps it within the declared parameter size.
            ocmd.Parameters.Add("CDFILE", OleDb.OleDbType.VarBinary, 10485760).Value = File.ReadAllBytes(filename)
            ocmd.Parameters.Add("CDSIZE", OleDb.OleDbType.Integer).Value = fsize

            ocmd.Prepare()
            ocmd.ExecuteNonQuery()
            conn.Close()
            Return ""
        Catch ex As Exception
            err.Trap(ex, "UploadFiles", False, Nothing, Nothing)
            Return ""
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Builds a comma-separated list of "name-size" pairs for the problem's documents, with
    ''' underscores shown as spaces, e.g. "setup log.txt-2048,trace.zip-51200". Returns Nothing when
    ''' the problem has no documents and an empty string after an error.
    ''' </summary>
    Public Function GetDocList(prbnbr As Object)
        Dim conn As New OleDb.OleDbConnection(Parms.constr)
        Dim doclist As String
        Try
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            Uasetlibl(conn)

            Dim cmdstr As String = String.Format("select cdfname, cdsize from cmsdocs where cdprob  = {0}", prbnbr)
            Dim ocmd = New OleDb.OleDbCommand(cmdstr, conn)
            Dim reader As OleDb.OleDbDataReader = ocmd.ExecuteReader()
            While reader.Read()
                If IsNothing(doclist) Then
                    doclist = String.Format("{0}-{1}", reader.Item("cdfname").ToString.Replace("_", " "), reader.Item("cdsize"))
                Else
                    doclist = String.Format("{0},{1}", doclist, String.Format("{0}-{1}", reader.Item("cdfname").ToString.Replace("_", " "), reader.Item("cdsize")))
                End If
            End While
            Return doclist
        Catch ex As Exception
            err.Trap(ex, "getDocList", False, Nothing, Nothing)
            Return ""
        Finally


        End Try

    End Function
    ''' <summary>
    ''' Appends only the file-name part of fname to a fixed base address, so any directory is
    ''' discarded.
    ''' </summary>
    Public Function fileURL(fname As String)
        Dim URL = "https://docs.example:10090/pulse/"
        URL = URL & Path.GetFileName(fname)
        Return URL
    End Function
    ''' <summary>
    ''' Uploads one file by writing an ftp command script and a batch file into the working
    ''' directory and running the batch file hidden until it exits. The script opens Parms.beastURL,
    ''' sends the user name and password from Parms on separate lines, changes to the remote
    ''' directory and puts the file. Each call overwrites both files.
    ''' </summary>
    Public Function ftpFile(fname As String)
        Dim err As New ErrorWriter
        Try
            Dim path As String = "pulseFTPs.txt"

            Dim writeFile As New StreamWriter(path)
            With writeFile
                .WriteLine(String.Format("open {0}", parms.beastURL))
                .WriteLine(parms.edgeuser)
                .WriteLine(parms.edgePW)
                .WriteLine("cd /agvwapache/pulse/")
                .WriteLine(String.Format("put ""{0}"" ", fname))
                .WriteLine("quit")
                .Flush()
                .Close()
            End With

            ' The batch file changes to the application directory and then runs ftp with the
            ' script by its relative name.
            path = "pulseFTP.bat"
            writeFile = New StreamWriter(path)

            With writeFile
                .WriteLine(String.Format("cd {0}", My.Application.Info.DirectoryPath))
                .WriteLine("ftp -s:pulseFTPs.txt ")
                .Flush()
                .Close()
            End With
            ' retries is 0 when tested, so the process runs exactly once per call. Its exit code
            ' is not read, so ftp errors do not reach the Catch.
            Dim retries = 0
            If retries < 3 Then
                Dim startInfo As New ProcessStartInfo("pulseFTP.bat")
                startInfo.WindowStyle = ProcessWindowStyle.Hidden
                Dim ftpProcess As New Process
                ftpProcess.StartInfo = startInfo

                ftpProcess.Start()
                ftpProcess.WaitForExit()

            End If
        Catch ex As Exception
            err.Trap(ex, "ftpFile", True, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Returns the msgbfiles rows whose mfid equals the problem number as "mfid;mfseq;mffile;mfurl"
    ''' strings, read through Parms.constr8. The array grows by one element per row with ReDim
    ''' Preserve. With no rows, or after an error, files stays Nothing.
    ''' </summary>
    Public Function getFiles(prbnbr As Long)
        Dim err As New ErrorWriter
        Dim files() As String
        Try
            Dim conn As New OleDb.OleDbConnection(Parms.constr8)
            Dim cmdstr As String = "select * from msgbfiles where mfid = " & prbnbr
            Dim ocmd = New OleDb.OleDbCommand(cmdstr, conn)
            ocmd.CommandText = cmdstr
            ocmd.Connection = conn
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If

            ocmd.Prepare()
            Dim reader As OleDb.OleDbDataReader = ocmd.ExecuteReader()
            If reader.HasRows Then
                Dim x As Integer = 0
                Do While reader.Read
                    ReDim Preserve files(x)
                    files(x) = String.Format("{0};{1};{2};{3}", reader.Item("mfid"), reader.Item("mfseq"), reader.Item("mffile"), reader.Item("mfurl"))
                    x += 1
                Loop
            End If
            reader.Close()
        Catch ex As Exception
            err.Trap(ex, "getFiles", True, Nothing, Nothing)
        End Try

        Return files
    End Function
    ''' <summary>
    ''' Reads the msgbpost rows for mbpost and joins subject, body, type, version and product with
    ''' ";;". Each row overwrites the previous result, so only the last row read is returned; with
    ''' no rows the method returns Nothing.
    ''' </summary>
    Public Function getNotification(prbnbr As Long)
        Dim err As New ErrorWriter
        Dim notification As String = Nothing
        Try
            Dim conn As New OleDb.OleDbConnection(Parms.constr8)
            Uasetlibl(conn)
            Dim cmdstr As String = "select * from msgbpost where mbpost = " & prbnbr
            Dim ocmd = New OleDb.OleDbCommand(cmdstr, conn)
            ocmd.CommandText = cmdstr
            ocmd.Connection = conn
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If

            ocmd.Prepare()
            Dim reader As OleDb.OleDbDataReader = ocmd.ExecuteReader()
            If reader.HasRows Then
                Do While reader.Read
                    ' The fields are assigned straight to String, so a database null throws; after
                    ' logging, the method returns Nothing or the text of an earlier row.
                    Dim sub1 As String = reader.Item("mbsub")
                    Dim body As String = reader.Item("mbbody")
                    Dim ntype As String = reader.Item("mbtype")
                    Dim nversion As String = reader.Item("mbversion")
                    Dim prod As String = reader.Item("mbprod")
                    notification = String.Format("{0};;{1};;{2};;{3};;{4}", sub1, body, ntype, nversion, prod)

                Loop
            End If
            reader.Close()
        Catch ex As Exception
            err.Trap(ex, "getNotification", True, Nothing, Nothing)
        End Try

        Return notification
    End Function
    ''' <summary>
    ''' Refills the caller's DataTable with one row per distinct entitl value among products that
    ''' have a blank qcinac and a non-blank entitl, putting that value into prodid, desc and board.
    ''' The table must already have those three columns, and the same table is returned.
    ''' </summary>
    Public Function getNotificationProds(ByVal prods As DataTable)
        Dim err As New ErrorWriter
        Dim prodlist As String
        Try
            prods.Clear()
            Dim conn As New OleDb.OleDbConnection(Parms.constr)
            Dim cmdstr As String = "SELECT distinct prod, entitl FROM cmsprods WHERE qcinac='' and entitl <> '' ORDER BY entitl"
            Dim ocmd = New OleDb.OleDbCommand(cmdstr, conn)
            ocmd.CommandText = cmdstr
            ocmd.Connection = conn
            Dim prod As DataRow
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If

            ocmd.Prepare()
            Dim reader As OleDb.OleDbDataReader = ocmd.ExecuteReader()
            If reader.HasRows Then
                Do While reader.Read
                    If IsNothing(prodlist) Then
                        prodlist = reader.Item("entitl")
                    Else
                        ' Rows arrive ordered by entitl, so duplicates come together. The test is
                        ' a Contains on the comma-joined list, so a value that appears inside an
                        ' earlier one, such as "PORT" after "SUPPORT", is skipped as well.
                        If prodlist.Contains(reader.Item("entitl")) Then
                            Continue Do
                        End If
                        prodlist += "," & reader.Item("entitl")
                    End If
                    prod = prods.NewRow
                    prod("prodid") = reader.Item("entitl")
                    prod("desc") = reader.Item("entitl")
                    prod("board") = reader.Item("entitl")

                    prods.Rows.Add(prod)
                Loop
            End If
            reader.Close()
            conn.Close()
        Catch ex As Exception
            err.Trap(ex, "getNotificationProds", True, Nothing, Nothing)
        End Try
        Return prods
    End Function

End Class
