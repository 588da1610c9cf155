Imports System.IO
Imports System.Linq
Imports System.Reflection

' A call's attached files (CMSDOCS) and its message-board post, driven through AttachedFiles against the stand-ins.
' Dialogs block the test thread: a WinForms timer ticks inside their message loop and answers them (message boxes
' are closed and their text kept, the file dialog is given a path, msgBoardCats picks board 1).
Public Class AttachedFilesTests
    Implements IDisposable

    ''' <summary>
    ''' Statements run on smf2 before each test (with the seed below) and again in Dispose. They
    ''' remove every topic and message with an id of 9000 or more and reset the board counters to
    ''' zero, so each test starts from the same board state.
    ''' </summary>
    Private Const Board As String = "delete from smf_topics where id_topic >= 9000; delete from smf_messages where id_msg >= 9000; update smf_boards set num_topics = 0, num_posts = 0, id_last_msg = 0, id_msg_updated = 0"
    ''' <summary>
    ''' Text of every message box that Answer has closed, in the order they appeared. Tests assert
    ''' on this list, for example the single notice expected after a board post.
    ''' </summary>
    Private ReadOnly said As New List(Of String)
    ''' <summary>
    ''' Started by Show and left running until Dispose. Every 100 ms it looks for visible dialogs
    ''' and answers them, which also works while a modal dialog's loop is blocking the test thread.
    ''' </summary>
    Private ReadOnly tm As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Working folder at construction, restored in Dispose. Both the constructor and the Copy test
    ''' change Environment.CurrentDirectory.
    ''' </summary>
    Private ReadOnly dir As String = Environment.CurrentDirectory
    Private ReadOnly uploads As String = Path.Combine(Path.GetTempPath(), "evvivex-http", "uploads")
    ''' <summary>
    ''' Path for the next file dialog that appears. Answer sets it back to Nothing once used, so a
    ''' later dialog is left alone until a test sets a new path.
    ''' </summary>
    Private pickFile As String

    Sub New()
        Stand.Ready()
        ' Relative paths are then resolved against the test binaries, for example
        ' files\journal_register.txt, which the Open test reads back.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        AddHandler tm.Tick, AddressOf Answer
        ' An earlier topic on the board, so that new topic and message ids are 9001.
        Sql(Board & "; insert into smf_topics (id_topic, id_board, id_first_msg) values (9000, 12, 9000); insert into smf_messages (id_msg, id_topic, id_board, body) values (9000, 9000, 12, 'old')", "smf2")
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        tm.Dispose()
        Environment.CurrentDirectory = dir
        ' Undoes what the tests write to CMSDOCS: documents added beyond sequence 1 on call
        ' 510001, all documents on 510002, the cdcomnt flag the board test sets, and the prdflg
        ' the board-picking test sets on product QUERY.
        Sql("delete from cmsdocs where cdprob = 510001 and cdseq > 1 or cdprob = 510002; update cmsdocs set cdcomnt = '' where cdprob = 510001; update cmsprods set prdflg = 0 where prod = 'QUERY'")
        Sql(Board, "smf2")
        ' Removes the call rows that LocalCall creates in the data database.
        Sql("delete from callhist where probnum in ('510001', '510004')", "data")
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        ' ToList takes a snapshot first, because closing a form changes Application.OpenForms
        ' while the loop is still running.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                ' Reads the private field msgbox_text by name. If that field does not exist,
                ' GetField returns Nothing and GetValue then throws.
                said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            ElseIf TypeOf f Is EvviVex.msgBoardCats Then
                ' The value is a Long. SelectedValue finds its item with Equals, so both the type
                ' and the number 1 must match; the picked-board test expects board 1.
                CType(f, EvviVex.msgBoardCats).ComboCat.SelectedValue = 1L
                CType(f, EvviVex.msgBoardCats).ButtonOK.PerformClick()
            ElseIf f.GetType().Name = "DialogForm" AndAlso pickFile IsNot Nothing Then
                ' Only controls of exactly ComboBox type are considered, not subclasses. The
                ' topmost of them gets the path, so this depends on the dialog's layout.
                f.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First().Text = pickFile
                ' Cleared before the click, so a dialog opened later is not given the same path.
                pickFile = Nothing
                f.Controls.OfType(Of Button)().First(Function(b) b.Text.Contains("Open")).PerformClick()
            End If
        Next
    End Sub

    Private Function Show(prbnbr As Integer, cusnum As Integer) As EvviVex.AttachedFiles
        ' The timer must already be running before Show, because dialogs raised while the form
        ' loads block this thread.
        tm.Start()
        ' callAbstract becomes the body of the board post, as the message-board test asserts.
        Dim f As New EvviVex.AttachedFiles With {.prbnbr = prbnbr, .cusnum = cusnum, .callAbstract = "Posted from the call"}
        f.Show()
        Return f
    End Function

    Private Shared Sub Pick(f As EvviVex.AttachedFiles, seq As Integer)
        ' Items are found by their sequence number, held in the item's Text. First throws
        ' InvalidOperationException when no listed item has that number.
        Dim it = f.ListViewDocs.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = CStr(seq))
        it.Selected = True
        f.ListViewDocs.FocusedItem = it
    End Sub

    Private Shared Function TempFile(name As String, size As Integer) As String
        Dim p = Path.Combine(Path.GetTempPath(), name)
        ' Writes size bytes, each 65. For example, size 2000 gives a file whose stored cdsize the
        ' drop test expects to be 2000.
        File.WriteAllBytes(p, Enumerable.Repeat(CByte(65), size).ToArray())
        Return p
    End Function

    Private Shared Sub LocalCall(prbnbr As Integer, product As String)
        ' Replaces the call row in the data database with one for the given product. The tests
        ' expect product GL to post to board 12, and QUERY to have no board until one is picked.
        Sql(String.Format("delete from callhist where probnum = '{0}'; insert into callhist (scid, queue, probnum, abstract, product, prbsev, cusnme, cuscon, calsts, cusphn, cusnum, chdopn, fupind, newcall, msgBoardTopic) values ('', 'SUPPRT', '{0}', 'Sample call', '{1}', '1', '', '', 'P', '', '10001', now(), '', 'N', 0)", prbnbr, product), "data")
    End Sub

    <Fact>
    Sub Load_lists_the_call_files_open_writes_one_out_and_close_returns_the_count()
        Dim f = Show(510001, 10001)
        Dim it = f.ListViewDocs.Items(0)
        ' The last column is the DB2-style timestamp text that OleDbDataReader makes from a
        ' DATETIME column, in the form yyyy-MM-dd-HH.mm.ss.ffffff.
        Assert.Equal({"1", "journal_register.txt", "0 KB", "2024-12-16-14.00.00.000000"}, it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        Pick(f, 1)
        ' The file is written out; Mono's shell start of a document then fails (Access denied), a trapped message.
        f.ButtonOpen.PerformClick()
        Assert.Equal(Sql("select cdfile from cmsdocs where cdprob = 510001 and cdseq = 1"), File.ReadAllBytes(Path.Combine("files", "journal_register.txt")))
        f.ButtonClose.PerformClick()
        Assert.Equal(1, f.fileCount)
    End Sub

    <Fact>
    Sub Add_and_drop_store_files_with_the_next_sequence_and_delete_removes_one()
        Dim f = Show(510001, 10001)
        ' The space in the file name is expected to become an underscore in cdfname, giving
        ' added_file.txt.
        pickFile = TempFile("added file.txt", 10)
        f.ButtonAdd.PerformClick()
        ' The drop finds no Outlook (GetObject fails, its error box is answered) and adds the dropped file.
        Dim drop As New DataObject(DataFormats.FileDrop, {TempFile("dropped.txt", 2000)})
        ' OnDragDrop is protected, so it is called through reflection. It raises the list view's
        ' DragDrop handlers just as a real drop would.
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ListViewDocs, {New DragEventArgs(drop, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
        Assert.Equal("added_file.txt", Sql("select cdfname from cmsdocs where cdprob = 510001 and cdseq = 2"))
        ' The drop gets sequence 3 because the add just before it took sequence 2; each new file
        ' takes the next sequence number for the call.
        Assert.Equal(2000, Sql("select cdsize from cmsdocs where cdprob = 510001 and cdseq = 3 and cdfname = 'dropped.txt'"))
        Assert.Equal(3, f.ListViewDocs.Items.Count)
        Pick(f, 2)
        f.ButtonDelete.PerformClick()
        ' Deleting sequence 2 leaves 1 and 3, so the remaining sequences are not renumbered.
        Assert.Equal({"1", "3"}, f.ListViewDocs.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
        f.Dispose()
    End Sub

    <Fact>
    Sub Copy_puts_the_written_out_file_on_the_clipboard_and_paste_attaches_it_to_another_call()
        Dim f = Show(510001, 10001)
        Pick(f, 1)
        ' The file goes to the program's files folder whatever the working folder is.
        Environment.CurrentDirectory = Path.GetTempPath()
        f.CopyToolStripMenuItem.PerformClick()
        ' The Copy command is expected to close and dispose the form.
        Assert.True(f.IsDisposed)
        ' The file is written out and opened by nothing (an open fails here with a message).
        Assert.Empty(said)
        f = Show(510002, 10002)
        f.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("journal_register.txt", f.ListViewDocs.Items(0).SubItems(1).Text)
        ' The pasted document must keep the same bytes and be stored under the new call 510002 and
        ' customer 10002, with sequence 1.
        Assert.Equal(Sql("select cdfile from cmsdocs where cdprob = 510001"), Sql("select cdfile from cmsdocs where cdprob = 510002 and cdcno = 10002 and cdseq = 1"))
        f.Dispose()
    End Sub

    <Fact>
    Sub Files_over_10_MB_are_refused()
        Dim h As New EvviVex.helper
        ' 10485761 bytes is 10 × 1048576 + 1, one byte over 10 MB, and is refused with a message.
        ' Exactly 10485760 bytes is accepted, and an empty string means success.
        Assert.Equal("You cannot add a file larger than 10 MB in size", h.UploadFile(TempFile("big.bin", 10485761), 510002, 10002))
        Assert.Equal("", h.UploadFile(TempFile("big.bin", 10485760), 510002, 10002))
        ' Only the accepted upload is stored, so group_concat returns a single name.
        Assert.Equal("big.bin", Sql("select group_concat(cdfname) from cmsdocs where cdprob = 510002"))
        File.Delete(Path.Combine(Path.GetTempPath(), "big.bin"))
    End Sub

    <Fact>
    Sub Message_board_posts_a_new_topic_and_uploads_the_ticked_files()
        LocalCall(510001, "GL")
        ' Outputs from earlier runs are removed, so the file and log checks below see only what
        ' this post writes.
        File.Delete(Path.Combine(uploads, "journal_register.txt"))
        File.Delete(Path.Combine(uploads, "updatedb.log"))
        Call New EvviVex.helper().UploadFile(TempFile("a+b&c.txt", 5), 510001, 10001)
        Dim f = Show(510001, 10001)
        ' Ticks journal_register.txt (sequence 1) and the a+b&c.txt file just uploaded; only
        ' ticked files are expected to be sent to the board.
        f.ListViewDocs.Items(0).Checked = True
        f.ListViewDocs.Items(1).Checked = True
        f.ButtonMessageBoard.PerformClick()
        ' The seeded topic and message 9000 are the highest ids, so the new topic and message both
        ' get 9001.
        Assert.Equal(9001L, f.msgBoardPostID)
        ' The subject is built from product, call number and the call's abstract, as GL:510001
        ' Sample call. The body is callAbstract, and the topic's id_last_msg points at the new
        ' message.
        Assert.Equal("GL:510001 Sample call|Posted from the call|9001", Sql("select concat_ws('|', subject, body, id_last_msg) from smf_messages m join smf_topics t using (id_topic) where id_topic = 9001 and m.id_board = 12 and id_msg = 9001", "smf2"))
        ' From the zeroed counters, one new topic and one post are counted, and the board's last
        ' message becomes 9001.
        Assert.Equal("1 1 9001", Sql("select concat_ws(' ', num_topics, num_posts, id_last_msg) from smf_boards where id_board = 12", "smf2"))
        ' An uploaded file's cdcomnt is expected to be set to 1.
        Assert.Equal("1", Sql("select cdcomnt from cmsdocs where cdprob = 510001 and cdseq = 1"))
        Assert.Equal(Sql("select cdfile from cmsdocs where cdprob = 510001 and cdseq = 1"), File.ReadAllBytes(Path.Combine(uploads, "journal_register.txt")))
        Assert.Contains("topicid=9001 filename=journal_register.txt", File.ReadAllText(Path.Combine(uploads, "updatedb.log")))
        Assert.Contains("topicid=9001 filename=a+b&c.txt", File.ReadAllText(Path.Combine(uploads, "updatedb.log")))
        Assert.Equal({"Call files set for message board update."}, said)
        f.Dispose()
    End Sub

    <Fact>
    Sub Posting_again_to_the_topic_rewrites_its_first_message_in_place()
        LocalCall(510001, "GL")
        ' Passing the existing topic 9000 updates its first message instead of adding a new one,
        ' and the result names that topic.
        Assert.Equal("Success,9000", EvviVex.helper.updateMessageBoard(510001, "new text", 10001, 9000))
        Assert.Equal("new text|GL:510001 Sample call", Sql("select concat_ws('|', body, subject) from smf_messages where id_msg = 9000", "smf2"))
        Assert.Equal(1L, Sql("select count(*) from smf_messages where id_msg >= 9000", "smf2"))
        ' No topic is added, so num_topics stays 0, while the board's last message now points at
        ' the rewritten message 9000.
        Assert.Equal("0 9000", Sql("select concat_ws(' ', num_topics, id_last_msg) from smf_boards where id_board = 12", "smf2"))
    End Sub

    <Fact>
    Sub A_product_without_a_board_has_one_picked_and_then_is_posted()
        LocalCall(510004, "QUERY")
        ' Without a board for the product, the helper returns a failure code. The form then opens
        ' msgBoardCats, where Answer picks board 1.
        Assert.Equal("Failed,8", EvviVex.helper.updateMessageBoard(510004, "x", 10001))
        Dim f = Show(510004, 10001)
        f.ButtonMessageBoard.PerformClick()
        ' Decimal 1 because the prdflg value comes back as a Decimal; picking a board is expected
        ' to set the flag to 1.
        Assert.Equal(1D, Sql("select prdflg from cmsprods where prod = 'QUERY'"))
        Assert.Equal(1L, Sql("select count(*) from smf_topics where id_topic = 9001 and id_board = 1", "smf2"))
        Assert.Equal(9001L, f.msgBoardPostID)
        f.Dispose()
    End Sub
End Class
