' Copies lookup, product, category, contact and customer data from an OLE DB source into a typed
' Data dataset, then saves it through generated table adapters, reporting progress to a
' BackgroundWorker. filltables opens a single connection, passes it to helper.Uasetlibl, and then
' hands that same connection to a fixed sequence of download steps before closing it. The Download
' methods defined below follow one pattern: count the source rows, read them into a typed table
' while reporting a percentage, then call the adapter's Update. Each of those methods catches its
' own exceptions and hands them to the ErrorWriter, so a failing step returns normally and the
' sequence goes on.
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class GetData
    Private err As New ErrorWriter
    ''' <summary>
    ''' Table adapters that save downloaded rows with Update; dtCT, dtP and dtCMS_Categories are the
    ''' ones the download methods below use.
    ''' </summary>
    Private dtC As New DataTableAdapters.CustomerTableAdapter
    Private dtq As New DataTableAdapters.QUEUESTableAdapter
    Private dtP As New DataTableAdapters.productsTableAdapter
    Private dtCT As New DataTableAdapters.callcodeTableAdapter
    Private dtSCID As New DataTableAdapters.SPRDATATableAdapter
    Private dtF As New DataTableAdapters.FormatsTableAdapter
    Private dtaCh As New DataTableAdapters.CALLHISTTableAdapter
    Private dtCM As New DataTableAdapters.CustomerTableAdapter
    Private dtST As New DataTableAdapters.StatusTypesTableAdapter
    Private dtProspect As New DataTableAdapters.ProspectsTableAdapter
    Private dtCMS_Categories As New DataTableAdapters.cms_categoriesTableAdapter
    Private queuename As String
    Private retrunvalue As String
    ''' <summary>
    ''' filltables calls ReportProgress on this worker without a null check, so BackgroundThread
    ''' must be set before filltables runs. BackgroundWorker also throws if WorkerReportsProgress is
    ''' False.
    ''' </summary>
    Private bwt As BackgroundWorker
    ''' <summary>
    ''' The per-row and "Saving" progress calls in the Download methods run only when this flag is
    ''' True, while filltables always reports its step messages.
    ''' </summary>
    Private bwtOn As Boolean
    Public Property BackgroundThread() As BackgroundWorker
        Set(ByVal value As BackgroundWorker)
            bwt = value
        End Set
        Get
            Return bwt
        End Get
    End Property
    Public Property BackgroundWorkerEnabled() As Boolean
        Set(ByVal value As Boolean)
            bwtOn = value
        End Set
        Get
            Return bwtOn
        End Get
    End Property
    Public Property Queue() As String
        Set(ByVal value As String)
            queuename = value
        End Set
        Get
            Return queuename
        End Get
    End Property
    Private cnt As Integer
    Public Property Count() As Integer
        Set(ByVal value As Integer)
            cnt = value
        End Set
        Get
            Return cnt
        End Get
    End Property
    Public Property rval() As String
        Set(ByVal value As String)
            retrunvalue = value
        End Set
        Get
            Return retrunvalue
        End Get
    End Property
    ''' <summary>
    ''' The steps run in the order written on one open connection. On success the filled dataset is
    ''' returned. If a step throws, the function falls through and returns Nothing; errors whose
    ''' text contains DB_E_ERRORSOCCURRED(0x80040E21 are not logged.
    ''' </summary>
    Public Function filltables(ByVal data As Data, Optional ByVal ClearCustomers As Boolean = False)
        Dim con As System.Data.OleDb.OleDbConnection = Nothing
        Try
            con = New System.Data.OleDb.OleDbConnection(Parms.constr)
            con.Open()
            helper.Uasetlibl(con)
            bwt.ReportProgress(0, "Downloading Call Types...")
            DownloadCallTypes(data, con)
            bwt.ReportProgress(0, "Downloading Products...")
            DownloadProducts(data, con)
            bwt.ReportProgress(0, "Downloading Users...")
            DownloadUsers(data, con)
            bwt.ReportProgress(0, "Downloading Queues...")
            DownloadQueues(data, con)

            bwt.ReportProgress(0, "Downloading Customers...")
            DownloadCustomers(data, con, ClearCustomers)
            bwt.ReportProgress(0, "Downloading Contacts...")
            DownloadContacts(data, con)

            Dim cmd As New OleDbCommand
            bwt.ReportProgress(0, "Downloading Status Entries...")
            DownloadStatus(data, con)
            bwt.ReportProgress(0, "Getting Current User...")
            GetCurrentUser(con)
            bwt.ReportProgress(0, "Getting Customer Restrictions...")
            GetCustomerRestrictions(con)
            bwt.ReportProgress(0, "Getting Special Instructions...")
            GetSpecialInstructions()
            bwt.ReportProgress(0, "Getting eAldeRia Links....")
            getEalderiaLinks()
            bwt.ReportProgress(0, "Getting Product Categories...")
            DownloadCategories(data, con)
            bwt.ReportProgress(0, "Getting Zend Path...")
            GetZendPath(data, con)
            ' Close and then Dispose are both safe to call, and the Finally block disposes the
            ' connection again on both the success and error paths.
            con.Close()
            con.Dispose()
            Return data
        Catch ex As Exception
            If ex.ToString.Contains("DB_E_ERRORSOCCURRED(0x80040E21") = False Then
                err.Trap(ex, "Fill Table Data")
            End If
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Returns the next customer number as one more than the current maximum CUSNUM, leaving out
    ''' the single value named in the WHERE clause. For example, a maximum of 1042 gives 1043. On
    ''' error the ErrorWriter is called with True and the function returns Nothing.
    ''' </summary>
    Public Function NewCustomer()
        Dim con As System.Data.OleDb.OleDbConnection = Nothing
        Dim dr As OleDbDataReader = Nothing
        Try
            Dim cmd As New OleDbCommand
            con = New System.Data.OleDb.OleDbConnection(Parms.constr)
            cmd.Connection = con
            Dim cnumber As Long
            con.Open()
            cmd.CommandText = "SELECT MAX(CUSNUM) FROM CUSTOMER WHERE CUSNUM <> '99999999999'"
            cmd.Prepare()
            dr = cmd.ExecuteReader
            dr.Read()
            ' dr.Item(0) is late-bound, so the addition converts the column value to a number. An
            ' empty CUSTOMER table gives a null MAX, so this line throws and the Catch block
            ' handles it.
            cnumber = dr.Item(0) + 1
            Return cnumber
        Catch ex As Exception
            err.Trap(ex, "New Customer", True)
        Finally
            If dr IsNot Nothing Then
                dr.Close()
            End If
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Function
    '-----------------------------------------------------------------------------------
    '   Download from Call Types table
    '------------------------------------------------------------------------------------
    Public Function DownloadCallTypes(data As Data, con As OleDbConnection)
        Try
            dtCT.Clear()
            data.Tables("Callcode").Rows.Clear()
            Dim calltbl As Data.callcodeRow
            ' A blank row is always added first, so the local Callcode table starts with an empty
            ' entry before the downloaded codes.
            calltbl = data.Tables("Callcode").NewRow
            calltbl.caltyp = ""
            calltbl.caltxt = ""
            calltbl.description = ""
            data.Tables("Callcode").Rows.Add(calltbl)

            Dim sql As String
            sql = "SELECT count(*) FROM CMSCTYPES"
            Dim cmd As OleDbCommand
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            ' The total is read before the rows are loaded so each row can report a percentage:
            ' Counter / c * 100. For example, row 3 of 12 reports 25.
            Dim c As Integer = cmd.ExecuteScalar
            sql = "SELECT caltyp, caltxt FROM CMSCTYPES"
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            Dim dr As OleDbDataReader
            dr = cmd.ExecuteReader
            Dim Counter As Integer
            If dr.HasRows = True Then
                While dr.Read
                    calltbl = data.Tables("Callcode").NewRow
                    calltbl.caltyp = Trim(dr.Item(0))
                    calltbl.caltxt = Trim(dr.Item(1))
                    ' Builds the display text "type - text". For example, caltyp "SUP " and caltxt
                    ' " Support" become "SUP - Support".
                    calltbl.description = Trim(String.Format("{0} - {1}", Trim(dr.Item(0)), Trim(dr.Item(1))))
                    data.Tables("Callcode").Rows.Add(calltbl)
                    Counter += 1
                    If BackgroundWorkerEnabled Then
                        bwt.ReportProgress((Counter / c * 100), "Downloading Call Codes...")
                    End If
                End While
            End If
            dr.Close()
            If BackgroundWorkerEnabled Then
                bwt.ReportProgress(100, "Saving Call Types...")
            End If
            ' Rows are written to the adapter's database only after the reader is closed. If an
            ' earlier step throws, the Catch block skips this call.
            dtCT.Update(data.Tables("Callcode"))
            cmd.Dispose()
        Catch ex As Exception
            err.Trap(ex, "DownloadCallTypes", False, Nothing, Nothing)
        End Try
    End Function
    Public Function DownloadCategories(ByVal data As Data, ByVal con As OleDbConnection)
        Try
            ' Only the dataset's copy is cleared here. The adapter's stored rows are removed
            ' later, after the read succeeds.
            data.Tables("cms_categories").Rows.Clear()
            Dim d As Data.cms_categoriesRow
            Dim sql As String
            sql = "SELECT count(*) from CMSCATS"
            Dim cmd As OleDbCommand
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            Dim c As Integer = cmd.ExecuteScalar
            ' The constructor already sets CommandText and Connection, so the next two assignments
            ' set the same values again.
            sql = "SELECT CCPROD, CCMOD, CCDESC FROM CMSCATS"
            cmd = New OleDbCommand(sql, con)
            cmd.CommandText = sql
            cmd.Connection = con
            cmd.Prepare()
            Dim dr As OleDbDataReader
            dr = cmd.ExecuteReader()
            Dim Counter As Integer
            If dr.HasRows Then
                While dr.Read()
                    d = data.Tables("cms_categories").NewRow
                    d.CCPROD = Trim(dr.Item("CCPROD"))
                    d.CCMOD = Trim(dr.Item("CCMOD"))
                    d.CCDESC = Trim(dr.Item("CCDESC"))
                    data.Tables("cms_categories").Rows.Add(d)
                    Counter += 1
                    If BackgroundWorkerEnabled Then
                        bwt.ReportProgress((Counter / c * 100), "Downloading Categories")
                    End If
                End While
            End If
            dr.Close()
            If BackgroundWorkerEnabled Then
                bwt.ReportProgress(100, "Saving Categories")
            End If
            ' Local categories are deleted only once the source has been read, so a failed read
            ' keeps them.
            dtCMS_Categories.DeleteAll()
            dtCMS_Categories.Update(data.Tables("cms_categories"))
            cmd.Dispose()
        Catch ex As Exception
            err.Trap(ex, "DownloadCategories", False, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Replaces the stored contacts with the full cmscontact table. Nothing is deleted when the
    ''' source returns no rows, so an empty download keeps the existing contacts.
    ''' </summary>
    Public Function DownloadContacts(data As Data, con As OleDbConnection)


        Try
            ' A fresh, empty typed table is used instead of the dataset's table, so only rows read
            ' in this call get saved.
            Dim dtCustomerContact As New Data.Customer_ContactDataTable
            Dim dtContactTableAdapter As New DataTableAdapters.Customer_ContactTableAdapter
            Dim c As Integer
            Dim sql As String
            sql = "SELECT count(*) FROM cmscontact"
            Dim cmd As OleDbCommand
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            c = cmd.ExecuteScalar
            Dim Counter As Integer
            Dim dr As OleDbDataReader
            sql = "select * from cmscontact"
            cmd = New OleDbCommand(sql, con)
            dr = cmd.ExecuteReader
            If dr.HasRows Then
                ' The delete runs only after HasRows is confirmed. The Update with the still-empty
                ' table that follows writes nothing new.
                dtContactTableAdapter.DeleteAll()
                dtContactTableAdapter.Update(dtCustomerContact)
                While dr.Read()
                    Dim crow As Data.Customer_ContactRow

                    crow = dtCustomerContact.NewCustomer_ContactRow
                    crow.CMCNO = dr.Item("CMCNO")
                    crow.CMCTY = dr.Item("CMCTY")
                    ' Contact names are stored in upper case. The other columns are copied as they
                    ' are, with no trimming.
                    crow.CMCTNM = dr.Item("CMCTNM").ToString.ToUpper
                    crow.CMEADR = dr.Item("CMEADR")
                    crow.CMEXT = dr.Item("CMEXT")
                    crow.CMFAX = dr.Item("CMFAX")
                    crow.CMPHON = dr.Item("CMPHON")
                    ' The source column CMPMCOM maps to the row field CMPMCO.
                    crow.CMPMCO = dr.Item("CMPMCOM")
                    crow.CMDEFAULT = dr.Item("CMDEFAULT")
                    Try
                        ' Adding a row whose key is already in the table throws an error
                        ' containing "is already present". That error is ignored, so only the
                        ' first contact with a given key is kept, and the counter still advances.
                        dtCustomerContact.Rows.Add(crow)
                    Catch ex As Exception
                        If ex.ToString.Contains("is already present") = False Then
                            err.Trap(ex, "DownloadContracts", False, Nothing, Nothing)
                        End If
                    End Try
                    Counter += 1
                    If BackgroundWorkerEnabled Then
                        bwt.ReportProgress((Counter / c * 100), "Downloading Contacts...")
                    End If

                End While
                If BackgroundWorkerEnabled Then
                    bwt.ReportProgress(100, "Saving Contacts...")
                End If
                dtContactTableAdapter.Update(dtCustomerContact)
            End If
            dr.Close()
            cmd.Dispose()
        Catch ex As Exception
            err.Trap(ex, "DownloadContacts", False, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Resets monCust to a single blank row, with an empty user ID and customer number 0. The
    ''' connection argument is not used.
    ''' </summary>
    Public Function DownloadCustomerMonitor(ByVal data As Data, ByVal con As OleDbConnection)

        Try
            Dim mon As New Data.monCustDataTable
            mon.Clear()

            data.Tables("monCust").Rows.Clear()
            Dim er As Data.monCustRow = data.Tables("monCust").NewRow
            er.monUserID = ""
            er.custno = 0.0
            data.Tables("monCust").Rows.Add(er)

        Catch ex As Exception
            err.Trap(ex, "DownloadCustomerMonitor")
        End Try
    End Function
    ''' <summary>
    ''' Loads active customers, those whose csact is not 'I', into Customer_Master. When UseSelCodes
    ''' is on and SelCodes has a value, only customers linked in u4cstsl to those selection codes
    ''' with ccslyn 'Y' are included.
    ''' </summary>
    Public Function DownloadCustomers(data As Data, con As OleDbConnection, ByVal ClearCustomers As Boolean)
        Try
            helper.Uasetlibl(con)
            Dim dtcus As New Data.Customer_MasterDataTable
            Dim celAdp As New DataTableAdapters.Customer_MasterTableAdapter
            Dim c As Integer
            Dim sql As String = Nothing
            ' The parameter is overwritten here, so the branch below always runs. Every stored
            ' customer is deleted, and every source row is added as a new row.
            ClearCustomers = True
            If ClearCustomers = True Then
                celAdp.DeleteAll()
                dtcus.Clear()
                celAdp.Update(dtcus)
            End If
            ' This Fill runs after the delete, so it loads whatever remains in the adapter's table
            ' into dtcus.
            celAdp.Fill(dtcus)
            Dim cmd As OleDbCommand
            If My.Settings.UseSelCodes = True And Not My.Settings.SelCodes = Nothing Then
                ' SelCodes is inserted into the IN list as text exactly as stored. It must already
                ' be a valid SQL list, for example 'A','B'.
                sql = String.Format("select count(*) from u4cstsl where ccslyn = 'Y' and ccslcd in({0})", My.Settings.SelCodes)
                cmd = New OleDbCommand(sql, con)
                cmd.Prepare()
                c = cmd.ExecuteScalar
                Dim cno As String = Nothing
                sql = String.Format("select distinct cccno from u4cstsl where ccslyn = 'Y' and ccslcd in({0})", My.Settings.SelCodes)
                cmd = New OleDbCommand(sql, con)
                cmd.Prepare()
                Dim dr As OleDbDataReader
                dr = Nothing
                dr = cmd.ExecuteReader
                If dr.HasRows = True Then
                    While dr.Read()
                        ' Builds a comma-separated customer list. For example, cccno values 101
                        ' and 205 give "101,205", which goes into the cscno IN clause.
                        If cno = Nothing Then
                            cno = dr(0)
                        Else
                            cno += "," & dr(0)
                        End If
                    End While
                End If
                dr.Close()
                If cno = Nothing Then
                    ' This condition is always false, so no customer rows come back when no
                    ' customer matches the selection codes.
                    sql = "select * from u4cstmr where 1 = 0"
                Else
                    sql = String.Format("select * from u4cstmr where csact <> 'I' and cscno in({0})", cno)
                End If
                cmd = New OleDbCommand(sql, con)
            Else
                sql = "select count(*) from u4cstmr where csact <> 'I'"
                cmd = New OleDbCommand(sql, con)
                cmd.Prepare()
                c = cmd.ExecuteScalar
                sql = "select * from u4cstmr where csact <> 'I'"
                cmd = New OleDbCommand(sql, con)

            End If
            Dim Counter As Integer

            Dim dr1 As OleDbDataReader
            cmd.Prepare()
            dr1 = cmd.ExecuteReader
            Dim NewRow As Boolean
            NewRow = False
            While dr1.Read()
                Dim crow As Data.Customer_MasterRow

                If ClearCustomers = True Then
                    crow = dtcus.NewCustomer_MasterRow
                    NewRow = True
                Else
                    ' This path looks up the existing row by its CSCNO key so the row can be
                    ' updated in place rather than duplicated.
                    crow = dtcus.Rows.Find(dr1.Item("CSCNO"))
                    If crow Is Nothing Then
                        crow = dtcus.NewCustomer_MasterRow
                    End If
                End If
                crow.CustomerNumber = dr1.Item("CSCNO")
                crow.CompanyName = dr1.Item("CSCONM")
                crow.CustomerFName = dr1.Item("CSFRNM")
                crow.CustomerLName = dr1.Item("CSLSNM")
                crow.LookupName = dr1.Item("CSLKNM")
                crow.Phone = dr1.Item("CSPHON")
                crow.FaxNumber = dr1.Item("CSFPHN")
                ' Joins the two address lines with a space, and the ZIP fields with a hyphen. For
                ' example, "12345" and "6789" become "12345-6789".
                crow.Address = String.Format("{0} {1}", dr1.Item("CSAD1"), dr1.Item("CSAD2"))
                crow.City = dr1.Item("CSCITY")
                crow.State = dr1.Item("CSSTAT")
                crow.Zip = String.Format("{0}-{1}", dr1.Item("CSZIP"), dr1.Item("CSZIP2"))
                crow.Version = dr1.Item("CSMILE")
                ' PORQ "Y" maps to "1", and "N" or an empty value maps to "0". Any other value
                ' leaves POReq unchanged.
                If dr1.Item("csporq") <> Nothing Then
                    If dr1.Item("csporq") = "N" Then
                        crow.POReq = "0"
                    End If
                    If dr1.Item("CSPORQ") = "Y" Then
                        crow.POReq = "1"
                    End If
                Else
                    crow.POReq = "0"
                End If
                ' The five description columns are trimmed and stored in named fields. For
                ' example, CSDSC2 becomes DataLib and CSDSC1 becomes SuppID.
                crow.DataLib = Trim(dr1.Item("CSDSC2"))
                crow.SuppID = Trim(dr1.Item("CSDSC1"))
                crow.ASPSys = Trim(dr1.Item("CSDSC3"))
                crow.iASP = Trim(dr1.Item("CSDSC4"))
                crow.CustSupID = Trim(dr1.Item("CSDSC5"))
                crow.csmemo = Trim(dr1.Item("CSMEMO"))
                ' NewRow is set to True only in the cleared branch. Rows from the Find branch are
                ' already part of dtcus, so they need no Add.
                If NewRow = True Then
                    dtcus.Rows.Add(crow)
                End If
                Counter += 1
                If BackgroundWorkerEnabled Then
                    bwt.ReportProgress((Counter / c * 100), "Downloading Customers...")
                End If
            End While
            dr1.Close()
            If BackgroundWorkerEnabled Then
                bwt.ReportProgress(100, "Saving Customers...")
            End If
            ' A single Update saves the whole table after every row has been read. An error before
            ' this point leaves the adapter's table as the earlier delete left it.
            celAdp.Update(dtcus)
            cmd.Dispose()

        Catch ex As Exception
            ' Unlike the other download steps, this one passes True to the ErrorWriter.
            err.Trap(ex, "Load Customers", True)
        End Try
    End Function

    ''' <summary>
    ''' Fills the caller's table with the distinct entitlement values of active products (QCINAC
    ''' empty), putting the same trimmed value in both the prod and tag columns. It opens and
    ''' disposes its own connection. The table is returned even after an error, holding whatever
    ''' rows were added before the failure.
    ''' </summary>
    Public Function DownloadMessageBoard(ByVal msgbrd As DataTable)
        Dim con As System.Data.OleDb.OleDbConnection = Nothing
        Try
            msgbrd.Rows.Clear()
            Dim rw1 As DataRow
            con = New System.Data.OleDb.OleDbConnection(Parms.constr)
            Dim sql As String
            Dim cmd As OleDbCommand
            sql = "SELECT DISTINCT Entitl, Entitl FROM CMSPRODS WHERE QCINAC =''"
            con.Open()
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            Dim dr As OleDbDataReader
            dr = cmd.ExecuteReader
            If dr.HasRows Then
                While dr.Read
                    rw1 = msgbrd.NewRow
                    rw1("prod") = Trim(dr.Item("Entitl"))
                    rw1("tag") = Trim(dr.Item("Entitl"))
                    msgbrd.Rows.Add(rw1)
                End While
            End If
            dr.Close()
        Catch ex As Exception
            err.Trap(ex, "DownloadPulseProd")
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
        Return msgbrd
    End Function
    Public Function DownloadProducts(data As Data, con As OleDbConnection)
        Try
            dtP.clear()
            ' As with call types, a blank product row goes first, ahead of the downloaded entries.
            data.Tables("PRODUCTS").Rows.Clear()
            Dim prod As Data.productsRow
            prod = data.Tables("PRODUCTS").NewRow
            prod.prodid = ""
            prod.proddesc = ""
            prod.quetyp = ""
            data.Tables("PRODUCTS").Rows.Add(prod)

            Dim sql As String
            ' This count covers every CMSPRODS row, while the read below returns only distinct
            ' active rows. The percentage is therefore measured against the full table size.
            sql = "SELECT count(*) from CMSPRODS"
            Dim cmd As OleDbCommand
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            Dim c As Integer = cmd.ExecuteScalar
            sql = "SELECT DISTINCT PROD, MCHTXT, QUETYP, PRDFLG FROM CMSPRODS WHERE QCINAC =''"
            cmd = New OleDbCommand(sql, con)
            cmd.CommandText = sql
            cmd.Connection = con
            cmd.Prepare()
            Dim dr As OleDbDataReader
            dr = cmd.ExecuteReader()
            Dim Counter As Integer
            If dr.HasRows Then
                While dr.Read()
                    prod = data.Tables("PRODUCTS").NewRow
                    prod.prodid = Trim(dr.Item("PROD"))
                    prod.proddesc = Trim(dr.Item("MCHTXT"))
                    prod.quetyp = Trim(dr.Item("QUETYP"))
                    ' The PRDFLG column is stored in the msgboard field of the product row.
                    prod.msgboard = Trim(dr.Item("PRDFLG"))
                    data.Tables("PRODUCTS").Rows.Add(prod)
                    Counter += 1
                    If BackgroundWorkerEnabled Then
                        bwt.ReportProgress((Counter / c * 100), "Downloading Products")
                    End If
                End While
            End If
            dr.Close()
            If BackgroundWorkerEnabled Then
                bwt.ReportProgress(100, "Saving Products")
            End If
            ' Saves the blank row together with every active product through the products adapter,
            ' after the reader is closed.
            dtP.Update(data.Tables("PRODUCTS"))
            cmd.Dispose()
        Catch ex As Exception
            err.Trap(ex, "DownloadProducts", False, Nothing, Nothing)
        End Try
    End Function
End Class
