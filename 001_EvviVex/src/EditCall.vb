''' <summary>
''' Creates (isnewcall) or edits one call. Set isnewcall, callerid or prbnbr before Show, because Load reads them.
''' </summary>
Public Class EditCall
    Public isnewcall As Boolean
    Public callerid As String
    Public prbnbr As Integer

    ''' <summary>
    ''' busyUser holds the name of another user's lock. savedStatus is set only by a successful save
    ''' and is read by FormClosing. openTime is the start of the logged duration.
    ''' </summary>
    Private err As New ErrorWriter
    Private gd As New GetData
    Private row As Data.CALLHISTRow
    Private custs As New Data.Customer_MasterDataTable
    Private parts As DataTable
    Private cusnum As String = ""
    Private busyUser, savedStatus As String
    Private openTime As Date
    ''' <summary>
    ''' loading keeps change tracking and the combo handlers quiet during filling. locked means this
    ''' form took the lock and must release it. The two Loaded flags make each tab load only once.
    ''' </summary>
    Private locked, loading, changed, customerLoaded, evalLoaded As Boolean

    Private Sub EditCall_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            loading = True
            If My.Settings.CallEditWidth > 0 Then Me.Size = New Size(My.Settings.CallEditWidth, My.Settings.CallEditHeight)
            ' The lists must be bound before OpenCall, because ShowCall selects values in them.
            FillLists()
            If isnewcall Then
                prbnbr = helper.GetNextPrbNbr()
            ElseIf Not OpenCall() Then
                ' Closing from Load happens when the user declines the lock or reopen dialog, or
                ' when the call is not found.
                Close()
                Exit Sub
            End If
            ' The two-argument If uses callerid unless it is Nothing.
            Me.Text = String.Format("{0} {1}", If(callerid, "Call"), prbnbr)
            ' While another user holds the lock, the call fields are disabled and the call cannot
            ' be closed, so only time can be logged.
            ButtonCloseCall.Enabled = Not isnewcall And busyUser = Nothing
            PanelCall.Enabled = busyUser = Nothing
            ' Taken after the call is shown; SaveCall measures the duration from it.
            openTime = gd.GetCurrentDateTime(prbnbr, "O")
            ' Cleared only after every fill, so any later edit marks the call as changed.
            loading = False
            If My.Settings.theme = "dark" Then setTheme()
            LoadParts()
        Catch ex As Exception
            err.Trap(ex, "Edit Call", False, Nothing, Nothing)
        End Try
    End Sub

    Private Sub FillLists()
        Dim cma As New DataTableAdapters.Customer_MasterTableAdapter
        cma.Fill(custs)
        ' Only the customer list is sorted; the other lists keep table order.
        custs.DefaultView.Sort = "CompanyName"
        Bind(ComboCustomer, custs.DefaultView, "CompanyName", "CustomerNumber")
        Dim pr As New Data.productsDataTable, pra As New DataTableAdapters.productsTableAdapter
        pra.Fill(pr)
        Bind(ComboProduct, pr, "proddesc", "prodid")
        Dim ct As New Data.callcodeDataTable, cta As New DataTableAdapters.callcodeTableAdapter
        cta.Fill(ct)
        Bind(ComboCallType, ct, "caltxt", "caltyp")
        Dim q As New Data.QUEUESDataTable, qa As New DataTableAdapters.QUEUESTableAdapter
        qa.Fill(q)
        Bind(ComboQueue, q, "QUEUE", "QUEUE")
        Dim st As New Data.StatusTypesDataTable, sta As New DataTableAdapters.StatusTypesTableAdapter
        sta.Fill(st)
        Bind(ComboStatus, st, "text", "Opt")
    End Sub

    Private Sub Bind(c As ComboBox, source As Object, display As String, value As String)
        c.DisplayMember = display
        c.ValueMember = value
        ' DisplayMember and ValueMember are set before DataSource, so the binding uses them at
        ' once. SelectedIndex -1 then clears the item that binding selects.
        c.DataSource = source
        c.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' The local tables hand back char columns padded with blanks, so values are matched and read trimmed.
    ''' </summary>
    Private Sub SelectValue(c As ComboBox, value As String)
        c.SelectedIndex = -1
        For i As Integer = 0 To c.Items.Count - 1
            ' Trimmed and case-insensitive, so "abc" matches a stored "ABC   ". With no match the
            ' index stays -1, which ShowCall uses to fall back to plain text.
            If String.Compare(CType(c.Items(i), DataRowView)(c.ValueMember).ToString.Trim, value, True) = 0 Then
                c.SelectedIndex = i
                Exit For
            End If
        Next
    End Sub

    Private Function Picked(c As ComboBox) As String
        ' Text typed without a matching item leaves SelectedValue Nothing, and Trim turns that
        ' into an empty string.
        Return Trim(CStr(c.SelectedValue))
    End Function

    ''' <summary>
    ''' Another user's lock offers to log time only; a closed call offers to reopen it. Returns False when the
    ''' call is not to be opened.
    ''' </summary>
    Private Function OpenCall() As Boolean
        ' The check comes first. Declining the BusyCall dialog opens nothing. Accepting it opens
        ' the call without taking the lock.
        busyUser = helper.CallLocked(prbnbr)
        If busyUser <> Nothing Then
            Dim bc As New BusyCall
            bc.prbnbr = prbnbr
            bc.usr = busyUser
            If bc.ShowDialog() <> DialogResult.OK Then Return False
        End If
        ' The server copy is pulled into the local table first, including a closed call, and
        ' ReadCall then reads the local table.
        gd.GetCallDataPrbnbr(prbnbr, New Data.CALLHISTDataTable, "P", True)
        If ReadCall() Is Nothing Then Return False
        If row.CALSTS.Trim = "C" Then
            Dim cc As New ClosedCall
            If cc.ShowDialog() <> DialogResult.OK Then
                ' A declined reopen fetches the call again as closed ("C") and leaves the form
                ' unopened.
                gd.GetCallDataPrbnbr(prbnbr, New Data.CALLHISTDataTable, "C")
                Return False
            End If
            ' After the user accepts, the closed call is brought back and read again, so ShowCall
            ' shows the reopened state.
            gd.GetClosedCall(prbnbr)
            ReadCall()
        End If
        If busyUser = Nothing Then
            ' The lock is taken only when no other user holds it. The locked flag lets FormClosing
            ' release only this form's own lock.
            helper.LockCall(prbnbr)
            locked = True
        End If
        ShowCall()
        Return True
    End Function

    Private Function ReadCall() As Data.CALLHISTRow
        Dim dt As New Data.CALLHISTDataTable
        Dim da As New DataTableAdapters.CALLHISTTableAdapter
        da.Fill_Prbnbr(dt, prbnbr)
        ' Rows.Find looks up the table's primary key and gives Nothing when the call is absent.
        ' row is also kept for Fld.
        row = dt.Rows.Find(prbnbr)
        Return row
    End Function

    Private Function Fld(name As String) As String
        ' With no row, as for a new call, every field reads as empty, so SaveCall passes blanks
        ' for task, menuopt, release, prog and SCID.
        If row Is Nothing Then Return ""
        Return row(name).ToString.Trim
    End Function

    Private Sub ShowCall()
        cusnum = Fld("CUSNUM")
        ' The customer comes first, because CustomerChanged binds the contact list for that
        ' customer number.
        SelectValue(ComboCustomer, cusnum)
        ' A customer that is not in the list is shown as the name stored on the call.
        If ComboCustomer.SelectedIndex = -1 Then ComboCustomer.Text = Fld("CUSNME")
        CustomerChanged()
        SelectValue(ComboContact, Fld("CUSCON"))
        If ComboContact.SelectedIndex = -1 Then ComboContact.Text = Fld("CUSCON")
        ' False keeps the phone stored on the call instead of the contact's current phone.
        ShowContact(False)
        TextPhone.Text = Fld("cusphn")
        TextExt.Text = Fld("phnext")
        SelectValue(ComboProduct, Fld("PRODUCT"))
        SelectValue(ComboCallType, Fld("caltyp"))
        ' Val then CInt normalizes a stored value such as "2.00" to "2".
        ComboSeverity.Text = CStr(CInt(Val(Fld("PRBSEV"))))
        SelectValue(ComboQueue, Fld("QUEUE"))
        SelectValue(ComboStatus, Fld("status"))
        TextAbstract.Text = Fld("ABSTRACT")
        TextComments.Text = helper.GetComments(prbnbr)
        Dim tr As New Data.CallTrackDataTable, tra As New DataTableAdapters.CallTrackTableAdapter
        tra.Fill(tr)
        ' The whole CallTrack table is filled, and only the view is filtered to this call.
        tr.DefaultView.RowFilter = "prbnbr = " & prbnbr
        DataGridTrack.DataSource = tr.DefaultView
    End Sub

    Private Sub CustomerChanged()
        ' The previous value is restored at the end, so this works both inside ShowCall and from a
        ' handler. Meanwhile the contact handler stays quiet while the list is rebound.
        Dim wasLoading As Boolean = loading
        loading = True
        LabelCusnum.Text = cusnum
        Dim cc As New Data.Customer_ContactDataTable, cca As New DataTableAdapters.Customer_ContactTableAdapter
        cca.Fill_CNO(cc, cusnum)
        Bind(ComboContact, cc, "CMCTNM", "CMCTNM")
        Dim si As New Data.Special_InstructionsDataTable, sia As New DataTableAdapters.Special_InstructionsTableAdapter
        sia.Fill(si)
        ' An empty or non-numeric number looks up key 0.
        Dim s As Data.Special_InstructionsRow = si.FindBycmcno(CDec(Val(cusnum)))
        LabelSpecial.Text = If(s Is Nothing, "", s.cmins.Trim)
        ' The customer tab is loaded again on its next visit, for the new customer.
        customerLoaded = False
        loading = wasLoading
    End Sub

    Private Sub ShowContact(withPhone As Boolean)
        Dim v As DataRowView = TryCast(ComboContact.SelectedItem, DataRowView)
        ' A typed contact that is not in the list has no row, so the fields keep their values.
        If v Is Nothing Then Exit Sub
        If withPhone Then
            TextPhone.Text = v("CMPHON").ToString.Trim
            TextExt.Text = v("CMEXT").ToString.Trim
        End If
        TextLocation.Text = v("CMCTY").ToString.Trim
        TextFax.Text = v("CMFAX").ToString.Trim
        TextEmail.Text = v("CMEADR").ToString.Trim
        TextComMethod.Text = v("CMPMCO").ToString.Trim
    End Sub

    Private Sub ComboCustomer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCustomer.SelectedIndexChanged
        ' Index -1 comes from clearing or typing a name and is ignored, so cusnum keeps the last
        ' chosen customer.
        If loading Or ComboCustomer.SelectedIndex = -1 Then Exit Sub
        cusnum = CStr(ComboCustomer.SelectedValue)
        CustomerChanged()
    End Sub

    Private Sub ComboContact_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboContact.SelectedIndexChanged
        If Not loading Then ShowContact(True)
    End Sub

    Private Sub ButtonNewCustomer_Click(sender As Object, e As EventArgs) Handles ButtonNewCustomer.Click
        ' cusnum takes the new number and the combo is cleared for the name. CustomerChanged then
        ' binds contacts for that number.
        cusnum = CStr(gd.NewCustomer())
        ComboCustomer.SelectedIndex = -1
        ComboCustomer.Text = ""
        CustomerChanged()
        ComboCustomer.Focus()
    End Sub

    Private Sub Field_Changed(sender As Object, e As EventArgs) Handles ComboCustomer.TextChanged, ComboContact.TextChanged, TextPhone.TextChanged, TextExt.TextChanged, ComboProduct.SelectedIndexChanged, ComboCallType.SelectedIndexChanged, ComboSeverity.SelectedIndexChanged, ComboQueue.SelectedIndexChanged, ComboStatus.SelectedIndexChanged, TextAbstract.TextChanged, TextComment.TextChanged
        ' changed decides in ButtonSave whether an existing call is saved as an update or only as
        ' logged time.
        If Not loading Then changed = True
    End Sub

    Private Function CanSave() As Boolean
        ' Only Text is checked, so typed text passes even when it matches no list item. Each
        ' control's Tag holds the label used in the message.
        For Each c As Control In New Control() {ComboCustomer, ComboContact, ComboProduct, ComboCallType, ComboSeverity, ComboQueue, TextAbstract}
            If c.Text.Trim = "" Then
                MessageBox.Show(c.Tag & " required", c.Tag & " Required", MessageBoxButtons.OK, MessageBoxIcon.Error)
                c.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' trksts is O (new call), U (update), H (time only) or C (closing); calsts is P, or C to close the call.
    ''' </summary>
    Private Function SaveCall(trksts As String, calsts As String) As Boolean
        If Not CanSave() Then Return False
        Try
            ' The customer change runs first, and any reply other than "Success" stops the save
            ' before the call itself is written.
            If Not isnewcall AndAlso cusnum <> Fld("CUSNUM") Then
                Dim r As String = helper.ChangeCustomer(prbnbr, Val(Fld("CUSNUM")), Val(cusnum), ComboCustomer.Text.Trim)
                If r <> "Success" Then
                    MessageBox.Show(r, "Change Customer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
            Dim dept As String = ""
            Dim sp As New Data.SPRDATADataTable, spa As New DataTableAdapters.SPRDATATableAdapter
            spa.Fill(sp)
            For Each u As Data.SPRDATARow In sp
                ' The user ID is compared after trimming and case-sensitively. The last matching
                ' row wins, and with no match dept stays empty.
                If u.ID.Trim = My.Settings.user Then dept = u.dept.Trim
            Next
            ' Whole minutes from openTime. For example, a call opened at 10:05 and saved at 10:47
            ' logs 42.
            Dim durtim As Double = DateDiff(DateInterval.Minute, openTime, gd.GetCurrentDateTime(prbnbr, trksts))
            helper.UpdateCallRecords(prbnbr, Val(ComboSeverity.Text), Val(TextExt.Text), durtim, cusnum, dept, Picked(ComboQueue), Picked(ComboProduct), Picked(ComboCallType), ComboCustomer.Text.Trim, ComboContact.Text.Trim, TextPhone.Text, TextAbstract.Text, calsts, gd.GetCurrentTime(), trksts, "", My.Settings.user, gd.getSCID(), TextComment.Text, "", 0, Picked(ComboStatus), Fld("task"), Fld("menuopt"), Fld("release"), Fld("prog"), My.Settings.user, Fld("SCID"), dept, "", "")
            ' Set only after a successful write; FormClosing uses it to refresh the local copy.
            savedStatus = calsts
            Return True
        Catch ex As Exception
            err.Trap(ex, "Save Call", False, Nothing, Nothing)
            Return False
        End Try
    End Function

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' A new call is logged as "O" and an edited one as "U". A call another user has locked is
        ' logged as "H", time only.
        Dim trksts As String = If(isnewcall, "O", "U")
        If busyUser <> Nothing Then
            trksts = "H"
        ElseIf Not changed And Not isnewcall Then
            Dim tt As New TimeTrack
            If tt.ShowDialog() <> DialogResult.OK Then
                Close()
                Exit Sub
            End If
            trksts = "H"
        End If
        ' The form stays open when validation or the write fails.
        If SaveCall(trksts, "P") Then Close()
    End Sub

    Private Sub ButtonCloseCall_Click(sender As Object, e As EventArgs) Handles ButtonCloseCall.Click
        Dim cc As New CloseCall
        ' AndAlso saves only after the CloseCall dialog returns OK.
        If cc.ShowDialog() = DialogResult.OK AndAlso SaveCall("C", "C") Then Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

    Private Sub EditCall_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' locked is cleared, so the lock is released at most once.
        If locked Then helper.UnLockCall(prbnbr)
        locked = False
        ' The local copy is refreshed once the lock is gone, so the queue shows the call as saved.
        If savedStatus <> Nothing Then gd.GetCallDataPrbnbr(prbnbr, New Data.CALLHISTDataTable, savedStatus)
        ' Stored in every window state, unlike the queue window, which stores only a normal size.
        My.Settings.CallEditWidth = Me.Width
        My.Settings.CallEditHeight = Me.Height
        My.Settings.Save()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Each tab loads on its first visit. CustomerChanged resets customerLoaded, so the
        ' customer tab loads again after the customer changes.
        If TabControl1.SelectedTab Is TabCustomer And Not customerLoaded Then LoadCustomer()
        If TabControl1.SelectedTab Is TabEval And Not evalLoaded Then LoadEval()
    End Sub

#Region "Customer"

    Private Sub LoadCustomer()
        ' The flag is set before the Try, so a failed load is not retried on every tab switch.
        customerLoaded = True
        Try
            ' Looks the customer up in the list filled when the form opened.
            Dim cm As Data.Customer_MasterRow = custs.FindByCustomerNumber(CDec(Val(cusnum)))
            If cm IsNot Nothing Then
                TextSupID.Text = cm("SuppID").ToString.Trim
                TextLibrary.Text = cm("DataLib").ToString.Trim
                TextSystem.Text = cm("ASPSys").ToString.Trim
                TextCustPhone.Text = helper.cPhone(cm.Phone.ToString)
                TextVersion.Text = cm.Version.ToString
                TextIASP.Text = cm("iASP").ToString.Trim
                TextCustSupID.Text = cm("CustSupID").ToString.Trim
            End If
            gd.getEalderiaLinks()
            Dim ea As New Data.cmseagvDataTable, eaa As New DataTableAdapters.cmseagvTableAdapter
            eaa.Fill_CMCUST(ea, CDec(Val(cusnum)))
            LinkLabel1.Visible = ea.Rows.Count > 0
            ' With no link the placeholder text stays, and that text is also what GetETAInfo
            ' receives.
            LinkLabel1.Text = If(ea.Rows.Count > 0, ea(0)("cmelnk").ToString.Trim, "LinkLabel1")
            TextETA.Text = gd.GetETAInfo(Val(cusnum), LinkLabel1.Text)
            LabelCredit.Text = "Credit Limit: " & gd.GetCreditLimit(Val(cusnum))
            ' The reply must split on "-" into at least six parts, one per placeholder. Fewer
            ' parts throw a FormatException, which the Catch reports.
            LabelBalances.Text = String.Format("30: {0}  60: {1}  90: {2}  120: {3}  Over 120: {4}  Balance: {5}", Split(gd.GetBalances(Val(cusnum)), "-"))
        Catch ex As Exception
            err.Trap(ex, "Customer Information", False, Nothing, Nothing)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the link text through the shell's default handler.
        Process.Start(LinkLabel1.Text)
    End Sub

    Private Sub ButtonSaveContact_Click(sender As Object, e As EventArgs) Handles ButtonSaveContact.Click
        helper.UpdateContactRecords(cusnum, ComboContact.Text.Trim, TextLocation.Text, TextPhone.Text, TextExt.Text, TextFax.Text, TextEmail.Text, TextComMethod.Text)
    End Sub

    Private Sub ButtonSaveCustomer_Click(sender As Object, e As EventArgs) Handles ButtonSaveCustomer.Click
        If Not helper.UpdateCustomerInfo(Val(cusnum), TextSupID.Text, TextLibrary.Text, TextSystem.Text, helper.dPhone(TextCustPhone.Text), Val(TextVersion.Text), TextIASP.Text, TextCustSupID.Text) Then
            MessageBox.Show("Customer information was not saved", "Customer Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ButtonLicenseKeys_Click(sender As Object, e As EventArgs) Handles ButtonLicenseKeys.Click
        Dim pk As New PCLicenseKeys
        pk.CustomerNumber = Val(cusnum)
        pk.CustomerName = ComboCustomer.Text.Trim
        pk.ShowDialog()
    End Sub

#End Region

#Region "Eval"

    Private Sub LoadEval()
        ' Set before the Try, so a failed load is not retried on every tab switch.
        evalLoaded = True
        Try
            Dim ev As String = gd.getEvalCallData(prbnbr)
            If ev <> Nothing Then
                ' Eight "::" fields: description, outline, benefit flag, custom flag, files, F or
                ' E, scale and status index. For example, "d::o::1::0::f::F::3::2" gives Yes, No,
                ' Fix, scale 3 and status index 2.
                Dim f() As String = Split(ev, "::")
                TextEvalDesc.Text = f(0).Trim
                TextEvalOutline.Text = f(1).Trim
                ComboBenefit.Text = If(f(2) = "1", "Yes", "No")
                ComboCustom.Text = If(f(3) = "1", "Yes", "No")
                TextEvalFiles.Text = f(4).Trim
                RadioFix.Checked = f(5).Trim = "F"
                RadioEnhance.Checked = Not RadioFix.Checked
                TextScale.Text = f(6).Trim
                ComboEvalStatus.SelectedIndex = CInt(Val(f(7)))
            End If
            gd.getInstanceDetailsPrbnbr(Nothing, prbnbr)
            Dim ins As New Data.instance_detailDataTable, insa As New DataTableAdapters.instance_detailTableAdapter
            insa.Fill_PRBNBR(ins, prbnbr)
            DataGridInstance.Rows.Clear()
            For Each r As Data.instance_detailRow In ins
                ' The field named "comment" goes to its own box; all other fields become grid
                ' rows.
                If r.iffield.Trim = "comment" Then
                    TextInstComment.Text = r("ifvalue").ToString
                Else
                    DataGridInstance.Rows.Add(r.iffield.Trim, r("ifvalue").ToString)
                End If
            Next
            TextTestPlan.Text = gd.getTestPlan(prbnbr)
        Catch ex As Exception
            err.Trap(ex, "Eval", False, Nothing, Nothing)
        End Try
    End Sub

    Private Function FixOrEnhancement() As String
        Return If(RadioFix.Checked, "F", "E")
    End Function

    Private Sub ButtonSaveEval_Click(sender As Object, e As EventArgs) Handles ButtonSaveEval.Click
        helper.updateEvalTabData(prbnbr, TextEvalDesc.Text, TextEvalOutline.Text, ComboBenefit.Text, ComboCustom.Text, TextEvalFiles.Text, FixOrEnhancement(), TextScale.Text, ComboEvalStatus.SelectedIndex)
        Dim inst As String = ""
        For Each r As DataGridViewRow In DataGridInstance.Rows
            ' Each row is written as field;;value&, so rows a=1 and b=2 give "a;;1&b;;2&". The
            ' grid's blank new row is skipped.
            If Not r.IsNewRow Then inst &= String.Format("{0};;{1}&", r.Cells(0).Value, r.Cells(1).Value)
        Next
        helper.updateInstanceDetail(prbnbr, inst, TextInstComment.Text)
        helper.updateTestPlan(prbnbr, "tstPlan", TextTestPlan.Text)
    End Sub

    Private Sub ButtonDeleteInstance_Click(sender As Object, e As EventArgs) Handles ButtonDeleteInstance.Click
        ' Removes all instance details for the call, then clears the grid and comment to match.
        helper.deleteInstanceDetail(prbnbr)
        DataGridInstance.Rows.Clear()
        TextInstComment.Text = ""
    End Sub

    Private Sub ButtonPrintEval_Click(sender As Object, e As EventArgs) Handles ButtonPrintEval.Click
        Dim ps As New PrinterSelection
        ps.EvalPrint = True
        ps.DefaultPrinter = New Printing.PrinterSettings().PrinterName
        If ps.ShowDialog() = DialogResult.OK Then
            ' The on-screen eval text is passed in, so unsaved edits are printed as well.
            helper.PrintCallEvalNotes(prbnbr, ps.Printer, ps.Copies, True, TextEvalDesc.Text, TextEvalOutline.Text, ComboBenefit.Text, ComboCustom.Text, TextEvalFiles.Text, FixOrEnhancement(), TextScale.Text, ComboEvalStatus.SelectedIndex)
        End If
    End Sub

#End Region

#Region "Call Buttons"

    Private Sub ButtonFiles_Click(sender As Object, e As EventArgs) Handles ButtonFiles.Click
        Dim af As New AttachedFiles
        af.isNewCall = isnewcall
        af.prbnbr = prbnbr
        af.cusnum = Val(cusnum)
        af.msgBoardPostID = Val(Fld("msgBoardTopic"))
        af.callAbstract = TextAbstract.Text
        af.ShowDialog()
        ' The document count is updated only when the dialog reports files.
        If af.fileCount > 0 Then helper.SetDocList(prbnbr, af.fileCount)
    End Sub

    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        Dim ps As New PrinterSelection
        ' The parts option is offered only when the call has a parts list.
        ps.ShowParts = Val(Fld("ptflist")) > 0
        ps.DefaultPrinter = New Printing.PrinterSettings().PrinterName
        If ps.ShowDialog() <> DialogResult.OK Then Exit Sub
        If ps.PrintPartsList Or ps.PrintTracking Then
            IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\files")
            helper.PrintCall2(prbnbr, ps.PrintTracking)
            helper.PrintCall3(prbnbr, ps.Printer, ps.Copies, ps.PrintPartsList, ps.PrintTracking)
        Else
            helper.PrintCall(prbnbr, ps.Printer, ps.Copies)
        End If
    End Sub

    Private Sub ButtonEmail_Click(sender As Object, e As EventArgs) Handles ButtonEmail.Click
        Dim em As New Email
        em.TextTo.Text = TextEmail.Text
        em.TextSubject.Text = String.Format("Call {0} - {1}", prbnbr, TextAbstract.Text)
        em.TextBody.Text = gd.GetComments(prbnbr)
        em.Show()
    End Sub

    Private Sub ButtonPulse_Click(sender As Object, e As EventArgs) Handles ButtonPulse.Click
        Dim nt As New Notifications
        nt.PRBNBR = prbnbr
        nt.MsgboardTopic = Val(Fld("msgBoardTopic"))
        nt.Product = helper.messageBoardCategory(Picked(ComboProduct))
        nt.Subject = TextAbstract.Text
        nt.Version = Fld("release")
        nt.EorF = FixOrEnhancement()
        ' Uses the queue stored on the call, not the one chosen in the combo.
        nt.ReleaseQueue = Fld("QUEUE") = "RLS"
        nt.ShowDialog()
    End Sub

#End Region

#Region "PTF Parts"

    Private Sub LoadParts()
        parts = New DataTable
        ' Columns named as GetPartsList fills them. The table is rebuilt on each load, so
        ' AddPart's reload shows the new part.
        For Each c As String In {"APTFOBJ", "APTFLIB", "APTFTYP", "APTFRLS", "APTFTODIR"}
            parts.Columns.Add(c)
        Next
        helper.GetPartsList(prbnbr, parts)
        DataGridParts.DataSource = parts
    End Sub

    ''' <summary>
    ''' Adds the part to ptflib.PTFOBJ, the vendor system's list of the call's parts that GetPartsList and
    ''' PromoteCall read. An IFS part keeps its folder, and in APTFLIB the token (GetData.GetTokens) of that folder.
    ''' </summary>
    Private Sub AddPart(obj As String, library As String, type As String, vrm As String, folder As String)
        Dim conn As New OleDb.OleDbConnection(Parms.constr2)
        Dim cmd As New OleDb.OleDbCommand("insert into ptflib.ptfobj (aptfid,aptfrls,aptfobj,aptflib,aptftyp,aptfdate,aptfrmdir,aptftodir,aptfusrid,aptfcalid) values(?,?,?,?,?,?,?,?,?,?)", conn)
        ' OleDb parameters are positional, so this order must match the column list. The date is
        ' (year-1900)*10000+month*100+day; for year 2000+n it is 1000000+n*10000+month*100+day.
        ' The folder fills both the from and to directories.
        For Each v As Object In {"", vrm, obj, library, type, (Today.Year - 1900) * 10000 + Today.Month * 100 + Today.Day, folder, folder, My.Settings.user, CStr(prbnbr)}
            cmd.Parameters.AddWithValue("?", v)
        Next
        conn.Open()
        cmd.Prepare()
        cmd.ExecuteNonQuery()
        conn.Close()
        LoadParts()
    End Sub

    Private Sub ButtonAddObject_Click(sender As Object, e As EventArgs) Handles ButtonAddObject.Click
        Dim ao As New AddObject
        If ao.ShowDialog() = DialogResult.OK Then AddPart(ao.ObjName, ao.ObjLib, ao.ObjType, ao.Version, "")
    End Sub

    Private Sub ButtonAddIFS_Click(sender As Object, e As EventArgs) Handles ButtonAddIFS.Click
        Dim ai As New AddIFS2
        ai.conn = New OleDb.OleDbConnection(Parms.constr2)
        If ai.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The part name after the last "/" is dropped; FullPath must contain a "/", or Substring
        ' throws.
        Dim folder As String = ai.FullPath.Substring(0, ai.FullPath.LastIndexOf("/"))
        gd.GetTokens()
        Dim tk As New Data.IFSTokenDataTable, tka As New DataTableAdapters.IFSTokenTableAdapter
        tka.Fill(tk)
        Dim token As String = ""
        For Each t As Data.IFSTokenRow In tk
            ' Every token whose folder is a prefix is tried, so the last match in table order
            ' wins, not the longest one.
            If folder.StartsWith(t.IFDIR.Trim) Then token = t.IFTOKEN.Trim
        Next
        AddPart(ai.Part, token, "*IFS", "", folder)
    End Sub

    Private Sub ButtonPromote_Click(sender As Object, e As EventArgs) Handles ButtonPromote.Click
        Dim con As New OleDb.OleDbConnection(Parms.constr2)
        Dim waiting As Integer = 0
        con.Open()
        For Each p As DataRow In parts.Rows
            ' IFS parts are located by their folder, and other parts by their library, joined to
            ' the object name with "/".
            Dim where As String = If(p("APTFTYP") = "*IFS", p("APTFTODIR"), p("APTFLIB"))
            If helper.PromoteStatus(con, where & "/" & p("APTFOBJ"), TextPTFLevel.Text) Then waiting += 1
        Next
        con.Close()
        ' The call is promoted only when at least one part reports that it is waiting; the count
        ' shown is those parts.
        If waiting = 0 Then
            MessageBox.Show("No parts need promotion", "Promote Call", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf helper.PromoteCall(prbnbr, TextPTFLevel.Text, "*ALL") Then
            MessageBox.Show(waiting & " parts promoted", "Promote Call", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("The call was not promoted", "Promote Call", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

#End Region

    Private Sub setTheme()
        Dim h As New helper
        Dim co() As String = h.getThemeColors("dark")
        MyBase.BackColor = Color.FromArgb(37, 37, 38)
        ' Only top-level controls are recoloured; controls inside containers keep their colours.
        ' Entry 3 of the theme colours is the text colour.
        For Each thing As Control In Me.Controls
            thing.BackColor = Color.FromArgb(37, 37, 38)
            thing.ForeColor = Color.FromName(co(3))
        Next
    End Sub
End Class
