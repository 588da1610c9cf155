Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Partial  Public Class CALLHISTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CALLHISTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSCID = New Global.System.Data.DataColumn("SCID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCID)
            Me.columnQUEUE = New Global.System.Data.DataColumn("QUEUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUEUE)
            Me.columnPROBNUM = New Global.System.Data.DataColumn("PROBNUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROBNUM)
            Me.columnABSTRACT = New Global.System.Data.DataColumn("ABSTRACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABSTRACT)
            Me.columnPRODUCT = New Global.System.Data.DataColumn("PRODUCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCT)
            Me.columnPRBSEV = New Global.System.Data.DataColumn("PRBSEV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRBSEV)
            Me.columnCUSNME = New Global.System.Data.DataColumn("CUSNME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSNME)
            Me.columnCUSCON = New Global.System.Data.DataColumn("CUSCON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSCON)
            Me.columnTIMESTAMP = New Global.System.Data.DataColumn("TIMESTAMP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMESTAMP)
            Me.columnCALSTS = New Global.System.Data.DataColumn("CALSTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALSTS)
            Me.columncaltyp = New Global.System.Data.DataColumn("caltyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaltyp)
            Me.columncusphn = New Global.System.Data.DataColumn("cusphn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncusphn)
            Me.columnphnext = New Global.System.Data.DataColumn("phnext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphnext)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columntask = New Global.System.Data.DataColumn("task", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask)
            Me.columnmenuopt = New Global.System.Data.DataColumn("menuopt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenuopt)
            Me.columnrelease = New Global.System.Data.DataColumn("release", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelease)
            Me.columnprog = New Global.System.Data.DataColumn("prog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog)
            Me.columnCUSNUM = New Global.System.Data.DataColumn("CUSNUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSNUM)
            Me.columnCHDOPN = New Global.System.Data.DataColumn("CHDOPN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHDOPN)
            Me.columnfupind = New Global.System.Data.DataColumn("fupind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfupind)
            Me.columnnewcall = New Global.System.Data.DataColumn("newcall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnewcall)
            Me.columnlastupdate = New Global.System.Data.DataColumn("lastupdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastupdate)
            Me.columncoder = New Global.System.Data.DataColumn("coder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoder)
            Me.columntester = New Global.System.Data.DataColumn("tester", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester)
            Me.columnupdated = New Global.System.Data.DataColumn("updated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated)
            Me.columnLstUpdt = New Global.System.Data.DataColumn("LstUpdt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstUpdt)
            Me.columnchmail = New Global.System.Data.DataColumn("chmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchmail)
            Me.columnaprbnbr = New Global.System.Data.DataColumn("aprbnbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaprbnbr)
            Me.columnptflist = New Global.System.Data.DataColumn("ptflist", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptflist)
            Me.columnPONumber = New Global.System.Data.DataColumn("PONumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONumber)
            Me.columnTargetDate = New Global.System.Data.DataColumn("TargetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetDate)
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnMsgBoard = New Global.System.Data.DataColumn("MsgBoard", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgBoard)
            Me.columnDocumentation = New Global.System.Data.DataColumn("Documentation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentation)
            Me.columnMsgBoardText = New Global.System.Data.DataColumn("MsgBoardText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgBoardText)
            Me.columnDocText = New Global.System.Data.DataColumn("DocText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocText)
            Me.columndocs = New Global.System.Data.DataColumn("docs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocs)
            Me.columncustType = New Global.System.Data.DataColumn("custType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustType)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategory)
            Me.columnmsgBoardTopic = New Global.System.Data.DataColumn("msgBoardTopic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmsgBoardTopic)
            Me.columndeliveryDate = New Global.System.Data.DataColumn("deliveryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeliveryDate)
            Me.columnopenedBy = New Global.System.Data.DataColumn("openedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopenedBy)
            Me.columndevQTR = New Global.System.Data.DataColumn("devQTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndevQTR)
            Me.columndevyear = New Global.System.Data.DataColumn("devyear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndevyear)
            Me.columnidleTime = New Global.System.Data.DataColumn("idleTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidleTime)
            Me.columnidleTime1 = New Global.System.Data.DataColumn("idleTime1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidleTime1)
            Me.columnrework = New Global.System.Data.DataColumn("rework", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrework)
            Me.columnoriginalCall = New Global.System.Data.DataColumn("originalCall", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoriginalCall)
            Me.columnfinalTester = New Global.System.Data.DataColumn("finalTester", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinalTester)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPROBNUM}, true))
            Me.columnSCID.AllowDBNull = false
            Me.columnSCID.MaxLength = 10
            Me.columnQUEUE.AllowDBNull = false
            Me.columnQUEUE.MaxLength = 6
            Me.columnPROBNUM.AllowDBNull = false
            Me.columnPROBNUM.Unique = true
            Me.columnPROBNUM.MaxLength = 7
            Me.columnABSTRACT.AllowDBNull = false
            Me.columnABSTRACT.MaxLength = 68
            Me.columnPRODUCT.AllowDBNull = false
            Me.columnPRODUCT.MaxLength = 20
            Me.columnPRBSEV.AllowDBNull = false
            Me.columnPRBSEV.MaxLength = 4
            Me.columnCUSNME.AllowDBNull = false
            Me.columnCUSNME.MaxLength = 36
            Me.columnCUSCON.AllowDBNull = false
            Me.columnCUSCON.MaxLength = 20
            Me.columnCALSTS.AllowDBNull = false
            Me.columnCALSTS.MaxLength = 1
            Me.columncaltyp.MaxLength = 2
            Me.columncusphn.AllowDBNull = false
            Me.columncusphn.MaxLength = 10
            Me.columnphnext.MaxLength = 10
            Me.columnstatus.MaxLength = 10
            Me.columntask.MaxLength = 10
            Me.columnmenuopt.MaxLength = 10
            Me.columnrelease.MaxLength = 10
            Me.columnprog.MaxLength = 10
            Me.columnCUSNUM.AllowDBNull = false
            Me.columnCUSNUM.MaxLength = 11
            Me.columnCHDOPN.AllowDBNull = false
            Me.columnfupind.AllowDBNull = false
            Me.columnfupind.MaxLength = 1
            Me.columnnewcall.AllowDBNull = false
            Me.columnnewcall.MaxLength = 1
            Me.columnlastupdate.MaxLength = 10
            Me.columnupdated.MaxLength = 20
            Me.columnchmail.MaxLength = 35
            Me.columnaprbnbr.DefaultValue = CType("0",String)
            Me.columnaprbnbr.MaxLength = 7
            Me.columnptflist.DefaultValue = CType(0,Integer)
            Me.columnPONumber.DefaultValue = CType("",String)
            Me.columnPONumber.MaxLength = 20
            Me.columnMsgBoard.DefaultValue = CType(0,Integer)
            Me.columnDocumentation.DefaultValue = CType(0,Integer)
            Me.columnMsgBoardText.DefaultValue = CType("",String)
            Me.columnMsgBoardText.MaxLength = 25
            Me.columnDocText.DefaultValue = CType("",String)
            Me.columnDocText.MaxLength = 25
            Me.columndocs.DefaultValue = CType("",String)
            Me.columndocs.MaxLength = 1
            Me.columncustType.DefaultValue = CType("",String)
            Me.columncustType.MaxLength = 2
            Me.columncategory.DefaultValue = CType(0,Decimal)
            Me.columnmsgBoardTopic.DefaultValue = CType(0,Decimal)
            Me.columnopenedBy.DefaultValue = CType("",String)
            Me.columnopenedBy.MaxLength = 10
            Me.columndevQTR.DefaultValue = CType("",String)
            Me.columndevQTR.MaxLength = 2
            Me.columndevyear.DefaultValue = CType("",String)
            Me.columndevyear.MaxLength = 2
            Me.columnidleTime.DefaultValue = CType("",String)
            Me.columnidleTime.MaxLength = 8
            Me.columnidleTime1.Caption = "idleTime"
            Me.columnrework.DefaultValue = CType(0,Decimal)
            Me.columnoriginalCall.DefaultValue = CType(0,Decimal)
            Me.columnfinalTester.DefaultValue = CType("",String)
            Me.columnfinalTester.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCALLHISTRow() As CALLHISTRow
            Return CType(Me.NewRow,CALLHISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CALLHISTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CALLHISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CALLHISTRowChangedEvent) Is Nothing) Then
                RaiseEvent CALLHISTRowChanged(Me, New CALLHISTRowChangeEvent(CType(e.Row,CALLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CALLHISTRowChangingEvent) Is Nothing) Then
                RaiseEvent CALLHISTRowChanging(Me, New CALLHISTRowChangeEvent(CType(e.Row,CALLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CALLHISTRowDeletedEvent) Is Nothing) Then
                RaiseEvent CALLHISTRowDeleted(Me, New CALLHISTRowChangeEvent(CType(e.Row,CALLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CALLHISTRowDeletingEvent) Is Nothing) Then
                RaiseEvent CALLHISTRowDeleting(Me, New CALLHISTRowChangeEvent(CType(e.Row,CALLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCALLHISTRow(ByVal row As CALLHISTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Data = New Data
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CALLHISTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub CALLHISTDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.QUEUEColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CommentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CommentsRow)
        
        Private columnPRBNBR As Global.System.Data.DataColumn
        
        Private columnCOMNT As Global.System.Data.DataColumn
        
        Private columnccount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Comments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRBNBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRBNBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CommentsRow
            Get
                Return CType(Me.Rows(index),CommentsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CommentsRowChanging As CommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CommentsRowChanged As CommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CommentsRowDeleting As CommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CommentsRowDeleted As CommentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCommentsRow(ByVal row As CommentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCommentsRow(ByVal PRBNBR As String, ByVal COMNT As String, ByVal ccount As Integer) As CommentsRow
            Dim rowCommentsRow As CommentsRow = CType(Me.NewRow,CommentsRow)
            Dim columnValuesArray() As Object = New Object() {PRBNBR, COMNT, ccount}
            rowCommentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCommentsRow)
            Return rowCommentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPRBNBRccount(ByVal PRBNBR As String, ByVal ccount As Integer) As CommentsRow
            Return CType(Me.Rows.Find(New Object() {PRBNBR, ccount}),CommentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CommentsDataTable = CType(MyBase.Clone,CommentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CommentsDataTable
        End Function
        
    End Class
    
End Class
