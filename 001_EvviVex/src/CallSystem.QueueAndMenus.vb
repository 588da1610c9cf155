Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class CallSystem
    Inherits System.Windows.Forms.Form

#Region "Form"

    ''' <summary>
    ''' Restores the window size only when both saved dimensions are above zero. The saved column
    ''' widths are a comma list in column index order, as FormClosing writes them. They are applied
    ''' only when the list has exactly one entry per grid column, and never to auto-sized columns. A
    ''' list saved before a column was added or removed is therefore ignored.
    ''' </summary>
    Private Sub CallSystem_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If My.Settings.CallSysWidth > 0 And My.Settings.CallSysHeight > 0 Then
                Size = New Size(My.Settings.CallSysWidth, My.Settings.CallSysHeight)
            End If
            Dim widths() As String = Split(My.Settings.ColumnWidths, ",")
            For Each c As DataGridViewColumn In DataGridCalls.Columns
                ' Tag keeps the designer's visibility, so a column shown again comes back as designed.
                c.Tag = c.Visible
                If widths.Length = DataGridCalls.Columns.Count AndAlso c.InheritedAutoSizeMode = DataGridViewAutoSizeColumnMode.None Then
                    c.Width = CInt(widths(c.Index))
                End If
            Next
            ' Must run after every Tag has been set, because HideGridColumns reads CBool(c.Tag);
            ' an unset Tag would read as False and hide the column.
            HideGridColumns()
            ' QUEUES is filled before SelectedValue is assigned, so the combo already has items to
            ' match against.
            QUEUESTableAdapter.Fill(Data1.QUEUES)
            ' A window opened without a QueueName, such as one from New Queue Window, starts on
            ' the default queue from the settings.
            If QueueName = Nothing Then QueueName = My.Settings.dftqueue
            ComboQueue.SelectedValue = QueueName
            ' The combo value can carry padding, so the working queue name is trimmed before it is
            ' used in queries and the title.
            queue = Trim(QueueName)
            Text = queue
            ' Set only after the combo selection above, so that assignment cannot run FillGrid
            ' before the form is shown.
            isLoaded = True
            setTheme()
        Catch ex As Exception
            err.Trap(ex, "Load Queue", True, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the local copy at once, then starts the timed refresh and a background pull. When the
    ''' pull completes, FillGrid runs again with the new data.
    ''' </summary>
    Private Sub CallSystem_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        FillGrid()
        TM1.Start()
        RefreshCalls()
    End Sub

    Private Sub CallSystem_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        With My.Settings
            ' A maximized or minimized size is not stored, so the next Load always restores a
            ' normal window size.
            If WindowState = FormWindowState.Normal Then
                .CallSysWidth = Width
                .CallSysHeight = Height
            End If
            Dim w As New List(Of String)
            For Each c As DataGridViewColumn In DataGridCalls.Columns
                ' Every column is written, visible or not, in index order, so Load can read each
                ' width back by c.Index.
                w.Add(c.Width)
            Next
            .ColumnWidths = String.Join(",", w)
            ' A call load that failed part way leaves isBusy set, and every later load would skip.
            .isBusy = False
            .Save()
        End With
    End Sub

    Private Sub CallSystem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Goes through the same busy check as the timer, so pressing F5 during a pull does
        ' nothing.
        If e.KeyCode = Keys.F5 Then RefreshCalls()
    End Sub

    Private Sub ComboQueue_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQueue.SelectedIndexChanged
        ' The list is bound while loading; only the user's choice changes the queue.
        If Not isLoaded OrElse ComboQueue.SelectedValue Is Nothing Then Exit Sub
        ' Only the local table is refilled for the new queue; its server data arrives with the
        ' next RefreshCalls.
        queue = Trim(ComboQueue.SelectedValue)
        QueueName = queue
        Text = queue
        FillGrid()
    End Sub

#End Region

#Region "Refresh"

    Private Sub RefreshCalls()
        ' RunWorkerAsync throws if the worker is already running, so a refresh requested during a
        ' pull is dropped.
        If BackgroundWorker.IsBusy Then Exit Sub
        ' isBusy keeps FillGrid from turning the indicator green until the pull completes.
        isBusy = True
        PictureBusy.Image = My.Resources.nav_plain_red
        ' The queue is passed as the argument, so DoWork uses the queue current at the start even
        ' if the user switches queues meanwhile.
        BackgroundWorker.RunWorkerAsync(queue)
    End Sub

    Private Sub TM1_Tick(sender As Object, e As EventArgs) Handles TM1.Tick
        RefreshCalls()
    End Sub

    Private Sub BackgroundWorker_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker.DoWork
        ' Taken first, so a change made while the pull runs is fetched again next time, not missed.
        Dim ts As String = gd.MaxTimeStamp()
        gd.BackgroundThread = BackgroundWorker
        ' These run on the worker thread and touch no controls; the grid is refilled later in
        ' RunWorkerCompleted.
        gd.GetCallDataQueue(e.Argument)
        gd.GetTrackDataQueue()
        gd.GetCommentDataQueue()
        ' The previous stamp is kept in prevts. Both stamps stay unchanged when no stamp is
        ' returned.
        If ts <> Nothing Then
            My.Settings.prevts = My.Settings.updatets
            My.Settings.updatets = ts
            My.Settings.Save()
        End If
    End Sub

    Private Sub BackgroundWorker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker.RunWorkerCompleted
        ' Runs on the UI thread; the window may have been closed while the pull ran, and its
        ' controls are then gone.
        If IsDisposed Then Exit Sub
        ' Cleared before FillGrid, so the indicator turns green at the end of this refill.
        isBusy = False
        FillGrid()
    End Sub

    Private Sub FillGrid()
        Try
            Dim cur As Object = Nothing
            ' Fill replaces the rows and the current row with them, so the call number in the
            ' first cell is kept and reselected afterwards.
            If DataGridCalls.CurrentRow IsNot Nothing Then cur = DataGridCalls.CurrentRow.Cells(0).Value
            ' 1 is the user's SCID, 2 adds the severity query to it, 3 is severity only, and any
            ' other value loads the whole queue.
            Select Case curFilter
                Case 1
                    CALLHISTTableAdapter.Fill_Queue_SCID(Data1.CALLHIST, queue, gd.getSCID())
                Case 2
                    CALLHISTTableAdapter.Fill_Queue_SCID_sev(Data1.CALLHIST, queue, gd.getSCID())
                Case 3
                    CALLHISTTableAdapter.Fill_queue_sev(Data1.CALLHIST, queue)
                Case Else
                    CALLHISTTableAdapter.Fill_Queue(Data1.CALLHIST, queue)
            End Select
            ' WatchProds, saved by Filter Call Types, keeps only the ticked products.
            bWatchProds = My.Settings.WatchProds <> Nothing
            If bWatchProds Then
                ' Quotes are doubled before the list is split. For example, ABC,D'X becomes
                ' PRODUCT IN ('ABC','D''X').
                CALLHISTBindingSource1.Filter = String.Format("PRODUCT IN ('{0}')", Join(Split(My.Settings.WatchProds.Replace("'", "''"), ","), "','"))
            Else
                CALLHISTBindingSource1.RemoveFilter()
            End If
            ' Runs after the fill, because each fill brings idleTime back empty.
            SetIdleTimes()
            ' Runs after the filter, because it colours grid rows and only rows that pass the
            ' filter exist in the grid.
            ColorMonitored()
            ' This is the count after the product filter, not the size of the table.
            TextBoxCalls.Text = CALLHISTBindingSource1.Count
            Labellastrefresh.Text = "Last Updated: " & Now.ToShortTimeString
            If cur IsNot Nothing Then SelectCall(cur)
            ' Row 0 needs no restoring, and an index at or past RowCount would throw, so only a
            ' saved position within the rows is applied.
            If scrollvpos > 0 And scrollvpos < DataGridCalls.RowCount Then DataGridCalls.FirstDisplayedScrollingRowIndex = scrollvpos
            DataGridCalls.HorizontalScrollingOffset = scrollhpos
        Catch ex As Exception
            err.Trap(ex, "Fill Calls", True, Nothing, Nothing)
        End Try
        ' Outside the Try, so the indicator is updated even when the fill fails, but only when no
        ' pull is running.
        If Not isBusy Then PictureBusy.Image = My.Resources.nav_plain_green
    End Sub

    Private Function SelectCall(nbr As Object) As Boolean
        For Each r As DataGridViewRow In DataGridCalls.Rows
            ' Both sides are trimmed strings, so a number such as 123 matches a padded cell value
            ' of "123  ".
            If Trim(r.Cells(0).Value) = Trim(nbr) Then
                DataGridCalls.CurrentCell = r.Cells(0)
                Return True
            End If
        Next
        ' A call that is absent, or that the product filter hides, gives False, which Search
        ' reports as not found.
        Return False
    End Function

    ''' <summary>
    ''' The Call Back Timer: minutes since a new call was last updated. The adapter never loads
    ''' idleTime, so it is worked out here and again on each idleTimer tick.
    ''' </summary>
    Private Sub SetIdleTimes()
        ' Only the NEWCLS queue shows idle times.
        If queue <> "NEWCLS" Then Exit Sub
        For Each r As Data.CALLHISTRow In Data1.CALLHIST
            ' DateDiff counts minute boundaries crossed. For example, 10:59:59 to 11:00:01 gives
            ' 1, although only two seconds passed.
            If Not r.IsLstUpdtNull Then r.idleTime = DateDiff(DateInterval.Minute, r.LstUpdt, Now)
        Next
        ' Clears the Modified state that the idleTime writes leave, so a locally computed value is
        ' not left as a pending change.
        Data1.CALLHIST.AcceptChanges()
    End Sub

    Private Sub idleTimer_Tick(sender As Object, e As EventArgs) Handles idleTimer.Tick
        SetIdleTimes()
    End Sub

    Private Sub ColorMonitored()
        ' With no colour chosen, no colouring is done and monCust is not queried.
        If My.Settings.custMonColor = Nothing Then Exit Sub
        MonCustTableAdapter.Fill(Data1.monCust)
        For Each r As DataGridViewRow In DataGridCalls.Rows
            For Each m As Data.monCustRow In Data1.monCust
                ' Compares every grid row with every monitor entry. Only the current user's
                ' entries count, and a non-numeric CUSNUM is skipped before CDec would throw.
                If UCase(Trim(m.monUserID)) = UCase(Trim(My.Settings.user)) AndAlso IsNumeric(r.Cells("CUSNUM").Value) AndAlso m.custno = CDec(r.Cells("CUSNUM").Value) Then
                    r.DefaultCellStyle.BackColor = Color.FromName(My.Settings.custMonColor)
                End If
            Next
        Next
    End Sub

    Private Sub HideGridColumns()
        Dim hidden() As String = Split(My.Settings.hideColumns, ",")
        For Each c As DataGridViewColumn In DataGridCalls.Columns
            ' Visible only when the designer showed the column and its exact name, compared
            ' case-sensitively, is not in hideColumns. For example, "CUSNUM,PRODUCT" hides those
            ' two columns.
            c.Visible = CBool(c.Tag) AndAlso Array.IndexOf(hidden, c.Name) < 0
        Next
    End Sub

#End Region

#Region "Grid"

    ''' <summary>
    ''' The scrolling saved here is restored by FillGrid after each refill.
    ''' </summary>
    Private Sub DataGridCalls_Scroll(sender As Object, e As ScrollEventArgs) Handles DataGridCalls.Scroll
        ' Kept so that a refill puts the list back where the user left it.
        scrollvpos = DataGridCalls.FirstDisplayedScrollingRowIndex
        scrollhpos = DataGridCalls.HorizontalScrollingOffset
    End Sub

    Private Sub DataGridCalls_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridCalls.CellDoubleClick
        ' A double-click on the column header gives row index -1, which is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim ec As New EditCall
        With ec
            .isnewcall = False
            .callerid = "Edit Call"
            ' The flags and number are set before Show, because EditCall reads them in Load.
            .prbnbr = CInt(DataGridCalls.Rows(e.RowIndex).Cells(0).Value)
            .Show()
        End With
    End Sub

    ' A copy of the current call: the timed refresh fills the table again while a handler's box is open.
    Private Function CurrentCall() As Data.CALLHISTRow
        If DataGridCalls.CurrentRow Is Nothing Then Return Nothing
        ' Clone copies only the schema. ImportRow copies the row's values into the new table, so
        ' the returned row no longer belongs to Data1.CALLHIST.
        Dim t As Data.CALLHISTDataTable = Data1.CALLHIST.Clone()
        t.ImportRow(CType(DataGridCalls.CurrentRow.DataBoundItem, DataRowView).Row)
        Return t(0)
    End Function

#End Region

#Region "Filters"

    Private Sub CallTypesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CallTypesToolStripMenuItem.Click
        Dim fc As New FilterCalls
        ' The dialog saves WatchProds, and FillGrid reads it again to build the product filter.
        If fc.ShowDialog() = DialogResult.OK Then FillGrid()
    End Sub

    Private Sub FilterSCIDToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FilterSCIDToolStripMenuItem1.Click
        ' My calls: those assigned to the user's SCID, and the unassigned ones.
        curFilter = 1
        FillGrid()
    End Sub

    Private Sub FilterSCIDSevToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FilterSCIDSevToolStripMenuItem1.Click
        curFilter = 2
        FillGrid()
    End Sub

    Private Sub FilterSevToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FilterSevToolStripMenuItem1.Click
        ' Severity 1 and 2 calls only.
        curFilter = 3
        FillGrid()
    End Sub

    Private Sub ResetFilterToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ResetFilterToolStripMenuItem1.Click
        ' 0 falls to Case Else in FillGrid, which loads the whole queue.
        curFilter = 0
        FillGrid()
    End Sub

#End Region

#Region "Context Menu"

    Private Sub ChangeProductToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeProductToolStripMenuItem.Click
        Dim r As Data.CALLHISTRow = CurrentCall()
        If r Is Nothing Then Exit Sub
        ' Cancelling the box gives an empty string, so nothing is written. A name equal to the
        ' current product is also skipped.
        Dim p As String = UCase(Trim(InputBox("New product for call " & Trim(r.PROBNUM) & ":", "Change Product", Trim(r.PRODUCT))))
        If p <> "" And p <> Trim(r.PRODUCT) Then ChangeCall(r, Val(r.PRBSEV), r.QUEUE, p, r.CALSTS)
    End Sub

    Private Sub ChangeQueueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeQueueToolStripMenuItem.Click
        Dim r As Data.CALLHISTRow = CurrentCall()
        If r Is Nothing Then Exit Sub
        Dim q As String = UCase(Trim(InputBox("New queue for call " & Trim(r.PROBNUM) & ":", "Change Queue", Trim(r.QUEUE))))
        If q <> "" And q <> Trim(r.QUEUE) Then ChangeCall(r, Val(r.PRBSEV), q, r.PRODUCT, r.CALSTS)
    End Sub

    Private Sub ChangeSeverityToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeSeverityToolStripMenuItem.Click
        Dim r As Data.CALLHISTRow = CurrentCall()
        If r Is Nothing Then Exit Sub
        ' The default shown is the current severity as a whole number. For example, "2.00" shows
        ' as 2, and entering 2 again makes no change.
        Dim s As String = InputBox("New severity for call " & Trim(r.PROBNUM) & ":", "Change Severity", CInt(Val(r.PRBSEV)))
        If IsNumeric(s) AndAlso Val(s) <> Val(r.PRBSEV) Then ChangeCall(r, Val(s), r.QUEUE, r.PRODUCT, r.CALSTS)
    End Sub

    Private Sub CloseCallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseCallToolStripMenuItem.Click
        Dim r As Data.CALLHISTRow = CurrentCall()
        If r Is Nothing Then Exit Sub
        Dim cc As New CloseCall
        ' Closing passes calsts "C", which ChangeCall also sends as the tracking status; every
        ' other change is logged as "U".
        If cc.ShowDialog() = DialogResult.OK Then ChangeCall(r, Val(r.PRBSEV), r.QUEUE, r.PRODUCT, "C")
    End Sub

    ''' <summary>
    ''' Writes the call back through CALLEDIT with the one value changed; CALLEDIT also logs the
    ''' change in CALLTRACK and stamps CALLHISTTS, so the refresh brings it in.
    ''' </summary>
    Private Sub ChangeCall(r As Data.CALLHISTRow, sev As Double, que As String, prod As String, calsts As String)
        Try
            ' Every value is taken from the copied row except the one being changed. The duration
            ' passed is 0.
            helper.UpdateCallRecords(CInt(r.PROBNUM), sev, Val(r("phnext").ToString), 0, r.CUSNUM, "", que, prod, r("caltyp").ToString, r.CUSNME, r.CUSCON, r.cusphn, r.ABSTRACT, calsts, gd.GetCurrentTime(), If(calsts = "C", "C", "U"), "", My.Settings.user, gd.getSCID(), "", Nothing, 0, r("status").ToString, r("task").ToString, r("menuopt").ToString, r("release").ToString, r("prog").ToString, Nothing, r.SCID, Nothing, Nothing, Nothing)
        Catch ex As Exception
            err.Trap(ex, "Change Call", False, Nothing, Nothing)
        End Try
        ' Runs even after a trapped error, so the grid shows whatever the server now holds.
        RefreshCalls()
    End Sub

    Private Sub SetDueDateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetDueDateToolStripMenuItem.Click
        SetCallDate("CH#EFB", "DueDate", "Set Due Date")
    End Sub

    Private Sub SetTargetDateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetTargetDateToolStripMenuItem.Click
        SetCallDate("CH#EFA", "TargetDate", "Set Target Date")
    End Sub

    ''' <summary>
    ''' CH#EFB holds the due date as YYYYMMDD and CH#EFA the target date as YYYYDDD, the forms
    ''' DecodeDate and Julian2Gregorian read.
    ''' </summary>
    Private Sub SetCallDate(field As String, column As String, title As String)
        Dim r As Data.CALLHISTRow = CurrentCall()
        If r Is Nothing Then Exit Sub
        ' The default is the column's current date, or today when the column is null.
        Dim s As String = InputBox("Date for call " & Trim(r.PROBNUM) & ":", title, If(IsDBNull(r(column)), Today, CDate(r(column))).ToShortDateString)
        If Not IsDate(s) Then Exit Sub
        Dim d As Date = CDate(s)
        Try
            Dim conn As New OleDbConnection(Parms.constr)
            conn.Open()
            helper.Uasetlibl(conn)
            ' field comes only from the two column names the menu handlers pass; both values go as
            ' parameters.
            Dim cmd As New OleDbCommand(String.Format("UPDATE CALLHIST SET {0} = ? WHERE PRBNBR = ?", field), conn)
            ' Example: 1 February becomes Year*1000+32 for CH#EFA and Year*10000+201 for CH#EFB.
            cmd.Parameters.Add("@" & field, OleDbType.Decimal).Value = If(field = "CH#EFA", d.Year * 1000 + d.DayOfYear, d.Year * 10000 + d.Month * 100 + d.Day)
            cmd.Parameters.Add("@PRBNBR", OleDbType.Decimal).Value = CInt(r.PROBNUM)
            cmd.ExecuteNonQuery()
            ' As LockCall does, CALLHISTTS is stamped so the refresh picks the call up.
            cmd = New OleDbCommand("UPDATE CALLHISTTS SET CHGTS = ?, LASTUSER = USER WHERE PRBNBR = ?", conn)
            cmd.Parameters.Add("@CHGTS", OleDbType.Char, 26).Value = gd.GetCurrentTime()
            cmd.Parameters.Add("@PRBNBR", OleDbType.Decimal).Value = CInt(r.PROBNUM)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            err.Trap(ex, title, False, Nothing, Nothing)
        End Try
        ' Runs after the Try, so a failed update still triggers a refresh.
        RefreshCalls()
    End Sub

    Private Sub HoldCallsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HoldCallsToolStripMenuItem.Click
        ' Holds the list as it is: no timed refresh until Hold Calls is clicked again.
        HoldCallsToolStripMenuItem.Checked = Not HoldCallsToolStripMenuItem.Checked
        TM1.Enabled = Not HoldCallsToolStripMenuItem.Checked
    End Sub

    Private Sub UnlockBusyCallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnlockBusyCallToolStripMenuItem.Click
        Dim r As Data.CALLHISTRow = CurrentCall()
        If r Is Nothing Then Exit Sub
        ' Releases the lock whoever holds it, so another user's open call becomes editable again.
        helper.UnLockCall(CInt(r.PROBNUM))
        RefreshCalls()
    End Sub

    Private Sub PrintCallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintCallToolStripMenuItem.Click
        Dim r As Data.CALLHISTRow = CurrentCall()
        If r Is Nothing Then Exit Sub
        Dim ps As New PrinterSelection
        ' Here the parts option is always offered; EditCall offers it only when the call has a
        ' parts list.
        ps.ShowParts = True
        ps.DefaultPrinter = New Printing.PrinterSettings().PrinterName
        If ps.ShowDialog() <> DialogResult.OK Then Exit Sub
        If ps.PrintPartsList Or ps.PrintTracking Then
            ' PrintCall3 prints the file PrintCall2 writes, then the parts list and the tracking.
            IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\files")
            helper.PrintCall2(CInt(r.PROBNUM), ps.PrintTracking)
            helper.PrintCall3(CInt(r.PROBNUM), ps.Printer, ps.Copies, ps.PrintPartsList, ps.PrintTracking)
        Else
            helper.PrintCall(CInt(r.PROBNUM), ps.Printer, ps.Copies)
        End If
    End Sub

    Private Sub PrintEvalInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintEvalInformationToolStripMenuItem.Click
        ' Every selected call, as the comma list PrintCallEvalNotes takes.
        problist = Nothing
        For Each row As DataGridViewRow In DataGridCalls.SelectedRows
            ' Builds a list such as "101,205" in SelectedRows order, which need not be the display
            ' order.
            problist = If(problist = Nothing, "", problist & ",") & Trim(row.Cells(0).Value)
        Next
        ' With no rows selected, the list stays empty and nothing is printed.
        If problist = Nothing Then Exit Sub
        Dim ps As New PrinterSelection
        ps.EvalPrint = True
        ps.DefaultPrinter = New Printing.PrinterSettings().PrinterName
        If ps.ShowDialog() = DialogResult.OK Then helper.PrintCallEvalNotes(problist, ps.Printer, ps.Copies, False)
    End Sub

#End Region

#Region "Release Document"

    ''' <summary>
    ''' Prints the queue's calls of the severity ("all" for every one) or product chosen in RLSDoc
    ''' on the saved CMS printer.
    ''' </summary>
    Private Sub PrintRlsDoc(type As Object, sev As Object, prod As Object)
        ' Reads Data1.CALLHIST directly, so the product filter and the grid's sort are not
        ' applied; rows print in table order.
        Try
            Dim doc As New Document
            Dim f As New Font("Courier New", 8, FontStyle.Regular)
            Dim fb As New Font("Courier New", 8, FontStyle.Bold)
            Dim sf As New StringFormat
            sRlsDoc = "Release Document - Queue " & queue
            If type = "Prod" Then sRlsDoc &= " - Product " & prod
            If type = "Sev" And sev <> "all" Then sRlsDoc &= " - Severity " & sev
            ' The title is one line, ended by newLine True; the 15-unit gap follows it.
            doc.Add(sRlsDoc, New Font("Courier New", 12, FontStyle.Bold), Brushes.Black, 25, fb.GetHeight, sf, True)
            doc.Add(15)
            ' Fixed x positions in a monospaced font. The Abstract column is last on each line and
            ' ends it.
            Dim cols() As Integer = {25, 80, 110, 250, 320}
            Dim heads() As String = {"Call#", "Sev", "Product", "Release", "Abstract"}
            For i As Integer = 0 To 4
                doc.Add(heads(i), fb, Brushes.Black, cols(i), fb.GetHeight, sf, i = 4)
            Next
            ' A rule from x 25 to 775 sits directly under the header line, because its y offset is
            ' 0.
            doc.Add(Pens.Gray, 25, 775, 0)
            For Each r As Data.CALLHISTRow In Data1.CALLHIST
                If type = "Prod" AndAlso Trim(r.PRODUCT) <> Trim(prod) Then Continue For
                If type = "Sev" AndAlso sev <> "all" AndAlso Val(r.PRBSEV) <> Val(sev) Then Continue For
                Dim vals() As String = {r.PROBNUM, CInt(Val(r.PRBSEV)), r.PRODUCT, r("release").ToString, r.ABSTRACT}
                For i As Integer = 0 To 4
                    doc.Add(Trim(vals(i)), f, Brushes.Black, cols(i), f.GetHeight, sf, i = 4)
                Next
            Next
            ' One portrait copy with no preview; a blank CMSPrinter leaves the default printer in
            ' place.
            doc.Print(1, False, My.Settings.CMSPrinter, False)
        Catch ex As Exception
            err.Trap(ex, "Print Release Document", False, Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
