' Copies several source tables into locally stored typed tables so the rest of the program can
' read them. Each loader follows the same sequence. It empties the stored table through its table
' adapter and calls Fill to get an empty typed DataTable. It then reads the source rows over an
' OleDb connection built from constr, copies the selected columns into new typed rows, and calls
' the adapter's Update to insert them. Failures go to err.Trap with a label naming the loader. The
' call-tracking and comment loads keep only problem numbers listed in CALLBUSY, while getSCID
' returns a single looked-up value.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.FileIO
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class GetData

    ''' <summary>
    ''' Rebuilds the stored cmseagv table from the cmseagv source table, one stored row per source
    ''' row with the same six columns.
    ''' </summary>
    Public Sub getEalderiaLinks()

        'Declare the EALDERIA link Table.
        'This allows the program to look for the account number in EAldeRia
        'If the account number is found then a link is presented to allow the user to go
        ' directly to the customer on the EAldeRia system

        Dim cntr As Integer

        Dim CmsklRows As Data.cmseagvRow

        Dim cn As OleDb.OleDbConnection = _
            New OleDb.OleDbConnection(constr)

        Dim cmseagv As New Data.cmseagvDataTable
        Dim cmseagva As New DataTableAdapters.cmseagvTableAdapter



        Try

            'want to start with a fresh empty table
            cmseagva.DeleteAll()

            ' The stored table was just emptied, so Fill leaves the DataTable with its schema and
            ' no rows; every row added below is therefore new and becomes an insert on Update.
            cmseagva.Fill(cmseagv)


            Dim cmsekeySQL = "SELECT * from cmseagv"

            Dim cmsekeyCommand As New OleDbCommand(cmsekeySQL, cn)
            cmsekeyCommand.Connection = cn
            cn.Open()
            cmsekeyCommand.Prepare()

            Dim cmsekeyReader As OleDbDataReader = cmsekeyCommand.ExecuteReader
            While cmsekeyReader.Read

                CmsklRows = cmseagv.NewRow

                CmsklRows.cmcust = cmsekeyReader("cmcust")

                CmsklRows.cmseq = cmsekeyReader("cmseq")

                CmsklRows.cmelnk = cmsekeyReader("cmelnk")

                CmsklRows.cmadmn = cmsekeyReader("cmadmn")
                CmsklRows.cmpwd = cmsekeyReader("cmpwd")
                CmsklRows.cmtype = cmsekeyReader("cmtype")

                ' Rows are only buffered in memory here; nothing reaches the stored table until
                ' Update runs after the loop.
                cmseagv.Rows.Add(CmsklRows)

            End While

            ' Update inserts every row added in the loop; without this call the copy is lost when
            ' the method ends.
            cmseagva.Update(cmseagv)

            cmsekeyReader.Close()
            cmsekeyCommand.Dispose()
            cn.Close()
            cn.Dispose()


        Catch ex As Exception
            ' A failure after the clear but before Update leaves the stored table empty, because
            ' the delete has already run and nothing is inserted.
            err.Trap(ex, "getEaldeRiaLinks", True, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Returns no value to callers; its result is the refreshed stored CallTrack table, built from
    ''' CALLTRACK rows whose problem number appears in CALLBUSY.
    ''' </summary>
    Public Function GetTrackData()
        Dim CallTrackRows As Data.CallTrackRow

        Dim cn As OleDb.OleDbConnection = _
               New OleDb.OleDbConnection(constr)

        Dim calltrack As New Data.CallTrackDataTable
        Dim calltracka As New DataTableAdapters.CallTrackTableAdapter

        Dim trkdate As String
        Dim trkmonth As String
        Dim trkyear As String
        Dim trkdbl As Double
        Dim secjunk As Integer
        Dim tdate As Date = Today
        tdate = tdate.AddYears(-1)
        Dim sdate As String = tdate.ToString("yyyyMMdd")


        Try
            'want to start with a fresh empty table
            calltracka.DeleteAll()
            calltracka.Fill(calltrack)


            ' DISTINCT over the listed columns drops source rows that repeat all twelve values, so
            ' each stored row is unique in those fields.
            Dim trackSQL = "SELECT DISTINCT PRBNBR,TRKSTS,DATMTH,DATDAY,TIMCAL,DURTIM,SPRNME,TCOUNT,DEPT#,PRBSEV,TRKQUE,TRKPQ FROM CALLTRACK " & _
                           "WHERE PRBNBR in(select prbnbr from CALLBUSY)"

            Dim trackCommand As New OleDbCommand(trackSQL, cn)
            trackCommand.Connection = cn
            cn.Open()
            trackCommand.Prepare()

            Dim trackReader As OleDbDataReader = trackCommand.ExecuteReader


            Dim dt As DateTime

            While trackReader.Read

                CallTrackRows = calltrack.NewCallTrackRow


                CallTrackRows.prbnbr = trackReader("PRBNBR")
                Dim ltrkid As Integer = trackReader("PRBNBR")


                CallTrackRows.TRKSTS = trackReader("TRKSTS")
                CallTrackRows.sprname = trackReader("SPRNME")
                CallTrackRows.dept = trackReader("DEPT#")
                ' FormatNumber turns the severity into text with two decimals, so a value of 3 is
                ' stored as 3.00.
                CallTrackRows.prbsev = FormatNumber(trackReader("PRBSEV"), 2)
                CallTrackRows.trkque = trackReader("TRKQUE")
                CallTrackRows.trkpq = trackReader("TRKPQ")
                CallTrackRows.trckcount = trackReader("TCOUNT")


                trkdate = trackReader("DATDAY")
                trkmonth = trackReader("DATMTH")

                ' The year and month are taken from DATMTH by its length. For a six-character
                ' value such as 202403, the month is 03 and the year is 2024. For a longer value
                ' such as 2024-03, the month is at offset 5 and the year is the first four
                ' characters. Any shorter value uses the month at offset 3 and only a
                ' two-character year, so 24-03 gives 03 and 24.
                Select Case trkmonth.Length
                    Case 6
                        trkmonth = trackReader("DATMTH").ToString.Substring(4, 2)
                        trkyear = trackReader("DATMTH").ToString.Substring(0, 4)
                    Case Is > 6
                        trkmonth = trackReader("DATMTH").ToString.Substring(5, 2)
                        trkyear = trackReader("DATMTH").ToString.Substring(0, 4)
                    Case Else
                        trkmonth = trackReader("DATMTH").ToString.Substring(3, 2)
                        trkyear = trackReader("DATMTH").ToString.Substring(0, 2)

                End Select

                ' Produces month/day/year text, so DATDAY 15 with DATMTH 202403 becomes
                ' 03/15/2024; the day is used exactly as read, with no padding.
                sdate = String.Format("{0}/{1}/{2}", trkmonth, trkdate, trkyear)


                CallTrackRows.trkdate = sdate

                CallTrackRows.trktime = trackReader("timcal")
                Dim trktim As String = trackReader("durtim")
                CallTrackRows.trkdur = trktim


                calltrack.Rows.Add(CallTrackRows)

            End While

            ' Inserts all copied tracking rows into the stored table in one call.
            calltracka.Update(calltrack)

            trackReader.Close()
            trackCommand.Dispose()
            cn.Close()
            cn.Dispose()

        Catch ex As Exception
            err.Trap(ex, "Get Tracking Info", True, Nothing, Nothing)


        Finally

        End Try

    End Function



    Public Function GetSpecialInstructions()

        'Declare the Special Instructions Table.
        'This section will check all accounts for special instructions and
        ' display the message to alerting the support person to any special
        ' procedures required for this account.

        Dim cntr As Integer

        Dim Special_InstructionsRows As Data.Special_InstructionsRow

        Dim cn As OleDb.OleDbConnection = _
            New OleDb.OleDbConnection(constr)

        Dim Special_Instructions As New Data.Special_InstructionsDataTable
        Dim Special_Instructionsa As New DataTableAdapters.Special_InstructionsTableAdapter

        Try

            'want to start with a fresh empty table
            Special_Instructionsa.Delete1()

            ' After the clear, Fill only supplies an empty table with the right schema for the
            ' loop to add to.
            Special_Instructionsa.Fill(Special_Instructions)

            Dim Special_InstructionsSQL = "SELECT * from cmsspcl"

            Dim Special_InstructionsCommand As New OleDbCommand(Special_InstructionsSQL, cn)
            Special_InstructionsCommand.Connection = cn
            cn.Open()

            Special_InstructionsCommand.Prepare()


            Dim Special_InstructionsReader As OleDbDataReader = Special_InstructionsCommand.ExecuteReader
            While Special_InstructionsReader.Read

                Special_InstructionsRows = Special_Instructions.NewRow

                Special_InstructionsRows.cmcno = Special_InstructionsReader("CMCNO")

                Special_InstructionsRows.cmins = Special_InstructionsReader("CMINS")

                Special_InstructionsRows.cmspd = Special_InstructionsReader("CMSPD")

                Special_Instructions.Rows.Add(Special_InstructionsRows)

            End While

            ' Inserts every copied instruction row; an empty source leaves the stored table empty.
            Special_Instructionsa.Update(Special_Instructions)

            Special_InstructionsReader.Close()
            Special_InstructionsCommand.Dispose()
            cn.Close()
            cn.Dispose()


        Catch ex As Exception
            err.Trap(ex, "Get Special Instructions", True, Nothing, Nothing)

        End Try

    End Function
    ''' <summary>
    ''' Returns the scid of the first row matched in cmssupid, or Nothing when no row matches or
    ''' when an error is trapped.
    ''' </summary>
    Function getSCID() As String

        Try

            Dim cn As OleDb.OleDbConnection = _
                New OleDb.OleDbConnection(constr)
            ' USERNAME is part of the SQL text, so the database evaluates it rather than any value
            ' supplied by this code.
            Dim scidSQL = "SELECT scid FROM cmssupid where sprnme = USERNAME"
            Dim scidCommand As New OleDbCommand(scidSQL, cn)
            scidCommand.Connection = cn
            cn.Open()

            scidCommand.Prepare()
            ' ExecuteScalar yields only the first column of the first row, so extra matches are
            ' ignored.
            getSCID = scidCommand.ExecuteScalar

        Catch ex As Exception
            err.Trap(ex, "GetSCID", True, Nothing, Nothing)
            Exit Function

        End Try

    End Function
    ''' <summary>
    ''' Refreshes the stored Comments table from CALLCMNT for the problem numbers in CALLBUSY and
    ''' returns no value.
    ''' </summary>
    Function GetCommentData()

        Try
            Dim ccntr As Integer
            Dim cntr As Integer
            Dim CommentsRows As Data.CommentsRow
            Dim commentsdt As New Data.CommentsDataTable
            Dim commentsda As New DataTableAdapters.CommentsTableAdapter
            Dim Searchcriteria As String
            Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(constr)

            'want to start with a fresh empty table
            Dim tdate As Date = Today
            tdate = tdate.AddYears(-1)
            Dim sdate As String = tdate.ToString("yyyyMMdd")

            commentsda.DeleteAll()

            commentsda.Fill(commentsdt)

            ' Ordering by PRBNBR then CCOUNT keeps each problem's comments together and in count
            ' sequence, and DISTINCT * drops fully duplicated comment rows.
            Dim commentsSQL = "SELECT distinct * FROM CALLCMNT WHERE PRBNBR IN(SELECT PRBNBR FROM CALLBUSY) ORDER BY PRBNBR,CCOUNT"
            Dim commentsCommand As New OleDbCommand(commentsSQL, cn)
            commentsCommand.Connection = cn
            cn.Open()

            commentsCommand.Prepare()


            Dim commentsReader As OleDbDataReader = commentsCommand.ExecuteReader

            ' When no comments match, the loop and Update are skipped, so the stored table stays
            ' empty after the earlier clear.
            If commentsReader.HasRows Then


                Do While commentsReader.Read
                    CommentsRows = commentsdt.NewCommentsRow

                    CommentsRows.ccount = commentsReader("CCOUNT")

                    CommentsRows.COMNT = commentsReader("COMNT")
                    CommentsRows.PRBNBR = commentsReader("PRBNBR")
                    commentsdt.Rows.Add(CommentsRows)

                Loop

                ' Update runs only when rows were read, inserting each comment row added above.
                commentsda.Update(commentsdt)
            End If
            commentsCommand.Dispose()
            commentsReader.Close()
            cn.Close()
            cn.Dispose()

        Catch ex As Exception
            err.Trap(ex, "GetCommentData", True, Nothing, Nothing)

        End Try

    End Function
End Class
