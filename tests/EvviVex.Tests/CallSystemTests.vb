Imports System.Drawing
Imports System.Linq
Imports System.Threading
Imports EvviVex

' The queue window (CallSystem) and the forms it opens, against the stand-in servers. Modal dialogs
' are answered from a timer that runs inside their own message loop (Answer); any other dialog
' that comes up is closed and its caption and text are kept in seen.
Public Class CallSystemTests
    Implements IDisposable

    ''' <summary>
    ''' Settings are shared by every window in the process, so the constructor resets each value the
    ''' queue window reads and each test starts from the same values, whatever an earlier test
    ''' saved.
    ''' </summary>
    Private ReadOnly S As Global.EvviVex.My.MySettings = Global.EvviVex.My.MySettings.Default
    ''' <summary>
    ''' Answers queued by Answer are taken in order by Watch, one for each new modal form it finds;
    ''' when the queue is empty, a modal form is simply closed.
    ''' </summary>
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' One entry per modal form, in the order they appeared, as caption, colon, space and message
    ''' text; the Stats and Print tests compare against it.
    ''' </summary>
    Private ReadOnly seen As New List(Of String)
    ''' <summary>
    ''' Forms already answered, so a dialog still open on a later tick is not answered again and
    ''' does not use up the next queued answer.
    ''' </summary>
    Private ReadOnly handled As New List(Of Form)
    ''' <summary>
    ''' A WinForms timer ticks from whatever message loop is running on this thread, including the
    ''' loop ShowDialog starts, so it can reach a dialog while the test's click is still blocked
    ''' inside it.
    ''' </summary>
    Private ReadOnly watcher As New Windows.Forms.Timer With {.Interval = 200}
    ''' <summary>
    ''' An exception raised by an answer inside the dialog's loop is stored here instead of escaping
    ''' into that loop; Click rethrows it once PerformClick returns.
    ''' </summary>
    Private failure As Exception
    ''' <summary>
    ''' The window opened by Open; Pull, Calls and Cell all read it, so Open must run first in each
    ''' test.
    ''' </summary>
    Private cs As CallSystem

    Public Sub New()
        Stand.Ready()
        ' BackgroundWorker raises its completion event through the current SynchronizationContext;
        ' with a WinForms context, that event is posted to this thread and runs during WaitFor's
        ' DoEvents.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        AddHandler watcher.Tick, AddressOf Watch
        ' Started before any form opens, so the first dialog of a test is already watched.
        watcher.Start()
        With S
            ' The user value also keys the rows some tests check, such as the CMSNOTIFY
            ' subscription row whose CNQUEUE is that user.
            .othersystem = "as400.example" : .datalib = "A" : .user = "CMSUSER" : .cmsdtq = "CMSUSER" : .theme = "light"
            .hideColumns = "" : .WatchProds = "" : .custMonColor = "" : .ColumnWidths = "" : .CMSPrinter = ""
            .CallSysWidth = 0 : .CallSysHeight = 0 : .isBusy = False : .NotifyQueues = ""
        End With
        ' Tests change 510001's severity, queue, product, status and both date fields, so each run
        ' restores the call first; the abstract restored here is the text the print tests look
        ' for.
        Sql("UPDATE coadata.CALLHIST SET PRBSEV = 2, QUEUE = 'SUPPRT', MCHTYP = 'GL', CALSTS = 'P', FUPIND = '', `CH#EFA` = 0, `CH#EFB` = 0, CALINF = 'Trial balance out of balance after month end' WHERE PRBNBR = 510001")
        ' The Sort test moves 510004 into SUPPRT; it goes back to RLS, where the eval print test
        ' expects to find it.
        Sql("UPDATE coadata.CALLHIST SET QUEUE = 'RLS' WHERE PRBNBR = 510004")
        ' Clears every lock, notification subscription and monitored customer, and every
        ' announcement except the first, so the GA test sees one row and its new announcement gets
        ' EGID 2.
        Sql("DELETE FROM coadata.BUSYCALL")
        Sql("DELETE FROM coadata.CMSNOTIFY")
        Sql("DELETE FROM coadata.EDGEGA WHERE EGID > 1")
        Sql("DELETE FROM data.moncust")
        ' The local copy as DownloadCalls leaves it: the queues and every pending call.
        Sql("DELETE FROM data.queues")
        ' Rebuilds the local queue list from CMSQNAMES, mapping the IBM i column names to the
        ' local ones.
        Sql("INSERT INTO data.queues (QUEUE, QUEUETXT, QUEOWN, QUEALIAS, QUETYPE) SELECT QUEUE, QUETXT, QUEOWN, QUEALIAS, QTYPE FROM coadata.CMSQNAMES")
        Sql("DELETE FROM data.sprdata")
        ' The local support-staff table is copied the same way from CMSSUPID.
        Sql("INSERT INTO data.sprdata (ID, dept, tnum, priq, admin) SELECT SPRNME, `DEPT#`, SCID, PRIQUE, CSADMIN FROM coadata.CMSSUPID")
        Dim gd As New GetData
        ' The local call table is filled before any window opens, so Open only has to show it.
        gd.GetCallData()
        ' The refresh pulls only calls changed after updatets, so a test that bumps a call's CHGTS
        ' to NOW(6) makes it newer than this mark and gets it pulled.
        S.updatets = gd.MaxTimeStamp()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy, because disposing a form removes it from OpenForms while the loop
        ' runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        watcher.Dispose()
    End Sub

    Private Sub Watch(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' Only forms shown with ShowDialog are answered; modeless windows such as EditCall or
            ' GA stay open for the test to drive.
            If f.Modal AndAlso Not handled.Contains(f) Then
                handled.Add(f)
                ' msgbox_text is a private field of the form MessageBox shows, read by reflection;
                ' other forms have no such field, so they record an empty text, for example
                ' "Select a Printer: ".
                Dim msg = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' For the Stats box this records "Queue Stats: Queue SUPPRT: 1 calls", built from
                ' the caption "Queue Stats" and the message text.
                seen.Add(f.Text & ": " & If(msg Is Nothing, "", msg.GetValue(f)))
                Try
                    ' The answer runs inside the tick, that is inside the dialog's own loop, and
                    ' ends that loop by clicking a button or closing the form.
                    If answers.Count > 0 Then answers.Dequeue()(f) Else f.Close()
                Catch ex As Exception
                    failure = ex
                    ' Closing the form after a failed answer ends the dialog's loop, so the test's
                    ' click returns and Click can throw the stored exception.
                    f.Close()
                End Try
            End If
        Next
    End Sub

    Private Sub Answer(act As Action(Of Form))
        answers.Enqueue(act)
    End Sub

    ' Types into an InputBox, or clicks a button of a message box, by its text.
    Private Sub Answer(text As String)
        ' For an InputBox, the text is typed and OK is clicked; for a message box with no text
        ' box, the button whose caption matches the text is clicked, for example "Yes" when the GA
        ' test deletes.
        answers.Enqueue(Sub(f)
                            Dim tb = f.Controls.OfType(Of TextBox).FirstOrDefault
                            If tb IsNot Nothing Then tb.Text = text
                            ' Accelerator ampersands are removed before comparing captions; First
                            ' throws when no button matches, and Watch stores that exception for
                            ' Click.
                            f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = If(tb Is Nothing, text, "OK")).PerformClick()
                        End Sub)
    End Sub

    Private Sub Click(item As Object)
        ' The item is late-bound, so a ToolStripMenuItem and a Button are clicked the same way.
        item.PerformClick()
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Sub WaitFor(cond As Func(Of Boolean))
        ' Polls for up to 60 seconds, pumping messages so the worker's completion, timers and
        ' posted callbacks run; the final assertion fails the test if the condition never held.
        Dim t = Now.AddSeconds(60)
        While Not cond() And Now < t
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Assert.True(cond())
    End Sub

    Private Function Open(queue As String) As CallSystem
        cs = New CallSystem With {.QueueName = queue}
        cs.Show()
        ' The call count box is filled once the first load is done, and the worker must also be
        ' idle before the grid is read.
        WaitFor(Function() cs.TextBoxCalls.Text <> "")
        WaitFor(Function() Not cs.BackgroundWorker.IsBusy)
        Return cs
    End Function

    ' Waits out a refresh under way, then runs one more, so the grid shows what the IBM i holds.
    Private Sub Pull()
        ' The refresh button is clicked only after any running refresh ends, so this click starts
        ' a new pull.
        WaitFor(Function() Not cs.BackgroundWorker.IsBusy)
        cs.ButtonRefresh.PerformClick()
        WaitFor(Function() Not cs.BackgroundWorker.IsBusy)
    End Sub

    Private Function Calls() As String()
        ' The first column holds the call number, padded with blanks, hence the Trim.
        Return cs.DataGridCalls.Rows.Cast(Of DataGridViewRow).Select(Function(r) Trim(r.Cells(0).Value)).ToArray()
    End Function

    Private Function Cell(column As String) As String
        ' FormattedValue gives the text as shown, for example severity 1 shows as "1.00"; only the
        ' first row is read.
        Return Trim(cs.DataGridCalls.Rows(0).Cells(column).FormattedValue)
    End Function

    <Fact>
    Public Sub QueueView_ShowsTheQueueAndPullsChangesFromTheIbmI()
        Open("SUPPRT")
        Assert.Equal({"510001"}, Calls())
        Sql("UPDATE coadata.CALLHIST SET CALINF = 'Changed on the IBM i' WHERE PRBNBR = 510001")
        ' The change alone is not pulled; the call's timestamp must also pass updatets.
        Sql("UPDATE coadata.CALLHISTTS SET CHGTS = NOW(6) WHERE PRBNBR = 510001")
        Pull()
        Assert.Equal("Changed on the IBM i", Cell("ABSTRACTDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub QueueList_SwitchesQueues_AndNewCallsShowTheirCallBackMinutes()
        Open("SUPPRT")
        ' Setting the queue combo's value reloads the grid for that queue, and NEWCLS holds only
        ' 510003.
        cs.ComboQueue.SelectedValue = "NEWCLS"
        Assert.Equal({"510003"}, Calls())
        Dim lstupdt As Date = Sql("SELECT LstUpdt FROM data.callhist WHERE PROBNUM = '510003'")
        ' The window and the test each count whole minutes since LstUpdt; the range allows one
        ' less, for when a minute boundary passes between the two counts.
        Assert.InRange(CLng(Cell("idleTime")), DateDiff(DateInterval.Minute, lstupdt, Now) - 1, DateDiff(DateInterval.Minute, lstupdt, Now))
    End Sub

    <Fact>
    Public Sub WindowSizeAndColumnWidths_FollowTheSettings_AndClosingSavesThem()
        S.CallSysWidth = 900 : S.CallSysHeight = 500
        ' Widths come from a fresh window's defaults plus 5 each, so the 113 checked below is that
        ' column's default plus 5.
        S.ColumnWidths = String.Join(",", New CallSystem().DataGridCalls.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Width + 5))
        Open("SUPPRT")
        Assert.Equal(New Size(900, 500), cs.Size)
        Assert.Equal(113, cs.DataGridCalls.Columns("CUSCONDataGridViewTextBoxColumn").Width)
        cs.DataGridCalls.Columns(0).Width = 99
        cs.Size = New Size(800, 450)
        S.isBusy = True
        ' Closing saves the size and the column widths and clears isBusy; the 155 expected second
        ' comes from a default width of 150 plus 5, while the first column was set to 99.
        cs.Close()
        Assert.Equal(800, S.CallSysWidth)
        Assert.StartsWith("99,155,", S.ColumnWidths)
        Assert.False(S.isBusy)
    End Sub

    <Fact>
    Public Sub MonitoredCustomers_AreShownInTheirColour()
        S.custMonColor = "Yellow"
        ' Monitors customer 10001 for the configured user; the one SUPPRT row must then take the
        ' set colour.
        Sql("INSERT INTO data.moncust VALUES ('CMSUSER', 10001)")
        Open("SUPPRT")
        Assert.Equal("Yellow", cs.DataGridCalls.Rows(0).DefaultCellStyle.BackColor.Name)
    End Sub

    <Fact>
    Public Sub OtherFilters_FillTheGridThroughTheQueueQueries()
        Open("SUPPRT")
        ' Each filter reloads the grid from its own query: by support ID, none match; by severity,
        ' 510001 stays; by both, none match; a reset brings back the queue.
        Click(cs.FilterSCIDToolStripMenuItem1)
        Assert.Empty(Calls())
        Click(cs.FilterSevToolStripMenuItem1)
        Assert.Equal({"510001"}, Calls())
        Click(cs.FilterSCIDSevToolStripMenuItem1)
        Assert.Empty(Calls())
        Click(cs.ResetFilterToolStripMenuItem1)
        Assert.Equal({"510001"}, Calls())
    End Sub

    <Fact>
    Public Sub FilterCallTypes_SavesTheProducts_AndTheGridKeepsOnlyThose()
        S.WatchProds = "GL"
        Open("SUPPRT")
        Assert.Equal({"510001"}, Calls())
        Answer(Sub(f)
                   Dim fc As FilterCalls = f
                   ' The dialog opens with the saved products checked; Reset clears them, and
                   ' choosing only Grain saves "GRAIN", which leaves GL call 510001 out of the
                   ' grid.
                   Assert.True(fc.CheckGL.Checked)
                   fc.ButtonReset.PerformClick()
                   Assert.False(fc.CheckGL.Checked)
                   fc.CheckGrain.Checked = True
                   fc.OK_Button.PerformClick()
               End Sub)
        Click(cs.CallTypesToolStripMenuItem)
        Assert.Equal("GRAIN", S.WatchProds)
        Assert.Empty(Calls())
    End Sub

    <Fact>
    Public Sub HideColumns_HidesTheColumnsItSaves()
        Open("SUPPRT")
        Answer(Sub(f)
                   ' Unchecking a box saves that column's name in hideColumns; the queue column is
                   ' also expected hidden even though it is not in the saved list.
                   CType(f, HideColumns).CheckSCID.Checked = False
                   CType(f, HideColumns).ButtonOK.PerformClick()
               End Sub)
        Click(cs.ButtonHideColumns)
        Assert.Equal("SCIDDataGridViewTextBoxColumn", S.hideColumns)
        Assert.False(cs.DataGridCalls.Columns("SCIDDataGridViewTextBoxColumn").Visible)
        Assert.True(cs.DataGridCalls.Columns("CUSCONDataGridViewTextBoxColumn").Visible)
        Assert.False(cs.DataGridCalls.Columns("QUEUEDataGridViewTextBoxColumn").Visible)
    End Sub

    <Fact>
    Public Sub Search_BringsInAClosedCallAndSelectsIt()
        Open("SUPPRT")
        ' The InputBox is answered with a closed call's number; the search copies it into the
        ' local table with status C and makes it the current row.
        Answer("510005")
        Click(cs.ButtonSearch)
        Assert.Equal("510005", Trim(cs.DataGridCalls.CurrentRow.Cells(0).Value))
        Assert.Equal("C", Sql("SELECT CALSTS FROM data.callhist WHERE PROBNUM = '510005'"))
    End Sub

    <Fact>
    Public Sub Sort_PutsTheQueueBackInSeverityOrder()
        Sql("UPDATE coadata.CALLHIST SET QUEUE = 'SUPPRT' WHERE PRBNBR = 510004")
        ' The timestamp bump makes the Pull below bring 510004 into the SUPPRT grid.
        Sql("UPDATE coadata.CALLHISTTS SET CHGTS = NOW(6) WHERE PRBNBR = 510004")
        Open("SUPPRT")
        Pull()
        ' A descending sort by call number reverses the order; the Sort button then restores
        ' 510001 ahead of 510004, in severity order.
        cs.DataGridCalls.Sort(cs.DataGridCalls.Columns(0), ComponentModel.ListSortDirection.Descending)
        Assert.Equal({"510004", "510001"}, Calls())
        Click(cs.ButtonSort)
        Assert.Equal({"510001", "510004"}, Calls())
    End Sub

    <Fact>
    Public Sub Stats_ShowsTheQueueCallCount()
        Open("SUPPRT")
        Click(cs.ButtonStats)
        Assert.Equal("Queue Stats: Queue SUPPRT: 1 calls", seen.Last)
    End Sub

    <Fact>
    Public Sub ChangeSeverity_WritesThroughCallEditAndShowsAfterTheRefresh()
        Open("SUPPRT")
        ' The timed refresh fills the table again while the box is open.
        Answer(Sub(f)
                   ' Invokes the protected OnTick by reflection, so TM1's Tick handlers run now,
                   ' while the input box is open, and refill the table under it.
                   cs.TM1.GetType.GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cs.TM1, {EventArgs.Empty})
                   WaitFor(Function() Not cs.BackgroundWorker.IsBusy)
                   f.Controls.OfType(Of TextBox).First.Text = "1"
                   ' The new severity is typed only after that refresh, so the test shows the
                   ' change still reaches call 510001.
                   f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
               End Sub)
        Click(cs.ChangeSeverityToolStripMenuItem)
        Pull()
        Assert.Equal(1D, CDec(Sql("SELECT PRBSEV FROM coadata.CALLHIST WHERE PRBNBR = 510001")))
        ' The newest tracking row, with the highest TCOUNT, records the change with status U.
        Assert.Equal("U", Sql("SELECT TRKSTS FROM coadata.CALLTRACK WHERE PRBNBR = 510001 ORDER BY TCOUNT DESC LIMIT 1"))
        Assert.Equal("1.00", Cell("PRBSEVDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub ChangeProductAndQueue_WriteThroughCallEdit_AndTheCallLeavesTheQueue()
        Open("SUPPRT")
        ' The product is changed first, while the call is still in SUPPRT and its grid cell can be
        ' read; the queue change then moves it out of the grid.
        Answer("AP")
        Click(cs.ChangeProductToolStripMenuItem)
        Pull()
        Assert.Equal("AP", Cell("PRODUCTDataGridViewTextBoxColumn"))
        Answer("PROG")
        Click(cs.ChangeQueueToolStripMenuItem)
        Pull()
        Assert.Equal("AP", Sql("SELECT MCHTYP FROM coadata.CALLHIST WHERE PRBNBR = 510001"))
        Assert.Equal("PROG", Sql("SELECT QUEUE FROM coadata.CALLHIST WHERE PRBNBR = 510001"))
        Assert.Empty(Calls())
    End Sub

    <Fact>
    Public Sub CloseCall_AsksFirst_ThenClosesTheCall()
        Open("SUPPRT")
        ' Cancelling must leave the status pending; only OK closes the call, which then leaves the
        ' queue after the pull.
        Answer(Sub(f) CType(f, CloseCall).Cancel_Button.PerformClick())
        Click(cs.CloseCallToolStripMenuItem)
        Assert.Equal("P", Sql("SELECT CALSTS FROM coadata.CALLHIST WHERE PRBNBR = 510001"))
        Answer(Sub(f) CType(f, CloseCall).OK_Button.PerformClick())
        Click(cs.CloseCallToolStripMenuItem)
        Pull()
        Assert.Equal("C", Sql("SELECT CALSTS FROM coadata.CALLHIST WHERE PRBNBR = 510001"))
        Assert.Empty(Calls())
    End Sub

    <Fact>
    Public Sub DueAndTargetDates_AreWrittenAsCyymmddAndCyyddd()
        Open("SUPPRT")
        ' The date is typed in the current culture's short form, as a user would type it.
        Answer(New Date(2025, 1, 20).ToShortDateString)
        Click(cs.SetDueDateToolStripMenuItem)
        Pull()
        Answer(New Date(2025, 2, 3).ToShortDateString)
        Click(cs.SetTargetDateToolStripMenuItem)
        Pull()
        ' The due date is stored as the plain number 20250120.
        Assert.Equal(20250120D, CDec(Sql("SELECT `CH#EFB` FROM coadata.CALLHIST WHERE PRBNBR = 510001")))
        ' The target date is stored in day-of-year form: 31 days of January plus 3 makes day 34,
        ' so the number ends in 034.
        Assert.Equal(2025034D, CDec(Sql("SELECT `CH#EFA` FROM coadata.CALLHIST WHERE PRBNBR = 510001")))
        ' The grid turns both stored numbers back into dates.
        Assert.Equal(New Date(2025, 1, 20), cs.DataGridCalls.Rows(0).Cells("DueDate").Value)
        Assert.Equal(New Date(2025, 2, 3), cs.DataGridCalls.Rows(0).Cells("TargetDate").Value)
    End Sub

    <Fact>
    Public Sub HoldCalls_StopsTheTimedRefreshUntilClickedAgain()
        Open("SUPPRT")
        ' Each click flips TM1, so two clicks restore the timed refresh.
        Click(cs.HoldCallsToolStripMenuItem)
        Assert.False(cs.TM1.Enabled)
        Click(cs.HoldCallsToolStripMenuItem)
        Assert.True(cs.TM1.Enabled)
    End Sub

    <Fact>
    Public Sub UnlockBusyCall_ClearsTheLock()
        helper.LockCall(510001)
        Open("SUPPRT")
        Pull()
        ' After the lock and a pull, the grid's fupind column shows B; unlocking deletes every
        ' BUSYCALL row the test made and clears the mark.
        Assert.Equal("B", Cell("fupind"))
        Click(cs.UnlockBusyCallToolStripMenuItem)
        Pull()
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM coadata.BUSYCALL")))
        Assert.Equal("", Cell("fupind"))
    End Sub

    ' The stand-in printer PDF, picked from PrinterSelection's list.
    Private Sub PickPrinter(f As Form)
        Dim ps As PrinterSelection = f
        ' The printer is picked by its list text, and one copy is asked for.
        ps.ComboPrinter.SelectedItem = "PDF"
        ps.TextCopies.Text = "1"
        ps.ButtonPrint.PerformClick()
    End Sub

    <Fact>
    Public Sub PrintCall_GoesFromPrinterSelectionToThePrinter()
        ' A comment line typed with a leading space and one long word: it prints cut at 95 characters.
        Sql("DELETE FROM coadata.CALLCOMMENT WHERE PRBNBR = 510001 AND SEQ = 3; INSERT INTO coadata.CALLCOMMENT (PRBNBR, SEQ, USRID, CMMNT) VALUES (510001, 3, 'JSMITH', CONCAT(' ', REPEAT('x', 100), '\nChecked.'))")
        Open("SUPPRT")
        Answer(AddressOf PickPrinter)
        Dim lines = Printed(Sub() Click(cs.PrintCallToolStripMenuItem))
        ' Exactly one dialog, the printer selection, may appear during the print.
        Assert.Equal({"Select a Printer: "}, seen)
        Assert.Contains(New String("x"c, 93), lines)
        Assert.Contains(lines, Function(l) l.StartsWith("Call#:") And l.EndsWith(" 510001"))
        Assert.Contains(lines, Function(l) l.StartsWith("Abstract ") And l.EndsWith(" Trial balance out of balance after month end"))
        ' Each comment line on a line of its own, the one below the other.
        Dim c = Array.FindIndex(lines, Function(l) l.StartsWith("Customer reports the trial balance is"))
        ' The three lines after the first comment line must follow in this order, each on a line
        ' of its own.
        Assert.Equal({"Asked for the journal register.", "CMSUSER    - 12/10/2024 09:30:00", "Found an unposted batch; walking the customer through posting it."}, lines.Skip(c + 1).Take(3))
        ' The whole page prints: the right-hand column too.
        Assert.Contains(lines, Function(l) l.Contains("Menu-Option") And l.Contains("GL20"))
        Assert.Contains(lines, Function(l) l.Contains("Project Status") And l.Contains("RESEARCH"))
        ' With the parts list, the call goes through the text file PrintCall2 writes; its comment lines stand one below the other.
        Answer(Sub(f)
                   CType(f, PrinterSelection).CheckPrintParts.Checked = True
                   PickPrinter(f)
               End Sub)
        lines = Printed(Sub() Click(cs.PrintCallToolStripMenuItem))
        ' Comment seq 3 is removed once both prints are done, so later tests see the call's usual
        ' comments.
        Sql("DELETE FROM coadata.CALLCOMMENT WHERE PRBNBR = 510001 AND SEQ = 3")
        Assert.Contains(New String("x"c, 88), lines)
        c = Array.FindIndex(lines, Function(l) l.StartsWith("Asked for the journal register."))
        Assert.StartsWith("Customer reports the trial balance", lines(c - 1))
        Assert.StartsWith("CMSUSER", lines(c + 1))
    End Sub

    <Fact>
    Public Sub PrintEvalInformation_PrintsTheSelectedCalls()
        Open("RLS")
        ' The RLS queue holds call 510004, so the eval printout names that call.
        Answer(AddressOf PickPrinter)
        Dim lines = Printed(Sub() Click(cs.PrintEvalInformationToolStripMenuItem))
        Assert.Equal({"Select a Printer: "}, seen)
        Assert.Contains("Eval Details for Call 510004", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("Abstract:") And l.EndsWith(" Add aging columns to the customer query"))
        Assert.Contains("Add 30/60/90 day aging to the customer query", lines)
    End Sub

    <Fact>
    Public Sub ReleaseDocument_PrintsTheChosenCalls()
        Open("SUPPRT")
        Answer(Sub(f)
                   ' Checking All picks every call in the queue for the release document.
                   CType(f, RLSDoc).CheckAll.Checked = True
                   CType(f, RLSDoc).OK_Button.PerformClick()
               End Sub)
        Dim lines = Printed(Sub() Click(cs.ButtonPrintRls))
        Assert.Contains("Release Document - Queue SUPPRT", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("510001 ") And l.EndsWith(" Trial balance out of balance after month end"))
    End Sub

    <Fact>
    Public Sub DoubleClick_OpensTheCallInEditCall()
        Open("SUPPRT")
        ' Invokes the protected OnCellDoubleClick by reflection for row 0, column 0, raising
        ' CellDoubleClick the way a real double-click does.
        cs.DataGridCalls.GetType.GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cs.DataGridCalls, {New DataGridViewCellEventArgs(0, 0)})
        WaitFor(Function() Application.OpenForms.OfType(Of EditCall).Any)
        ' The edit window is modeless, so the test waits for it to open and then checks which call
        ' it holds.
        Assert.Equal(510001, Application.OpenForms.OfType(Of EditCall).First.prbnbr)
    End Sub

    <Fact>
    Public Sub ApprovePulse_OpensThePendingPosts()
        Open("SUPPRT")
        Click(cs.ButtonApprovePulse)
        WaitFor(Function() Application.OpenForms.OfType(Of PULSEvalidation).Any)
        ' One pending post is expected in the validation list.
        Assert.Equal(1, Application.OpenForms.OfType(Of PULSEvalidation).First.DataGridNotifications.Rows.Count)
    End Sub

    <Fact>
    Public Sub GA_ListsAddsChangesSwitchesOffAndDeletesAnnouncements()
        Open("SUPPRT")
        Click(cs.ButtonGA)
        ' The announcement window opens modeless, so it is taken from OpenForms; the constructor
        ' left one announcement.
        Dim g As GA = Application.OpenForms.OfType(Of GA).First
        Assert.Equal(1, g.GridGA.Rows.Count)
        Click(g.ButtonNew)
        g.TextBody.Text = "Scheduled maintenance"
        ' The first save inserts EGID 2; the second updates that same row instead of adding
        ' another.
        Click(g.ButtonSave)
        g.TextBody.Text = "Scheduled maintenance moved"
        Click(g.ButtonSave)
        Assert.Equal("Scheduled maintenance moved", Sql("SELECT EGBODY FROM coadata.EDGEGA WHERE EGID = 2"))
        ' The status button switches the new announcement off, storing 0.
        Click(g.ButtonStatus)
        Assert.Equal(0L, CLng(Sql("SELECT EGACTIVE FROM coadata.EDGEGA WHERE EGID = 2")))
        ' The delete confirmation is answered Yes.
        Answer("Yes")
        Click(g.ButtonDelete)
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM coadata.EDGEGA WHERE EGID = 2")))
    End Sub

    <Fact>
    Public Sub CheckMessages_SavesTheQueueSubscriptions()
        Open("SUPPRT")
        Answer(Sub(f)
                   Dim cm As CallMessages = f
                   ' The grid row for queue PROG is found by its trimmed name, and its second cell
                   ' is the subscribe checkbox.
                   cm.DataGridNotify.Rows.Cast(Of DataGridViewRow).First(Function(r) Trim(r.Cells(0).Value) = "PROG").Cells(1).Value = True
                   cm.ButtonOK.PerformClick()
               End Sub)
        Click(cs.ButtonNotifications)
        Assert.Equal("PROG", S.NotifyQueues)
        ' The subscription row is keyed by CNPROB 0 and by the user as CNQUEUE.
        Assert.Equal("PROG", Sql("SELECT CNPRBQ FROM coadata.CMSNOTIFY WHERE CNPROB = 0 AND CNQUEUE = 'CMSUSER'"))
    End Sub

    <Fact>
    Public Sub NewQueue_OpensAnotherQueueWindowInTheMainWindow()
        Open("PROG")
        Click(cs.ButtonNewQueue)
        ' The project's default MainCMS instance is the window the new queue window is added to,
        ' as its single CallSystem child.
        Dim m As MainCMS = Global.EvviVex.My.MyProject.Forms.MainCMS
        Assert.Single(m.MdiChildren.OfType(Of CallSystem))
        ' The main window is not covered by the test's own cleanup unless still in OpenForms, so
        ' it is disposed here.
        m.Dispose()
    End Sub

End Class
