Option Strict Off
Option Explicit On

Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CALLHISTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CALLHISTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property testerColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field, so the result is only as current as the last InitVars
                ' call. It does not look the column up again.
                Return Me.columntester
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LstUpdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLstUpdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property aprbnbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaprbnbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ptflistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptflist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PONumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TargetDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargetDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsgBoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsgBoardTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgBoardText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property docsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property custTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property msgBoardTopicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmsgBoardTopic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property deliveryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeliveryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property openedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopenedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property devQTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndevQTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property devyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndevyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idleTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidleTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idleTime1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidleTime1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property reworkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrework
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property originalCallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoriginalCall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property finalTesterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinalTester
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same number as Rows.Count. Browsable(false) keeps it out of designer property
                ' grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CALLHISTRow
            Get
                ' The index is zero-based and must lie between 0 and Count minus 1; any other
                ' value throws. The cast assumes every row in this table is a CALLHISTRow.
                Return CType(Me.Rows(index),CALLHISTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCALLHISTRow(ByVal row As CALLHISTRow)
            ' The row must come from this table's NewRow and must not already be in a table.
            ' Rows.Add throws for a row that belongs to another table or has already been added.
            ' Constraint checks apply here just as in the value-list overload.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCALLHISTRow(ByVal SCID As String, ByVal QUEUE As String, ByVal PROBNUM As String, ByVal ABSTRACT As String, ByVal PRODUCT As String, ByVal PRBSEV As String, ByVal CUSNME As String, ByVal CUSCON As String, ByVal TIMESTAMP As Date, ByVal CALSTS As String, ByVal caltyp As String, ByVal cusphn As String, ByVal phnext As String, ByVal status As String, ByVal task As String, ByVal menuopt As String, ByVal release As String, ByVal prog As String, ByVal CUSNUM As String, ByVal CHDOPN As Date, ByVal fupind As String, ByVal newcall As String, ByVal lastupdate As String, ByVal coder As String, ByVal tester As String, ByVal updated As String, ByVal LstUpdt As Date, ByVal chmail As String, ByVal aprbnbr As String, ByVal ptflist As Integer, ByVal PONumber As String, ByVal TargetDate As Date, ByVal DueDate As Date, ByVal MsgBoard As Integer, ByVal Documentation As Integer, ByVal MsgBoardText As String, ByVal DocText As String, ByVal docs As String, ByVal custType As String, ByVal category As Decimal, ByVal msgBoardTopic As Decimal, ByVal deliveryDate As Date, ByVal openedBy As String, ByVal devQTR As String, ByVal devyear As String, ByVal idleTime As String, ByVal idleTime1 As Decimal, ByVal rework As Decimal, ByVal originalCall As Decimal, ByVal finalTester As String) As CALLHISTRow
            ' NewRow gives a detached row whose columns hold their default values. Nothing in the
            ' table changes until the Rows.Add call below.
            Dim rowCALLHISTRow As CALLHISTRow = CType(Me.NewRow,CALLHISTRow)
            ' Values are matched to columns by position only, not by name. The array holds 50
            ' values in the same order as the column fields above. For example, ptflist sits at
            ' index 29 and so lands in the 30th column. Adding, removing or reordering a column
            ' without changing this list shifts every later value into the wrong column. A shifted
            ' value either fails conversion or is silently stored under the wrong name.
            Dim columnValuesArray() As Object = New Object() {SCID, QUEUE, PROBNUM, ABSTRACT, PRODUCT, PRBSEV, CUSNME, CUSCON, TIMESTAMP, CALSTS, caltyp, cusphn, phnext, status, task, menuopt, release, prog, CUSNUM, CHDOPN, fupind, newcall, lastupdate, coder, tester, updated, LstUpdt, chmail, aprbnbr, ptflist, PONumber, TargetDate, DueDate, MsgBoard, Documentation, MsgBoardText, DocText, docs, custType, category, msgBoardTopic, deliveryDate, openedBy, devQTR, devyear, idleTime, idleTime1, rework, originalCall, finalTester}
            ' Assigning more values than the table has columns throws ArgumentException. A value
            ' that cannot be converted to its column's DataType also throws. The row is still
            ' detached at that point, so a failure here leaves the table unchanged.
            rowCALLHISTRow.ItemArray = columnValuesArray
            ' The row joins the table only here. This is where constraints such as a primary key
            ' are checked, and a duplicate key throws ConstraintException without adding the row.
            Me.Rows.Add(rowCALLHISTRow)
            Return rowCALLHISTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPROBNUM(ByVal PROBNUM As String) As CALLHISTRow
            ' Find matches the single value against the table's primary key. It throws
            ' MissingPrimaryKeyException when no key is defined, and it throws ArgumentException
            ' when the key has more than one column. It returns Nothing when no row matches, so
            ' callers must test the result before using it.
            Return CType(Me.Rows.Find(New Object() {PROBNUM}),CALLHISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Clone copies columns and constraints only, so the returned table starts with no
            ' rows.
            Dim cln As CALLHISTDataTable = CType(MyBase.Clone,CALLHISTDataTable)
            ' MyBase.Clone copies the schema into a fresh instance, but the cached column fields
            ' of that instance are still Nothing. Without this call, every column property of the
            ' clone returns Nothing, although its Columns collection is fully populated.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new empty table of this type, as Clone
            ' does. Returning this class rather than a plain DataTable is what lets the cast in
            ' Clone succeed.
            Return New CALLHISTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' InitVars rebinds every cached column field by name. The collection returns Nothing
            ' for a name it does not hold, so renaming a column in the schema without changing the
            ' matching string here leaves that property returning Nothing, with no error at this
            ' point. It must run again whenever the Columns collection is rebuilt.
            Me.columnSCID = MyBase.Columns("SCID")
            Me.columnQUEUE = MyBase.Columns("QUEUE")
            Me.columnPROBNUM = MyBase.Columns("PROBNUM")
            Me.columnABSTRACT = MyBase.Columns("ABSTRACT")
            Me.columnPRODUCT = MyBase.Columns("PRODUCT")
            Me.columnPRBSEV = MyBase.Columns("PRBSEV")
            Me.columnCUSNME = MyBase.Columns("CUSNME")
            Me.columnCUSCON = MyBase.Columns("CUSCON")
            Me.columnTIMESTAMP = MyBase.Columns("TIMESTAMP")
            Me.columnCALSTS = MyBase.Columns("CALSTS")
            Me.columncaltyp = MyBase.Columns("caltyp")
            Me.columncusphn = MyBase.Columns("cusphn")
            Me.columnphnext = MyBase.Columns("phnext")
            Me.columnstatus = MyBase.Columns("status")
            Me.columntask = MyBase.Columns("task")
            Me.columnmenuopt = MyBase.Columns("menuopt")
            Me.columnrelease = MyBase.Columns("release")
            Me.columnprog = MyBase.Columns("prog")
            Me.columnCUSNUM = MyBase.Columns("CUSNUM")
            Me.columnCHDOPN = MyBase.Columns("CHDOPN")
            Me.columnfupind = MyBase.Columns("fupind")
            Me.columnnewcall = MyBase.Columns("newcall")
            Me.columnlastupdate = MyBase.Columns("lastupdate")
            Me.columncoder = MyBase.Columns("coder")
            Me.columntester = MyBase.Columns("tester")
            Me.columnupdated = MyBase.Columns("updated")
            Me.columnLstUpdt = MyBase.Columns("LstUpdt")
            Me.columnchmail = MyBase.Columns("chmail")
            Me.columnaprbnbr = MyBase.Columns("aprbnbr")
            Me.columnptflist = MyBase.Columns("ptflist")
            Me.columnPONumber = MyBase.Columns("PONumber")
            Me.columnTargetDate = MyBase.Columns("TargetDate")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnMsgBoard = MyBase.Columns("MsgBoard")
            Me.columnDocumentation = MyBase.Columns("Documentation")
            Me.columnMsgBoardText = MyBase.Columns("MsgBoardText")
            Me.columnDocText = MyBase.Columns("DocText")
            Me.columndocs = MyBase.Columns("docs")
            Me.columncustType = MyBase.Columns("custType")
            Me.columncategory = MyBase.Columns("category")
            Me.columnmsgBoardTopic = MyBase.Columns("msgBoardTopic")
            Me.columndeliveryDate = MyBase.Columns("deliveryDate")
            Me.columnopenedBy = MyBase.Columns("openedBy")
            Me.columndevQTR = MyBase.Columns("devQTR")
            Me.columndevyear = MyBase.Columns("devyear")
            Me.columnidleTime = MyBase.Columns("idleTime")
            Me.columnidleTime1 = MyBase.Columns("idleTime1")
            Me.columnrework = MyBase.Columns("rework")
            Me.columnoriginalCall = MyBase.Columns("originalCall")
            Me.columnfinalTester = MyBase.Columns("finalTester")
        End Sub
        
    End Class
    
End Class
