' Copies reference and customer data from an OleDb source into tables of the typed dataset Data
' and saves them to local storage through table adapters. Each Download method first runs a count
' query to get a progress total, then reads the full query row by row, trims each field into a new
' typed row, and reports progress through bwt when BackgroundWorkerEnabled is set. After that the
' stored table is emptied and Update writes the freshly added rows. The Download methods and
' GetCurrentUser use a connection the caller has already opened. The other lookups open their own
' connection from constr, and GetBalances and GetCreditLimit call Uasetlibl before running their
' command.
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class GetData

    ''' <summary>
    ''' DeleteAll empties the stored table just before Update, so an error while reading leaves
    ''' the local Prospects table holding the old rows.
    ''' </summary>
    Public Function DownloadProspects(data As Data, con As OleDbConnection)
        Try
            ' Clearing the in-memory table first stops rows from an earlier call from being added
            ' and saved a second time.
            data.Tables("Prospects").Rows.Clear()
            Dim sql As String = "SELECT count(*) from U4PROSP"
            Dim cdm As New OleDbCommand(sql, con)
            cdm.Prepare()
            ' The row count is used only as the denominator for progress percentages.
            Dim total As Integer = cdm.ExecuteScalar()
            sql = "SELECT * FROM U4PROSP"
            cdm = New OleDbCommand(sql, con)
            cdm.CommandText = sql
            cdm.Connection = con
            cdm.Prepare()
            Dim dta As OleDbDataReader
            Dim prow As Data.ProspectsRow
            dta = cdm.ExecuteReader()
            Using dta
            Dim i As Int32
            If dta.HasRows Then
                Do While dta.Read
                    prow = data.Tables("Prospects").NewRow
                    prow.CPCNO = Trim(dta.Item("CPCNO"))
                    prow.CPNAME = Trim(dta.Item("CPNAME"))
                    prow.CPADD1 = Trim(dta.Item("CPADD1"))
                    prow.CPADD2 = Trim(dta.Item("CPADD2"))
                    prow.CPCITY = Trim(dta.Item("cpcity"))
                    prow.CPSTATE = Trim(dta.Item("cpstate"))
                    prow.CPZIP = Trim(dta.Item("cpzip"))
                    prow.CPPHONE = Trim(dta.Item("cpphone"))
                    prow.CPMPHN = Trim(dta.Item("cpmphn"))
                    prow.CPHPHN = Trim(dta.Item("cphphn"))
                    prow.CPSPOUSE = Trim(dta.Item("cpspouse"))
                    prow.CPEMAIL = Trim(dta.Item("cpemail"))
                    prow.CPPEST = Trim(dta.Item("cppest"))
                    prow.CPPSTEX = Trim(dta.Item("cppstex"))
                    prow.CPNOTE1 = Trim(dta.Item("cpnote1"))
                    prow.CPNOTE2 = Trim(dta.Item("cpnote2"))
                    prow.CPSLSMN = Trim(dta.Item("CPSLSMN"))
                    prow.CPCONM = Trim(dta.Item("CPCONM"))
                    data.Tables("Prospects").Rows.Add(prow)
                    i += 1
                    If BackgroundWorkerEnabled Then
                        ' The VB "/" operator divides as floating point, and the result is rounded
                        ' when passed as an Integer. For example, i = 1 and total = 3 gives 33.33,
                        ' which becomes 33.
                        bwt.ReportProgress((i / total * 100), "Downloading Prospects")
                    End If
                Loop
            End If
            dta.Close()
            End Using
            If BackgroundWorkerEnabled Then
                bwt.ReportProgress(100, "Saving Prospects")
            End If
            dtProspect.DeleteAll()
            ' Every row in the table has the Added state, so Update issues only inserts into the
            ' table that DeleteAll has just emptied.
            dtProspect.Update(data.Tables("Prospects"))
            cdm.Dispose()
        Catch ex As Exception
            err.Trap(ex, "DownloadProducts")
        End Try
    End Function

    Public Function DownloadQueues(data As Data, con As OleDbConnection)
        Try
            data.Tables("QUEUES").Rows.Clear()

            ' This count has no WHERE clause, while the select below skips rows with QC@UC1 = 'I'.
            ' Progress can therefore stay below 100 until the final report.
            Dim sql As String = "SELECT count(*) from CMSQNAMES"
            Dim cdm As New OleDbCommand(sql, con)
            cdm.Prepare()
            Dim total As Integer = cdm.ExecuteScalar()
            sql = "SELECT QUEUE, QUETXT, QUEOWN, QUEALIAS, QTYPE FROM CMSQNAMES WHERE QC@UC1 <> 'I' order by queue"
            cdm = New OleDbCommand(sql, con)
            cdm.Prepare()
            Dim dta As OleDbDataReader
            Dim qRow As Data.QUEUESRow
            dta = cdm.ExecuteReader()
            ' A blank row and an "INACT" row are always placed ahead of the queried queues. They
            ' are saved with the queried queues even when the select returns nothing.
            qRow = data.Tables("QUEUES").NewRow
            qRow.QUEUE = ""
            qRow.QUEUETXT = ""
            qRow.QUEOWN = ""
            qRow.QUEALIAS = ""
            qRow.QUETYPE = " "
            data.Tables("QUEUES").Rows.Add(qRow)

            qRow = data.Tables("QUEUES").NewRow
            qRow.QUEUE = "INACT"
            qRow.QUEUETXT = "Inactive Queue"
            qRow.QUEOWN = " "
            qRow.QUEALIAS = " "
            qRow.QUETYPE = " "
            data.Tables("QUEUES").Rows.Add(qRow)

            Dim i As Integer
            Do While dta.Read
                qRow = data.Tables("QUEUES").NewRow
                qRow.QUEUE = Trim(dta.Item("QUEUE"))
                qRow.QUEUETXT = Trim(dta.Item("QUETXT"))
                qRow.QUEOWN = Trim(dta.Item("QUEOWN"))
                qRow.QUEALIAS = Trim(dta.Item("QUEALIAS"))
                qRow.QUETYPE = Trim(dta.Item("QTYPE"))

                data.Tables("QUEUES").Rows.Add(qRow)
                i += 1
                If BackgroundWorkerEnabled Then
                    bwt.ReportProgress((i / total * 100), "Downloading Queues")
                End If
            Loop

            dta.Close()
            cdm.Dispose()
            If BackgroundWorkerEnabled Then
                bwt.ReportProgress(100, "Saving Queues")
            End If
            ' The stored queue table is cleared with DELETE1 rather than DeleteAll before the new
            ' rows are inserted.
            dtq.DELETE1()
            dtq.Update(data.Tables("QUEUES"))
        Catch ex As Exception
            err.Trap(ex, "DownloadQueues")
        End Try
    End Function

    Public Function DownloadStatus(data As Data, con As OleDbConnection)
        Try
            ' Unlike the other downloads, the stored status table is emptied before anything is
            ' read. A failure later on leaves it empty. Rows.Clear removes rows without marking
            ' them deleted, so this Update has nothing to send.
            dtST.DeleteAll()
            data.Tables("StatusTypes").Rows.Clear()
            dtST.Update(data.Tables("StatusTypes"))

            Dim sql As String = "SELECT count(*) from CMSSTATUS"
            Dim cdm As New OleDbCommand(sql, con)
            cdm.Prepare()
            Dim total As Integer = cdm.ExecuteScalar()
            sql = "SELECT * from CMSSTATUS ORDER BY UDFLD3"
            cdm = New OleDbCommand(sql, con)
            cdm.Prepare()
            Dim dta As OleDbDataReader
            Dim st As Data.StatusTypesRow


            dta = cdm.ExecuteReader()
            ' The blank row, the final progress report and the save happen only when CMSSTATUS
            ' returns rows. Otherwise both tables stay empty.
            If dta.HasRows Then
                st = data.Tables("StatusTypes").NewRow
                st.Opt = ""
                st.text = ""
                data.Tables("StatusTypes").Rows.Add(st)
                Dim i As Int32
                Do While dta.Read
                    st = data.Tables("StatusTypes").NewRow
                    st.Opt = Trim(dta.Item("UDFLD3"))
                    st.text = Trim(dta.Item("UD3TXT"))

                    i += 1
                    If BackgroundWorkerEnabled Then
                        bwt.ReportProgress((i / total * 100), "Downloading Status Entries")
                    End If

                    data.Tables("StatusTypes").Rows.Add(st)
                Loop
                If BackgroundWorkerEnabled Then
                    bwt.ReportProgress(100, "Saving Status Entries")
                End If
                dtST.Update(data.Tables("StatusTypes"))
            End If
            dta.Close()
            cdm.Dispose()
        Catch ex As Exception
            err.Trap(ex, "DownloadStatus")
        End Try
    End Function

    Public Function DownloadUsers(data As Data, con As OleDbConnection)
        Try
            data.Tables("SPRDATA").Rows.Clear()
            Dim sql = "SELECT count(*) FROM CMSSUPID  WHERE AVAIL = 'Y'"
            Dim cdm As New OleDbCommand(sql, con)
            cdm.Prepare()
            Dim total As Integer = cdm.ExecuteScalar()
            sql = "SELECT SPRNME, DEPT#, TERNUM, PRIQUE, CSADMIN FROM CMSSUPID  WHERE AVAIL = 'Y' ORDER BY SPRNME"
            cdm = New OleDbCommand(sql, con)
            cdm.Prepare()
            Dim dta As OleDbDataReader
            Dim sdrow As Data.SPRDATARow
            dta = cdm.ExecuteReader()

            ' The blank user row is added whether or not any available users are returned.
            sdrow = data.Tables("SPRDATA").NewRow
            sdrow.ID = ""
            sdrow.dept = ""
            sdrow.tnum = ""
            sdrow.priq = ""
            sdrow.admin = ""

            data.Tables("SPRDATA").Rows.Add(sdrow)
            If dta.HasRows Then
                Dim i As Integer
                Do While dta.Read
                    sdrow = data.Tables("SPRDATA").NewRow
                    sdrow.ID = Trim(dta.Item("SPRNME"))
                    sdrow.dept = Trim(dta.Item("DEPT#"))
                    sdrow.tnum = Trim(dta.Item("TERNUM"))
                    sdrow.priq = Trim(dta.Item("PRIQUE"))
                    sdrow.admin = Trim(dta.Item("CSADMIN"))

                    data.Tables("SPRDATA").Rows.Add(sdrow)
                    i += 1
                    If BackgroundWorkerEnabled Then
                        bwt.ReportProgress((i / total * 100), "Downloading Users")
                    End If
                Loop
            End If
            dta.Close()
            cdm.Dispose()
            If BackgroundWorkerEnabled Then
                bwt.ReportProgress(100, "Saving Users")
            End If
            dtSCID.DeleteAll()
            dtSCID.Update(data.SPRDATA)
        Catch ex As Exception
            err.Trap(ex, "DownloadUsers")
        End Try
    End Function

    Public Function GetBalances(cno As Long)
        ' The over120 column is the sum of every bucket from b150 to b360. The datalib setting
        ' fills the library part of the table function name, and cno is inserted directly into the
        ' SQL text.
        Dim sql As String = String.Format("SELECT b30,b60,b90,b120,b150+b180+b210+b240+b270+b330+b300+b360 as over120, nbal from table(co{1}data.balances('Y',{0},0,0,0,0)) as t1", cno, My.Settings.datalib)
        Using con As New OleDbConnection(constr)

        Dim cdm As OleDbCommand = New OleDbCommand(sql, con)
        con.Open()
        Uasetlibl(con)
        cdm.Prepare()
        Dim aging As String = Nothing
        Dim dta As OleDbDataReader
        dta = cdm.ExecuteReader()
        ' If several rows come back, the last one wins. If none come back, the function returns
        ' Nothing.
        Do While dta.Read()
            ' The six amounts are joined with hyphens. For example, 10, 0, 0, 0, 5 and 15 give
            ' "10-0-0-0-5-15". A negative amount adds a second hyphen, so splitting on "-" would
            ' yield more than six parts.
            aging = String.Format("{0}-{1}-{2}-{3}-{4}-{5}", CDbl(dta("b30")), CDbl(dta("b60")), CDbl(dta("b90")), CDbl(dta("b120")), CDbl(dta("over120")), CDbl(dta("nbal")))
        Loop

        dta.Close()
        ' There is no Try block here, so connection, query and conversion errors reach the caller.
        Return aging
        End Using
    End Function

    Public Function getContactPrbnbr(prbnbr As Integer)
        Try
            Dim dt As New Data.Customer_ContactDataTable
            Dim dta As New DataTableAdapters.Customer_ContactTableAdapter
            Dim drow As Data.Customer_ContactRow
            Using con As New OleDbConnection(constr)
            Dim cno As String
            Dim cntname As String
            Dim sql As String
            Dim cmd As OleDbCommand
            Dim rdr As OleDbDataReader
            con.Open()
            ' Only the last matching call-history row sets cno and cntname. The contact name is
            ' upper-cased so it can be compared with the stored name.
            sql = "select CUSNUM, CUSCON from callhist where prbnbr = " & prbnbr
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            rdr = cmd.ExecuteReader
            While rdr.Read
                cno = rdr.Item("cusnum")
                cntname = rdr.Item("cuscon").ToString.ToUpper
            End While
            rdr.Close()
            cmd.Dispose()

            sql = "select * from cmscontact where CMCNO = ? and CMCTNM = ?"
            cmd = New OleDbCommand(sql, con)
            ' OleDb binds "?" placeholders by position, so these two parameters must be added in
            ' the same order as the placeholders. If no call-history row was found, both values
            ' are Nothing and are sent as empty strings.
            cmd.Parameters.AddWithValue("?", If(cno, ""))
            cmd.Parameters.AddWithValue("?", If(cntname, ""))
            cmd.Prepare()
            rdr = cmd.ExecuteReader()
            If rdr.HasRows Then
                While rdr.Read
                    drow = dt.NewCustomer_ContactRow
                    drow.CMCNO = rdr.Item("CMCNO")
                    drow.CMCTY = rdr.Item("CMCTY")
                    drow.CMCTNM = rdr.Item("CMCTNM").ToString.ToUpper
                    drow.CMEADR = rdr.Item("CMEADR")
                    drow.CMEXT = rdr.Item("CMEXT")
                    drow.CMFAX = rdr.Item("CMFAX")
                    drow.CMPHON = rdr.Item("CMPHON")
                    ' The source column CMPMCOM maps to the dataset column CMPMCO.
                    drow.CMPMCO = rdr.Item("CMPMCOM")
                    dt.Rows.Add(drow)
                End While
                Try
                    ' Errors from saving the contact rows are caught and dropped here, so they
                    ' never reach err.Trap.
                    dta.Update(dt)
                Catch ex As Exception

                End Try
            End If
            rdr.Close()
            cmd.Dispose()
            End Using
        Catch ex As Exception
            err.Trap(ex, "DownloadContactPrbnbr")
        End Try
    End Function

    Public Function GetCreditLimit(cno As Long)
        Dim creditlimit As Double
        Dim sql As String = String.Format("select cscrlm from u4cstmr where cscno ={0}", cno)
        Using con As New OleDbConnection(constr)
        Dim cmd As New OleDbCommand(sql, con)
        con.Open()
        Uasetlibl(con)
        cmd.Prepare()
        ' ExecuteScalar returns the first column of the first row. When there is no row it returns
        ' Nothing, which converts to 0. A DBNull value throws instead, and the exception goes to
        ' the caller.
        creditlimit = cmd.ExecuteScalar()
        Return creditlimit
        End Using
    End Function

    Public Function GetCurrentUser(con As OleDbConnection)
        Try
            Dim sql As String = "Select user from u4const"
            Dim cdm As OleDbCommand = New OleDbCommand(sql, con)

            ' The value read from u4const is stored in My.Settings.user. If the query returns no
            ' row, Nothing is assigned.
            My.Settings.user = cdm.ExecuteScalar()

            cdm.Dispose()
        Catch ex As Exception
            err.Trap(ex, "GetCurrentUser")
        End Try
    End Function

End Class
