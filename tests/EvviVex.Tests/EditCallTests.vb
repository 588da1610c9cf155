Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

' EditCall's jobs, driven through its controls against the stand-ins, on copies (9902xx) of the sample calls.
' Modal dialogs are answered by a WinForms timer that ticks inside the dialog's own message loop.
Public Class EditCallTests
    Private ReadOnly S As EvviVex.My.MySettings = EvviVex.My.MySettings.Default
    ''' <summary>
    ''' Shared, because the message box answer built in the Shared AnswerMessage writes it.
    ''' </summary>
    Private Shared said As String

    Public Sub New()
        Stand.Ready()
    End Sub

    ' A copy of a sample call (header, tracking, comments) under a new number.
    Private Shared Sub CopyCall(from As Integer, nbr As Integer)
        For Each t As String In {"callhist", "calltrack", "callcomment", "callcmnt"}
            ' Each table is copied through a temporary table: the call's rows are selected into
            ' it, renumbered, and inserted back under the new number.
            Sql($"create temporary table t select * from {t} where prbnbr = {from}; update t set prbnbr = {nbr}; insert into {t} select * from t; drop temporary table t")
        Next
    End Sub

    Private Shared Sub DropCall(nbr As Integer)
        ' Each entry is a table name and its call-number column, split on the space; qualified
        ' names reach other schemas, and the local data tables are cleared too.
        For Each t As String In {"callhist prbnbr", "calltrack prbnbr", "callcomment prbnbr", "callcmnt prbnbr", "callhistts prbnbr", "busycall prbnbr",
                                 "cmsdocs cdprob", "instcdtl prbnbr", "cmsevalcls ecprob", "cmststpln prbnbr", "msgbpost mbpost",
                                 "ptflib.ptfobj aptfcalid", "ptflib.ptfprom prcalid", "data.callhist probnum", "data.comments prbnbr", "data.calltrack prbnbr"}
            Dim w = t.Split(" "c)
            ' The number is quoted, so the same statement serves the character columns, such as
            ' probnum, and the numeric ones.
            Sql($"delete from {w(0)} where {w(1)} = '{nbr}'")
        Next
    End Sub

    ' Closes the next message box, keeping its text in said.
    Private Shared Sub AnswerMessage()
        ' The message box form is matched by its type name, and its private msgbox_text field is
        ' read by reflection before it is closed.
        Answer(Function(f) f.GetType().Name = "MessageBoxForm",
               Sub(f)
                   said = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                   f.Close()
               End Sub)
    End Sub

    ' Picks a list entry by its shown text, as a user does; the local lists are padded with blanks.
    Private Shared Sub Pick(c As ComboBox, text As String)
        ' FindString returns the first item that starts with the text, ignoring case, or -1, which
        ' clears the selection.
        c.SelectedIndex = c.FindString(text)
    End Sub

    Private Shared Function Open(nbr As Integer) As EvviVex.EditCall
        Dim f As New EvviVex.EditCall With {.prbnbr = nbr}
        ' Shown modeless, so the edit window loads, and locks, the call as it does for a user.
        f.Show()
        Return f
    End Function

    <Fact>
    Sub Create_call_for_a_new_customer_refuses_an_empty_abstract_then_saves_the_next_number_through_CALLEDIT()
        ' The number the new call must get is one past the last one recorded in the next-number
        ' table.
        Dim nbr As Integer = CInt(Sql("select lastnbr from ucmsv8.cmsnxtnbr")) + 1
        Try
            Dim f As New EvviVex.EditCall With {.isnewcall = True, .callerid = "Create Call"}
            f.Show()
            Assert.Equal(nbr, f.prbnbr)
            Assert.Equal("Create Call " & nbr, f.Text)
            ' The new customer button hands out a new customer number.
            f.ButtonNewCustomer.PerformClick()
            Assert.Equal("17851", f.LabelCusnum.Text)
            f.ComboCustomer.Text = "NORTH FIELD COOP"
            f.ComboContact.Text = "JIM WEST"
            f.TextPhone.Text = "5557778888"
            Pick(f.ComboProduct, "Energy Dispatch")
            Pick(f.ComboCallType, "Problem")
            Pick(f.ComboSeverity, "2")
            Pick(f.ComboQueue, "NEWCLS")
            f.TextComment.Text = "Tickets print twice since the update."
            ' The message box is answered before the save: an empty abstract is refused and
            ' nothing is written.
            AnswerMessage()
            f.ButtonSave.PerformClick()
            Assert.Equal("Abstract required", said)
            Assert.Equal(0L, Sql("select count(*) from callhist where prbnbr = " & nbr))
            f.TextAbstract.Text = "Dispatch tickets print twice"
            ' The second save writes the call and disposes the window.
            f.ButtonSave.PerformClick()
            Assert.True(f.IsDisposed)
            Assert.Equal("17851|NORTH FIELD COOP|JIM WEST|5557778888|ENERGY|PR|NEWCLS|Dispatch tickets print twice|P|2",
                         Sql("select concat_ws('|', trim(cusnum), cusnme, cuscon, cusphn, mchtyp, caltyp, queue, calinf, calsts, round(prbsev)) from callhist where prbnbr = " & nbr))
            Assert.Equal("O|CMSUSER|SUP", Sql("select concat_ws('|', trksts, sprnme, `dept#`) from calltrack where prbnbr = " & nbr))
            Assert.Equal("Tickets print twice since the update.", Sql("select cmmnt from callcomment where prbnbr = " & nbr))
            ' The new call also lands in the local copy with status P.
            Assert.Equal("P", Sql($"select calsts from callhist where probnum = '{nbr}'", "data"))
        Finally
            DropCall(nbr)
        End Try
    End Sub

    <Fact>
    Sub Open_call_locks_and_loads_it_and_an_unchanged_save_logs_time_and_unlocks()
        CopyCall(510002, 990202)
        ' With commentReverseSort on, the comments box must start with the "Fix in GRSETRPT"
        ' comment; the setting is reset in Finally.
        S.commentReverseSort = True
        Try
            Dim f = Open(990202)
            ' Opening marks the call B and records the configured user in BUSYCALL.
            Assert.Equal("B", Sql("select fupind from callhist where prbnbr = 990202"))
            Assert.Equal("CMSUSER", Sql("select `user` from busycall where prbnbr = '990202'"))
            Assert.Equal("HILLSIDE GRAIN LLC|TOM REED|Grain Accounting|PROG|In programming|3", String.Join("|", (From c In {f.ComboCustomer, f.ComboContact, f.ComboProduct, f.ComboQueue, f.ComboStatus, f.ComboSeverity} Select c.Text.Trim)))
            Assert.StartsWith("Fix in GRSETRPT", f.TextComments.Text)
            ' A save with no changes still asks for time; confirming TimeTrack writes a tracking
            ' row with status H, removes the lock and clears the mark.
            Answer(Of EvviVex.TimeTrack)(Sub(t) t.OK_Button.PerformClick())
            f.ButtonSave.PerformClick()
            Assert.True(f.IsDisposed)
            Assert.Equal("H", Sql("select trksts from calltrack where prbnbr = 990202 order by tcount desc limit 1"))
            Assert.Equal(0L, Sql("select count(*) from busycall where prbnbr = '990202'"))
            Assert.Equal("", Sql("select trim(fupind) from callhist where prbnbr = 990202"))
        Finally
            S.commentReverseSort = False
            DropCall(990202)
        End Try
    End Sub

    <Fact>
    Sub Call_held_by_another_user_opens_for_time_only_and_keeps_their_lock()
        CopyCall(510001, 990201)
        Try
            ' The lock already held by another user makes the window ask through BusyCall and open
            ' with the call panel disabled.
            Sql("insert into busycall (prbnbr, `user`) values ('990201', 'JSMITH')")
            Dim asked As String = Nothing
            Answer(Of EvviVex.BusyCall)(Sub(b)
                                            asked = b.LabelUser.Text
                                            b.OK_Button.PerformClick()
                                        End Sub)
            Dim f = Open(990201)
            Assert.Equal("Call is being updated by JSMITH", asked.TrimEnd)
            Assert.False(f.PanelCall.Enabled)
            f.TextComment.Text = "Called back while JSMITH had it."
            ' A time-only save still writes tracking with status H, but leaves the other user's
            ' lock in place.
            f.ButtonSave.PerformClick()
            Assert.Equal("H", Sql("select trksts from calltrack where prbnbr = 990201 order by tcount desc limit 1"))
            Assert.Equal("JSMITH", Sql("select `user` from busycall where prbnbr = '990201'"))
        Finally
            DropCall(990201)
        End Try
    End Sub

    <Fact>
    Sub Closed_call_is_left_alone_when_declined_and_reopened_when_accepted()
        CopyCall(510005, 990205)
        Try
            ' Declining the ClosedCall prompt disposes the window and copies nothing to the local
            ' tables.
            Answer(Of EvviVex.ClosedCall)(Sub(c) c.Cancel_Button.PerformClick())
            Assert.True(Open(990205).IsDisposed)
            Assert.Equal(0L, Sql("select count(*) from callhist where probnum = '990205'", "data"))
            Answer(Of EvviVex.ClosedCall)(Sub(c) c.OK_Button.PerformClick())
            ' Accepting reopens the call and loads its comment locally; saving leaves the call
            ' pending again.
            Dim f = Open(990205)
            Assert.Equal(1L, Sql("select count(*) from comments where prbnbr = '990205'", "data"))
            f.TextComment.Text = "Clerk locked out again."
            f.ButtonSave.PerformClick()
            Assert.Equal("P", Sql("select calsts from callhist where prbnbr = 990205"))
        Finally
            DropCall(990205)
        End Try
    End Sub

    <Fact>
    Sub Close_call_asks_first_closes_it_and_keeps_the_window_size()
        CopyCall(510003, 990203)
        Try
            Dim f = Open(990203)
            ' The size set here must be what closing the call stores in the settings;
            ' CallEditWidth is reset to 0 in Finally.
            f.Size = New Drawing.Size(900, 650)
            Answer(Of EvviVex.CloseCall)(Sub(c) c.OK_Button.PerformClick())
            f.ButtonCloseCall.PerformClick()
            ' The join takes the tracking row whose TCOUNT equals the header's TRKCNT, the latest
            ' one; both the call and that row must be closed.
            Assert.Equal("C|C", Sql("select concat(h.calsts, '|', t.trksts) from callhist h join calltrack t on t.prbnbr = h.prbnbr and t.tcount = h.trkcnt where h.prbnbr = 990203"))
            Assert.Equal(0L, Sql("select count(*) from callhist where probnum = '990203'", "data"))
            Assert.Equal(0L, Sql("select count(*) from busycall where prbnbr = '990203'"))
            Assert.Equal({900, 650}, {S.CallEditWidth, S.CallEditHeight})
        Finally
            S.CallEditWidth = 0
            DropCall(990203)
        End Try
    End Sub

    <Fact>
    Sub Customer_tab_shows_and_saves_customer_and_contact_and_a_new_customer_moves_the_call()
        ' The customer's system field is kept so Finally can restore it after the save below.
        Dim keep = Sql("select csdsc3 from u4cstmr where cscno = 10001")
        CopyCall(510001, 990211)
        Try
            ' A document row tied to the call under customer 10001 must move to the new customer
            ' when the call does.
            Sql("insert into cmsdocs (cdcno, cdseq, cdprob, cdfname, cdfile, cdsize) values (10001, 1, 990211, 'a.txt', 'a', 1)")
            Dim f = Open(990211)
            f.TabControl1.SelectedTab = f.TabCustomer
            Assert.Equal("CMU|A|(555) 123-4567|81", String.Join("|", f.TextSupID.Text, f.TextLibrary.Text, f.TextCustPhone.Text, f.TextVersion.Text))
            Assert.Equal("https://eagv.example/prairievalley", f.LinkLabel1.Text)
            Assert.Equal("Credit Limit: 50000", f.LabelCredit.Text)
            Assert.Equal("30: 1250  60: 800  90: 0  120: 300  Over 120: 75.5  Balance: 2425.5", f.LabelBalances.Text)
            Assert.Equal("anna.berg@prairievalley.example", f.TextEmail.Text)
            f.TextSystem.Text = "PRAIRIE2.EXAMPLE"
            f.TextCustPhone.Text = "(555) 123-0000"
            f.ButtonSaveCustomer.PerformClick()
            ' The saved phone is stored as bare digits, without the brackets shown.
            Assert.Equal("PRAIRIE2.EXAMPLE|5551230000", Sql("select concat(csdsc3, '|', csphon) from u4cstmr where cscno = 10001"))
            f.TextLocation.Text = "NEW SHOP"
            f.ButtonSaveContact.PerformClick()
            Assert.Equal("5551234567", Sql("select cmphon from cmscontact where cmcno = 10001 and cmcty = 'NEW SHOP'"))

            ' Switching customers is done by the combo's value, given as a Decimal.
            f.ComboCustomer.SelectedValue = 17850D
            Assert.Equal("Call the manager before any data fix", f.LabelSpecial.Text)
            f.TabControl1.SelectedTab = f.TabCall
            ' Leaving the customer tab and coming back shows the newly picked customer's ETA text.
            f.TabControl1.SelectedTab = f.TabCustomer
            Assert.Equal("ETA_GGC   eta-ggc-pw", f.TextETA.Text.Trim)
            Pick(f.ComboContact, "LISA PARK")
            Assert.Equal("5554445555", f.TextPhone.Text)
            f.ButtonSave.PerformClick()
            ' Saving moves the header and its document row to the new customer.
            Assert.Equal("17850|GREEN GATE COOPERATIVE|LISA PARK|17850", Sql("select concat_ws('|', trim(h.cusnum), h.cusnme, h.cuscon, d.cdcno) from callhist h join cmsdocs d on d.cdprob = h.prbnbr where h.prbnbr = 990211"))
        Finally
            ' Restores the customer row and drops the added contact whatever the outcome.
            Sql($"update u4cstmr set csdsc3 = '{keep}', csphon = 5551234567 where cscno = 10001; delete from cmscontact where cmcty = 'NEW SHOP'")
            DropCall(990211)
        End Try
    End Sub

    <Fact>
    Sub Eval_tab_loads_and_saves_eval_instance_detail_and_test_plan()
        CopyCall(510001, 990221)
        Try
            ' The instance details are copied from 510001, since CopyCall does not copy that
            ' table.
            Sql("insert into instcdtl select 990221, ifield, idata from instcdtl where prbnbr = 510001")
            Dim f = Open(990221)
            f.TabControl1.SelectedTab = f.TabEval
            ' The grid's blank new-entry row is skipped.
            Assert.Equal("os=V7R4|release=V8R1", String.Join("|", f.DataGridInstance.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "=" & r.Cells(1).Value)))
            Assert.Equal("Seen after month end close", f.TextInstComment.Text)
            f.TextEvalDesc.Text = "Warn before closing with unposted batches"
            f.ComboBenefit.Text = "Yes"
            f.ComboCustom.Text = "No"
            f.RadioFix.Checked = True
            f.TextScale.Text = "4"
            f.ComboEvalStatus.SelectedIndex = 2
            f.DataGridInstance.Rows.Add("cpu", "4")
            f.TextTestPlan.Text = "Close with one batch unposted."
            f.ButtonSaveEval.PerformClick()
            ' Yes and No are stored as 1 and 0, the fix radio as F, and the status as its list
            ' index, 2.
            Assert.Equal("Warn before closing with unposted batches|1|0|F|4|2", Sql("select concat_ws('|', ecdesc, ecbenefit, eccustom, ecfore, ecscale, ecstatus) from cmsevalcls where ecprob = 990221"))
            ' The instance comment is saved as its own field, "comment", beside the grid rows.
            Assert.Equal("comment,cpu,os,release", Sql("select group_concat(ifield order by ifield) from instcdtl where prbnbr = 990221"))
            Assert.Equal("Close with one batch unposted.", Sql("select tstdata from cmststpln where tstfld = 'tstPlan' and prbnbr = 990221"))
            ' Deleting the instance removes every detail row, the comment included.
            f.ButtonDeleteInstance.PerformClick()
            Assert.Equal(0L, Sql("select count(*) from instcdtl where prbnbr = 990221"))
            f.Close()
        Finally
            DropCall(990221)
        End Try
    End Sub

    <Fact>
    Sub Files_opens_for_the_call_and_its_count_marks_the_call()
        CopyCall(510001, 990231)
        Try
            ' CUSARA is set to 0 and one document is added, so opening the files must set it back
            ' to 1.
            Sql("update callhist set cusara = 0 where prbnbr = 990231; insert into cmsdocs (cdcno, cdseq, cdprob, cdfname, cdfile, cdsize) values (10001, 1, 990231, 'a.txt', 'a', 1)")
            Dim f = Open(990231)
            Dim listed As String = Nothing
            Answer(Of EvviVex.AttachedFiles)(Sub(a)
                                                 ' Records the call, the customer and the first
                                                 ' file's name as the file window shows them.
                                                 listed = a.prbnbr & "/" & a.cusnum & ":" & a.ListViewDocs.Items(0).SubItems(1).Text
                                                 a.ButtonClose.PerformClick()
                                             End Sub)
            f.ButtonFiles.PerformClick()
            Assert.Equal("990231/10001:a.txt", listed)
            Assert.Equal(1D, Sql("select cusara from callhist where prbnbr = 990231"))
            f.Close()
        Finally
            DropCall(990231)
        End Try
    End Sub

    <Fact>
    Sub Print_and_print_eval_lay_the_call_out_for_the_chosen_printer()
        Dim keep = S.CMSPrinter
        CopyCall(510001, 990241)
        Try
            ' The printout names the last updater: the user whose terminal (TERNUM) is the call's SCID.
            Sql("update callhist set scid = (select ternum from cmssupid where sprnme = 'JSMITH') where prbnbr = 990241")
            Dim f = Open(990241)
            Dim lines As New List(Of String)
            For Each b As Button In {f.ButtonPrint, f.ButtonPrintEval}
                ' Each print runs from its own tab: the call printout from the call tab, the eval
                ' from the eval tab, each through PrinterSelection.
                f.TabControl1.SelectedTab = If(b Is f.ButtonPrint, f.TabCall, f.TabEval)
                Answer(Of EvviVex.PrinterSelection)(Sub(p)
                                                        p.ComboPrinter.SelectedItem = "PDF"
                                                        p.ButtonPrint.PerformClick()
                                                    End Sub)
                lines.AddRange(Printed(Sub() b.PerformClick()))
            Next
            Assert.Contains(lines, Function(l) l.StartsWith("Call#:") And l.EndsWith(" 990241"))
            Assert.Contains(lines, Function(l) l.StartsWith("Last Updated By ") And l.Contains(" JSMITH "))
            Assert.Contains("Eval Details for Call 990241", lines)
            ' The printer picked is saved for later prints.
            Assert.Equal("PDF", S.CMSPrinter)
            f.Close()
        Finally
            S.CMSPrinter = keep
            DropCall(990241)
        End Try
    End Sub

    <Fact>
    Sub Email_sends_the_call_through_the_SMTP_server_of_the_settings_and_cancel_closes_it()
        ' A one-message SMTP sink on the port the settings name.
        Dim sink As New TcpListener(IPAddress.Loopback, CInt(S.smtpport))
        sink.Start()
        Dim mail As String = Nothing
        Threading.Tasks.Task.Run(Sub()
                                 Using c = sink.AcceptTcpClient(), st = c.GetStream(), r As New StreamReader(st), w As New StreamWriter(st) With {.AutoFlush = True, .NewLine = vbCrLf}
                                     ' Every command gets 250 except DATA, which gets 354; message
                                     ' lines are then kept in mail up to the lone dot, and the
                                     ' session ends on QUIT or when the connection closes.
                                     w.WriteLine("220 sink")
                                     Dim l = r.ReadLine()
                                     Do Until l Is Nothing OrElse l.StartsWith("QUIT")
                                         If l = "DATA" Then
                                             w.WriteLine("354 go")
                                             Do Until l = "."
                                                 l = r.ReadLine()
                                                 mail &= l & vbLf
                                             Loop
                                         End If
                                         ' The reply to the closing dot is sent only after the
                                         ' message is stored in mail.
                                         w.WriteLine("250 ok")
                                         l = r.ReadLine()
                                     Loop
                                 End Using
                             End Sub)
        CopyCall(510001, 990251)
        Try
            Dim f = Open(990251)
            f.ButtonEmail.PerformClick()
            Dim em = Application.OpenForms.OfType(Of EvviVex.Email)().Single()
            ' The body is added to after the window fills it from the call, so both the call's
            ' text and this line must reach the message.
            em.TextBody.AppendText(vbCrLf & "Can you call back?")
            em.ButtonSend.PerformClick()
            Assert.Contains("anna.berg@prairievalley.example", mail)
            Assert.Contains("Call 990251 - Trial balance", mail)
            Assert.Contains("Found an unposted batch", mail)
            Assert.Contains("Can you call back?", mail)
            ' Cancel must dispose the email window.
            em.ButtonCancel.PerformClick()
            Assert.True(em.IsDisposed)
            f.Close()
        Finally
            ' Stopping the listener frees the port even if the client never connected.
            sink.Stop()
            DropCall(990251)
        End Try
    End Sub

    <Fact>
    Sub PULSE_notice_starts_from_the_call_and_is_posted()
        CopyCall(510001, 990261)
        ' newNotifications on makes the PULSE button open Notifications; it is reset in Finally.
        S.newNotifications = True
        Try
            Dim f = Open(990261)
            Dim shown As String = Nothing
            Answer(Of EvviVex.Notifications)(Sub(n)
                                                 ' Captures the subject, the product and the
                                                 ' enhancement choice as filled in from the call,
                                                 ' before the body is typed and posted.
                                                 shown = n.TextSubject.Text & "|" & CStr(n.ComboProduct.SelectedValue).Trim & "|" & n.RadioEnhance.Checked
                                                 n.TextBody.Text = "Posting batches first fixes the balance."
                                                 AnswerMessage()
                                                 n.ButtonSavePost.PerformClick()
                                             End Sub)
            f.ButtonPulse.PerformClick()
            Assert.Equal("Trial balance out of balance after month end|U1|True", shown)
            Assert.Equal("U1|Posting batches first fixes the balance.", Sql("select concat(mbprod, '|', mbbody) from msgbpost where mbpost = 990261"))
            f.Close()
        Finally
            S.newNotifications = False
            DropCall(990261)
        End Try
    End Sub

    <Fact>
    Sub License_keys_open_for_the_customer_and_add_a_generated_key()
        CopyCall(510001, 990271)
        Try
            Dim f = Open(990271)
            f.TabControl1.SelectedTab = f.TabCustomer
            Answer(Of EvviVex.PCLicenseKeys)(Sub(k)
                                                 k.ComboProds.Text = "CMS"
                                                 k.ButtonGenKey.PerformClick()
                                                 ' The key is generated from the chosen package, then
                                                 ' its used and max counts are filled in; the add
                                                 ' confirmation is answered.
                                                 k.TextUsed.Text = "0"
                                                 k.TextMax.Text = "3"
                                                 AnswerMessage()
                                                 k.ButtonAdd.PerformClick()
                                             End Sub)
            f.ButtonLicenseKeys.PerformClick()
            ' The stored key is checked against the pattern built with the current year, with a
            ' maximum of 3.
            Assert.Equal("PRAIRIE VALLEY COOP|pvccms" & Now.Year & "|3", Sql("select concat_ws('|', plname, plkey, plmax) from uapclic where plcno = 10001 and plpackage = 'CMS'"))
            f.Close()
        Finally
            Sql("delete from uapclic where plcno = 10001 and plpackage = 'CMS'")
            DropCall(990271)
        End Try
    End Sub

    <Fact>
    Sub PTF_parts_are_added_from_AddObject_and_the_IFS_and_promoted()
        CopyCall(510003, 990281)
        Try
            Dim f = Open(990281)
            Answer(Of EvviVex.AddObject)(Sub(a)
                                             ' Values are typed in lower case; the parts grid must
                                             ' show them in upper case.
                                             a.TextLibrary.Text = "uenergy"
                                             a.TextObjName.Text = "dsptkt"
                                             a.TextObjType.Text = "*pgm"
                                             a.Combovrm.Text = "V8R1M0"
                                             a.ButtonOK.PerformClick()
                                         End Sub)
            f.ButtonAddObject.PerformClick()
            Dim folders As Integer
            Answer(Of EvviVex.AddIFS2)(Sub(a)
                                           ' Expands the root, counts its folders (3 expected),
                                           ' opens "cms" and double-clicks its first file through
                                           ' the protected OnMouseDoubleClick.
                                           a.TVIFS.Nodes(0).Expand()
                                           folders = a.TVIFS.Nodes(0).Nodes.Count
                                           a.TVIFS.SelectedNode = a.TVIFS.Nodes(0).Nodes("cms")
                                           a.LVIFS.FocusedItem = a.LVIFS.Items(0)
                                           GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a.LVIFS, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
                                       End Sub)
            f.ButtonAddIFS.PerformClick()
            Assert.Equal(3, folders)
            ' IFS parts show their target directory, other parts their release.
            Assert.Equal("DSPTKT/UENERGY/*PGM/V8R1M0|updatedb.php/CMS/*IFS//www/zendsvr6/htdocs/cms",
                         String.Join("|", CType(f.DataGridParts.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("/", r("APTFOBJ"), r("APTFLIB"), r("APTFTYP"), If(r("APTFTYP") = "*IFS", r("APTFTODIR"), r("APTFRLS"))))))
            f.TextPTFLevel.Text = "TEST"
            AnswerMessage()
            ' Promoting to level TEST must report two parts and write one promotion row for each.
            f.ButtonPromote.PerformClick()
            Assert.Equal("2 parts promoted", said)
            Assert.Equal(2L, Sql("select count(*) from ptfprom where prcalid = '990281' and prlvl = 'TEST'", "ptflib"))
            f.Close()
        Finally
            DropCall(990281)
        End Try
    End Sub

    <Fact>
    Sub Phone_and_date_conversions_the_call_rests_on()
        Assert.Equal("(555) 123-4567", EvviVex.helper.cPhone("5551234567"))
        Assert.Equal("5551234567", EvviVex.helper.dPhone("(555) 123-4567"))
        ' DecodeDate and DecodeTime turn the stored numbers into the date and time parts shown.
        Assert.Equal("2024-12-10 09:15:00", EvviVex.helper.DecodeDate(20241210) & " " & EvviVex.helper.DecodeTime(91500))
    End Sub
End Class
