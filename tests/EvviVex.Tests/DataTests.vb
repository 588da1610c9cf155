Imports System.Linq

' The data paths through the program's own code: the IBM i stand-in through OleDb, the local database through the
' typed table adapters.
Public Class DataTests
    Public Sub New()
        ' Each test first waits on Stand.Ready.
        Stand.Ready()
    End Sub

    <Fact>
    Sub Filltables_and_GetCallData_copy_customers_products_queues_and_open_calls_to_the_local_database()
        ' As DownloadCalls runs them: on a worker that takes the progress reports.
        Dim gd As New EvviVex.GetData With {.BackgroundWorkerEnabled = True,
            .BackgroundThread = New ComponentModel.BackgroundWorker With {.WorkerReportsProgress = True}}
        ' Fills the local copies of customers, products and queues; GetCallData then copies the
        ' calls.
        gd.filltables(New EvviVex.Data, True)
        gd.GetCallData()
        ' The second argument to Sql runs the count against the local "data" database.
        Assert.Equal(1L, CLng(Sql("select count(*) from customer_master where customernumber = 10001", "data")))
        Assert.Equal(1L, CLng(Sql("select count(*) from products where prodid = 'GL'", "data")))
        Assert.Equal(1L, CLng(Sql("select count(*) from queues where queue = 'SUPPRT'", "data")))
        Dim calls As New EvviVex.Data.CALLHISTDataTable
        Dim da As New EvviVex.DataTableAdapters.CALLHISTTableAdapter
        da.Fill(calls)
        ' Call numbers are padded in the local table, hence the Trim; pending 510001 is copied,
        ' closed 510005 is not.
        Dim nbrs = calls.Select(Function(r) Trim(r.PROBNUM)).ToList()
        Assert.Contains("510001", nbrs)
        Assert.DoesNotContain("510005", nbrs)
    End Sub

    <Fact>
    Sub A_refresh_from_the_stored_timestamp_keeps_the_tracking_and_comments_of_the_call_changed_then()
        ' As the queue window pulls: updatets is the newest change, and that call's rows are deleted and fetched again.
        Sql("update callhistts set chgts = '2099-01-01 00:00:00' where prbnbr = 510002")
        Try
            Dim gd As New EvviVex.GetData
            EvviVex.My.MySettings.Default.updatets = gd.MaxTimeStamp()
            gd.GetTrackDataQueue()
            gd.GetCommentDataQueue()
            ' The fetch replaces 510002's rows instead of adding to them: three tracking rows and
            ' one comment.
            Assert.Equal(3L, CLng(Sql("select count(*) from calltrack where prbnbr = 510002", "data")))
            Assert.Equal(1L, CLng(Sql("select count(*) from comments where prbnbr = 510002", "data")))
        Finally
            ' The timestamp is restored even when an assertion fails.
            Sql("update callhistts set chgts = '2024-12-17 11:20:00' where prbnbr = 510002")
        End Try
    End Sub

    <Fact>
    Sub GetNextPrbNbr_hands_out_a_new_number_each_time()
        Dim a As Integer = EvviVex.helper.GetNextPrbNbr()
        ' Two calls in a row give consecutive numbers.
        Assert.Equal(a + 1, EvviVex.helper.GetNextPrbNbr())
    End Sub

    <Fact>
    Sub A_call_written_by_UpdateCallRecords_reads_back_through_GetCallDataPrbnbr()
        Dim nbr As Integer = EvviVex.helper.GetNextPrbNbr()
        Try
            ' Arguments are positional, among them the call number, customer, department, queue,
            ' product, call type, abstract, status, user and first comment; the phone is passed as
            ' bare digits.
            EvviVex.helper.UpdateCallRecords(nbr, 2, 12, 5, "10001", "SUP", "SUPPRT", "GL", "PR", "PRAIRIE VALLEY COOP",
                "ANNA BERG", "5551234567", "Written by the data test", "P", "", "O", "N", "CMSUSER", "CMU", "First comment",
                "", 0, "", "", "", "", "", "", "", "", "", "")
            Dim calls As New EvviVex.Data.CALLHISTDataTable
            Call New EvviVex.GetData().GetCallDataPrbnbr(nbr, calls)
            Dim r = calls.FindByPROBNUM(CStr(nbr))
            Assert.Equal("Written by the data test", Trim(r.ABSTRACT))
            ' cPhone turns the stored ten digits back into the bracketed display form.
            Assert.Equal("(555) 123-4567", EvviVex.helper.cPhone(Trim(r.cusphn)))
            Assert.Equal(1L, CLng(Sql("select count(*) from calltrack where prbnbr = " & nbr)))
            Assert.Equal("First comment", CStr(Sql("select cmmnt from callcomment where prbnbr = " & nbr)))
        Finally
            ' Rows in all four tables are removed even after a failed assertion, so reruns start
            ' clean.
            Sql("delete from callhist where prbnbr = " & nbr & "; delete from calltrack where prbnbr = " & nbr &
                  "; delete from callcomment where prbnbr = " & nbr & "; delete from callhistts where prbnbr = " & nbr)
        End Try
    End Sub
End Class
