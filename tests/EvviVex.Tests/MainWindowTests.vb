Imports System.IO
Imports System.Linq
Imports System.Reflection

' The main window's own forms, driven through their controls against the stand-ins. Modal dialogs (ShowDialog,
' message boxes, the file dialog) block the test thread: Answer starts a WinForms timer, which ticks inside the
' dialog's own message loop and answers it.
Public Class MainWindowTests
    ''' <summary>
    ''' S is the application's shared default settings object, so any value a test sets here is what
    ''' the code under test reads, and it stays changed unless the test puts it back.
    ''' </summary>
    Private ReadOnly S As EvviVex.My.MySettings = EvviVex.My.MySettings.Default
    ''' <summary>
    ''' Shared so that the Shared AnswerMessage and its lambda can write it.
    ''' </summary>
    Private Shared said As String

    Sub New()
        ' xUnit builds a new instance for each fact, so this runs before every test.
        Stand.Ready()
    End Sub

    ' Closes the next message box, keeping its text in said.
    Private Shared Sub AnswerMessage()
        ' Cleared first, so an assertion on said fails when no message box appeared instead of
        ' passing on an earlier box's text.
        said = Nothing
        Answer(Function(f) f.GetType().Name = "MessageBoxForm",
               Sub(f)
                   ' The text is read by reflection from the box form's non-public msgbox_text
                   ' field; if the field is absent, GetField returns Nothing and the call throws.
                   said = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                   f.Close()
               End Sub)
    End Sub

    ' The main window without its start-up download.
    Private Function ShowMain() As EvviVex.MainCMS
        ' The two start-up switches are turned off only around construction and Show, then the
        ' saved values go back, so the test never leaves them changed.
        Dim load = S.InitialLoad, synch = S.InitSynch
        S.InitialLoad = False
        S.InitSynch = False
        Dim m As New EvviVex.MainCMS
        m.Show()
        S.InitialLoad = load
        S.InitSynch = synch
        ' Waits out the queue window's first refresh, which stores the sync timestamps.
        Dim cs = m.MdiChildren.OfType(Of EvviVex.CallSystem)().Single(), until = Now.AddSeconds(30)
        ' AndAlso binds tighter than OrElse, so the loop ends when the label reads "Last Updated"
        ' and the worker is idle, or when 30 seconds pass; on timeout it returns anyway and later
        ' assertions fail rather than hang.
        Do Until cs.Labellastrefresh.Text.StartsWith("Last Updated") AndAlso Not cs.BackgroundWorker.IsBusy OrElse Now > until
            ' Pumps the message loop so the worker's completion and the label update can run on
            ' this thread.
            Application.DoEvents()
        Loop
        Return m
    End Function

    <Fact>
    Sub Download_menu_copies_pending_calls_and_stores_the_sync_timestamps()
        ' One pending ('P') SUPPRT call is made for the first customer whose csact is not 'I';
        ' with no such customer no row is inserted and the count below fails.
        Sql("insert into callhist (prbnbr, cusnum, calsts, queue, calinf) select 9990031, cscno, 'P', 'SUPPRT', 'download test' from u4cstmr where csact <> 'I' limit 1")
        Try
            ' A fixed old value, so the test can see it move into prevts.
            S.updatets = "2000-01-01-00.00.00.000000"
            Dim m As New EvviVex.MainCMS
            ' The window is never shown; the menu handler runs on the unshown form.
            m.DownloadCallsToolStripMenuItem.PerformClick()
            Assert.Equal("2000-01-01-00.00.00.000000", S.prevts)
            ' After the download, updatets holds the newest chgts in callhistts, in the same
            ' layout as the value set above.
            Assert.Equal(Sql("select date_format(max(chgts), '%Y-%m-%d-%H.%i.%s.%f') from callhistts"), S.updatets)
            ' The copy is counted with "data" as Sql's second argument and is keyed by probnum,
            ' not prbnbr.
            Assert.Equal(1L, Sql("select count(*) from callhist where probnum = 9990031", "data"))
        Finally
            Sql("delete from callhist where prbnbr = 9990031")
        End Try
    End Sub

    <Fact>
    Sub Archive_copies_calls_dated_through_the_cutoff_and_no_later()
        ' Two closed calls straddle the cutoff 20000101: 9990001 falls on it and 9990002 falls the
        ' day after; the track rows carry months 200001 and 200002 to match.
        Sql("insert into callhist (prbnbr, `date`, calsts) values (9990001, 20000101, 'C'), (9990002, 20000102, 'C')")
        Sql("insert into calltrack (prbnbr, tcount, datmth) values (9990001, 1, 200001), (9990002, 1, 200002)")
        Try
            Dim f As New EvviVex.ArchiveCalls
            f.Show()
            f.TextArchDate.Text = "20000101"
            f.ButtonCallCounts.PerformClick()
            ' FormatNumber with no decimals is how the labels show the counts, so the query
            ' results are formatted the same way before comparing.
            Assert.Equal(FormatNumber(Sql("select count(*) from callhist where `date` <= 20000101"), 0), f.LabelCallHistcnt.Text)
            Assert.Equal(FormatNumber(Sql("select count(*) from calltrack where datmth <= 200001"), 0), f.LabelcalltrackCnt.Text)
            f.ButtonArchive.PerformClick()
            f.Close()
            ' Only the call dated on the cutoff is archived, so the cutoff is inclusive (<=) for
            ' both tables.
            Assert.Equal(1L, Sql("select count(*) from cmscallarc where prbnbr = 9990001"))
            Assert.Equal(0L, Sql("select count(*) from cmscallarc where prbnbr = 9990002"))
            Assert.Equal(1L, Sql("select count(*) from cmstrkarc where prbnbr = 9990001"))
            Assert.Equal(0L, Sql("select count(*) from cmstrkarc where prbnbr = 9990002"))
        Finally
            ' Both archive tables are emptied completely, not only of the two test rows.
            Sql("delete from callhist where prbnbr in (9990001, 9990002); delete from calltrack where prbnbr in (9990001, 9990002); delete from cmscallarc; delete from cmstrkarc")
        End Try
    End Sub

    <Fact>
    Sub About_shows_the_version_and_Ctrl_T_switches_to_the_test_channel()
        Dim dir = Environment.CurrentDirectory
        ' The output folder becomes current, so the relative "EvviVex.exe" and "test.txt" resolve
        ' there.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Try
            Dim f As New EvviVex.AboutBox
            f.Show()
            Assert.Equal("Version " & FileVersionInfo.GetVersionInfo("EvviVex.exe").ProductVersion, f.LabelVersion.Text)
            Assert.Equal("Release Build", f.LabelCompanyName.Text)
            ' Armed before the key press so the box Ctrl+T raises is closed and its text kept.
            AnswerMessage()
            ' OnKeyDown is Protected on Control, so it is invoked by reflection to deliver Ctrl+T
            ' without focus or a keyboard.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Control Or Keys.T)})
            f.Close()
            Assert.Contains("Test Build", said)
            ' A second AboutBox shows that the switch outlives the form that made it.
            f = New EvviVex.AboutBox
            f.Show()
            Assert.Equal("Test Build", f.LabelCompanyName.Text)
            f.Close()
        Finally
            ' The delete uses a relative path, so it must run before CurrentDirectory is restored.
            File.Delete("test.txt")
            Environment.CurrentDirectory = dir
        End Try
    End Sub

    <Fact>
    Sub Closing_asks_first_and_dont_ask_clears_the_prompt()
        ' As on a new install: the setting's own default, whatever an earlier run saved.
        S.ClosePrompt = S.Properties("ClosePrompt").DefaultValue
        Dim m = ShowMain()
        Try
            ' The first prompt is cancelled, which must refuse the close and leave the window
            ' undisposed.
            Answer(Function(f) TypeOf f Is EvviVex.CloseApp, Sub(f) CType(f, EvviVex.CloseApp).Cancel_Button.PerformClick())
            m.Close()
            Assert.False(m.IsDisposed)
            Answer(Function(f) TypeOf f Is EvviVex.CloseApp,
                   Sub(f)
                       ' Ticking CheckPrompt before OK is what turns ClosePrompt off, as the last
                       ' assertion checks.
                       CType(f, EvviVex.CloseApp).CheckPrompt.Checked = True
                       CType(f, EvviVex.CloseApp).OK_Button.PerformClick()
                   End Sub)
            m.Close()
            Assert.True(m.IsDisposed)
            Assert.False(S.ClosePrompt)
        Finally
            ' Disposes the window whichever way the test ends; disposing a form that is already
            ' disposed does nothing.
            m.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Start_imports_settings_xml_only_while_the_program_has_no_settings_of_its_own()
        ' A fresh random temp folder, so its settings.xml holds only what this test writes.
        Dim dir = Environment.CurrentDirectory, other = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(other)
        File.WriteAllText(Path.Combine(other, "settings.xml"), "<Settings><othersystem Type=""System.String"" Value=""as400.example"" /><ColumnWidths Type=""System.String"" Value=""99"" /></Settings>")
        Environment.CurrentDirectory = other
        Try
            ' A blank othersystem is the state in which the first start imports both values from
            ' settings.xml.
            S.othersystem = ""
            ShowMain().Dispose()
            Assert.Equal("as400.example|99", S.othersystem & "|" & S.ColumnWidths)
            ' After that import othersystem is no longer blank, so after saving an empty
            ' ColumnWidths the second start must not bring back the file's 99.
            S.ColumnWidths = ""
            S.Save()
            ShowMain().Dispose()
            Assert.Equal("", S.ColumnWidths)
        Finally
            Environment.CurrentDirectory = dir
            Directory.Delete(other, True)
        End Try
    End Sub

    <Fact>
    Sub Register_grants_nothing_and_the_licensing_server_refuses_any_key()
        Dim m As New EvviVex.MainCMS
        m.RegisterToolStripMenuItem.PerformClick()
        Assert.False(New EvviVex.Authorization().IsRegistered())
        ' KeyCreator closes itself as it loads; a key goes to the licensing server through its RegisterPC.
        Dim k As New EvviVex.KeyCreator With {.ErrorWriter = New EvviVex.ErrorWriter}
        AnswerMessage()
        ' RegisterPC is private and is called by reflection with an arbitrary key string.
        GetType(EvviVex.KeyCreator).GetMethod("RegisterPC", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(k, {"ANY-KEY-123"})
        Assert.Contains("could not be verified", said)
        Assert.False(New EvviVex.Authorization().IsRegistered())
        ' The program_access table, reached with "alderiapc" as Sql's second argument, stays
        ' empty, so the refused key granted nothing.
        Assert.Equal(0L, Sql("select count(*) from program_access", "alderiapc"))
    End Sub

    <Fact>
    Sub PULSE_validation_lists_pending_notices_and_approves_or_denies_them()
        ' Both notices have a SUPPRT call with the same number, so both appear in the validation
        ' list.
        Sql("insert into callhist (prbnbr, queue) values (9990011, 'SUPPRT'), (9990012, 'SUPPRT')")
        Sql("insert into msgbpost (mbpost, mbsub) values (9990011, 'one'), (9990012, 'two')")
        Dim m = ShowMain()
        Try
            m.PULSEValidationToolStripMenuItem.PerformClick()
            Dim pv = m.MdiChildren.OfType(Of EvviVex.PULSEvalidation)().Single()
            ' Rows.Find looks rows up by the table's primary key, here the post number; postQueue
            ' carries the queue of the matching call.
            Assert.Equal("SUPPRT", pv.PULSE.Rows.Find(9990011)("postQueue"))
            Pick(pv.DataGridNotifications, 9990011)
            pv.ApproveToolStripMenuItem.PerformClick()
            Pick(pv.DataGridNotifications, 9990012)
            pv.DenyToolStripMenuItem.PerformClick()
            Assert.Equal("Y", Sql("select mbapprove from msgbpost where mbpost = 9990011"))
            Assert.Equal("N", Sql("select mbapprove from msgbpost where mbpost = 9990012"))
            ' After approval or denial, both rows are gone from the in-memory table.
            Assert.Null(pv.PULSE.Rows.Find(9990011))
            Assert.Null(pv.PULSE.Rows.Find(9990012))
        Finally
            m.Dispose()
            Sql("delete from callhist where prbnbr in (9990011, 9990012); delete from msgbpost where mbpost in (9990011, 9990012)")
        End Try
    End Sub

    Private Shared Sub Pick(g As DataGridView, id As Long)
        ' Clearing the selection first means the menu action sees only the picked row.
        g.ClearSelection()
        ' Rows are matched on their first cell as a Long; First throws if no row has that id.
        g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CLng(r.Cells(0).Value) = id).Selected = True
    End Sub

    <Fact>
    Sub Notification_loads_saves_keeps_files_and_approves()
        ' The post's mbprod 'ZZT' matches this product's entitl, which lets the product combo
        ' select it.
        Sql("insert into cmsprods (prod, entitl) values ('ZZTEST', 'ZZT')")
        Sql("insert into msgbpost (mbpost, mbsub, mbbody, mbprod, mbtype, mbversion) values (9990021, 'Subject', 'Body', 'ZZT', 'FIX', 'V8.1')")
        Dim file = Path.Combine(Path.GetTempPath(), "pulse-note.txt")
        System.IO.File.WriteAllText(file, "notes")
        Try
            Dim f As New EvviVex.Notifications With {.PRBNBR = 9990021, .MsgboardTopic = "9990021", .Approval = True}
            f.Show()
            Assert.Equal("Subject", f.TextSubject.Text)
            Assert.True(f.RadioFix.Checked)
            Assert.Equal("ZZT", Trim(f.ComboProduct.SelectedValue))
            f.TextBody.Text = "Body two"
            AnswerMessage()
            f.ButtonSavePost.PerformClick()
            Assert.Equal("Body two", Sql("select mbbody from msgbpost where mbpost = 9990021"))

            ' The file dialog: its editable combo is the file name.
            Answer(Function(x) x.GetType().Name = "DialogForm",
                   Sub(x)
                       ' The file-name box is the editable DropDown combo whose type is exactly
                       ' ComboBox, not a subclass.
                       x.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                       x.Controls.OfType(Of Button)().First(Function(c) c.Text = "Open").PerformClick()
                   End Sub)
            f.ButtonAddFile.PerformClick()
            Assert.Equal("https://docs.example:10090/pulse/pulse-note.txt", f.DataGridFiles.Rows(0).Cells("FileURL").Value)
            ' Adding a file logs one command containing "pfcall=9990021 "; the trailing space
            ' keeps a longer number such as 99900210 from matching.
            Assert.Equal(1L, Sql("select count(*) from qgpl.runcmd_log where rccmd like '%pfcall=9990021 %'"))
            f.DataGridFiles.ClearSelection()
            f.DataGridFiles.Rows(0).Selected = True
            f.ButtonDeleteFile.PerformClick()
            ' Deleting the selected grid row also removes its msgbfiles record.
            Assert.Equal(0L, Sql("select count(*) from msgbfiles where mfid = 9990021"))

            AnswerMessage()
            f.ButtonApprove.PerformClick()
            Assert.True(f.isApproved)
            Assert.Equal("Y", Sql("select mbapprove from msgbpost where mbpost = 9990021"))
            f.Dispose()
        Finally
            System.IO.File.Delete(file)
            ' Every row the test could have created is removed, including the logged command.
            Sql("delete from cmsprods where prod = 'ZZTEST'; delete from msgbpost where mbpost = 9990021; delete from msgbfiles where mfid = 9990021; delete from qgpl.runcmd_log where rccmd like '%pfcall=9990021 %'")
        End Try
    End Sub

    <Fact>
    Sub Message_board_categories_list_boards_and_save_the_choice()
        Sql("insert into cmsprods (prod) values ('ZZTEST')")
        Try
            ' CMSProduct is given in lower case with a trailing space; the save still reaches the
            ' 'ZZTEST' row, as the last assertion shows.
            Dim f As New EvviVex.msgBoardCats With {.CMSProduct = "zztest "}
            f.Show()
            ' The list must equal every board except ids 87 and 88, in id order, joined by commas.
            Assert.Equal(Sql("select group_concat(name order by id_board) from smf_boards where id_board not in (87, 88)", "smf2"),
                         String.Join(",", f.msgBoard.Rows.Cast(Of DataRow)().Select(Function(r) r("msgBoardText"))))
            Dim board = Sql("select max(id_board) from smf_boards where id_board not in (87, 88)", "smf2")
            ' The highest remaining board id is picked, converted to Long for the combo's value.
            f.ComboCat.SelectedValue = CLng(board)
            f.ButtonOK.PerformClick()
            f.Dispose()
            ' The chosen board id, as a Decimal, must be what prdflg now holds.
            Assert.Equal(CDec(board), Sql("select prdflg from cmsprods where prod = 'ZZTEST'"))
        Finally
            Sql("delete from cmsprods where prod = 'ZZTEST'")
        End Try
    End Sub

    <Fact>
    Sub Settings_export_and_import_through_settings_xml()
        ' The user's value is kept here, then restored and saved in Finally.
        Dim keep = S.dftusr
        Try
            S.dftusr = "EXPORTED"
            Dim st As New EvviVex.Settings
            ' The export writes settings.xml to the current directory, which the later read and
            ' delete reach by that relative name.
            st.ExportMySettings()
            S.dftusr = "CHANGED"
            st.ImportMySettings()
            Assert.Equal("EXPORTED", S.dftusr)
            ' The connection string setting is left out of the exported file.
            Assert.DoesNotContain("DataConnectionString", File.ReadAllText("settings.xml"))
        Finally
            S.dftusr = keep
            S.Save()
            File.Delete("settings.xml")
        End Try
    End Sub
End Class
