Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCUSNUM = MyBase.Columns("CUSNUM")
            Me.columnCUSLOC = MyBase.Columns("CUSLOC")
            Me.columnENTNUM = MyBase.Columns("ENTNUM")
            Me.columnCUSNME = MyBase.Columns("CUSNME")
            Me.columnCUSAD1 = MyBase.Columns("CUSAD1")
            Me.columnCUSAD2 = MyBase.Columns("CUSAD2")
            Me.columnCUSAD3 = MyBase.Columns("CUSAD3")
            Me.columnCUSAD4 = MyBase.Columns("CUSAD4")
            Me.columnCUSCTY = MyBase.Columns("CUSCTY")
            Me.columnCUSZP1 = MyBase.Columns("CUSZP1")
            Me.columnCUSCON = MyBase.Columns("CUSCON")
            Me.columnCUSEXT = MyBase.Columns("CUSEXT")
            Me.columnADJTIM = MyBase.Columns("ADJTIM")
            Me.columnCUSPRD = MyBase.Columns("CUSPRD")
            Me.columnCMMENT = MyBase.Columns("CMMENT")
            Me.columnCUSST = MyBase.Columns("CUSST")
            Me.columnOF2TXT = MyBase.Columns("OF2TXT")
            Me.columnOF1TXT = MyBase.Columns("OF1TXT")
            Me.columnCUSPHN = MyBase.Columns("CUSPHN")
            Me.columnCUSFD1 = MyBase.Columns("CUSFD1")
            Me.columnCUSFD2 = MyBase.Columns("CUSFD2")
            Me.columnCEMAIL = MyBase.Columns("CEMAIL")
            Me.columnCUSFAX = MyBase.Columns("CUSFAX")
            Me.columnCSDSC4 = MyBase.Columns("CSDSC4")
            Me.columnCSMEMO = MyBase.Columns("CSMEMO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCUSNUM = New Global.System.Data.DataColumn("CUSNUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSNUM)
            Me.columnCUSLOC = New Global.System.Data.DataColumn("CUSLOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSLOC)
            Me.columnENTNUM = New Global.System.Data.DataColumn("ENTNUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTNUM)
            Me.columnCUSNME = New Global.System.Data.DataColumn("CUSNME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSNME)
            Me.columnCUSAD1 = New Global.System.Data.DataColumn("CUSAD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSAD1)
            Me.columnCUSAD2 = New Global.System.Data.DataColumn("CUSAD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSAD2)
            Me.columnCUSAD3 = New Global.System.Data.DataColumn("CUSAD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSAD3)
            Me.columnCUSAD4 = New Global.System.Data.DataColumn("CUSAD4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSAD4)
            Me.columnCUSCTY = New Global.System.Data.DataColumn("CUSCTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSCTY)
            Me.columnCUSZP1 = New Global.System.Data.DataColumn("CUSZP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSZP1)
            Me.columnCUSCON = New Global.System.Data.DataColumn("CUSCON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSCON)
            Me.columnCUSEXT = New Global.System.Data.DataColumn("CUSEXT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSEXT)
            Me.columnADJTIM = New Global.System.Data.DataColumn("ADJTIM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADJTIM)
            Me.columnCUSPRD = New Global.System.Data.DataColumn("CUSPRD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSPRD)
            Me.columnCMMENT = New Global.System.Data.DataColumn("CMMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCMMENT)
            Me.columnCUSST = New Global.System.Data.DataColumn("CUSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSST)
            Me.columnOF2TXT = New Global.System.Data.DataColumn("OF2TXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOF2TXT)
            Me.columnOF1TXT = New Global.System.Data.DataColumn("OF1TXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOF1TXT)
            Me.columnCUSPHN = New Global.System.Data.DataColumn("CUSPHN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSPHN)
            Me.columnCUSFD1 = New Global.System.Data.DataColumn("CUSFD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSFD1)
            Me.columnCUSFD2 = New Global.System.Data.DataColumn("CUSFD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSFD2)
            Me.columnCEMAIL = New Global.System.Data.DataColumn("CEMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEMAIL)
            Me.columnCUSFAX = New Global.System.Data.DataColumn("CUSFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSFAX)
            Me.columnCSDSC4 = New Global.System.Data.DataColumn("CSDSC4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSDSC4)
            Me.columnCSMEMO = New Global.System.Data.DataColumn("CSMEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSMEMO)
            Me.columnCUSNUM.AllowDBNull = false
            Me.columnCUSNUM.MaxLength = 11
            Me.columnCUSLOC.AllowDBNull = false
            Me.columnCUSLOC.MaxLength = 6
            Me.columnENTNUM.MaxLength = 15
            Me.columnCUSNME.AllowDBNull = false
            Me.columnCUSNME.MaxLength = 36
            Me.columnCUSAD1.AllowDBNull = false
            Me.columnCUSAD1.MaxLength = 34
            Me.columnCUSAD2.MaxLength = 34
            Me.columnCUSAD3.MaxLength = 34
            Me.columnCUSAD4.MaxLength = 34
            Me.columnCUSCTY.AllowDBNull = false
            Me.columnCUSCTY.MaxLength = 34
            Me.columnCUSZP1.AllowDBNull = false
            Me.columnCUSZP1.MaxLength = 5
            Me.columnCUSCON.AllowDBNull = false
            Me.columnCUSCON.MaxLength = 20
            Me.columnCUSPRD.MaxLength = 20
            Me.columnCMMENT.MaxLength = 58
            Me.columnCUSST.MaxLength = 3
            Me.columnOF2TXT.MaxLength = 15
            Me.columnOF1TXT.MaxLength = 15
            Me.columnCUSFD1.MaxLength = 20
            Me.columnCUSFD2.MaxLength = 20
            Me.columnCEMAIL.MaxLength = 35
            Me.columnCUSFAX.MaxLength = 10
            Me.columnCSDSC4.MaxLength = 10
            Me.columnCSMEMO.DefaultValue = CType("",Object)
            Me.columnCSMEMO.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCustomerRow() As CustomerRow
            Return CType(Me.NewRow,CustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustomerRowChanged(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustomerRowChanging(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustomerRowDeleted(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustomerRowDeleting(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCustomerRow(ByVal row As CustomerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Data = New Data()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CallFilesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CallFilesRow)
        
        Private columnPRBNBR As Global.System.Data.DataColumn
        
        Private columnPRBFILE1 As Global.System.Data.DataColumn
        
        Private columnPRBFILE2 As Global.System.Data.DataColumn
        
        Private columnPRBFILE3 As Global.System.Data.DataColumn
        
        Private columnprbfile4 As Global.System.Data.DataColumn
        
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnPRBFILE1P As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CallFiles"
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
        Public ReadOnly Property PRBFILE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRBFILE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRBFILE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRBFILE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRBFILE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRBFILE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property prbfile4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnprbfile4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRBFILE1PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRBFILE1P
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CallFilesRow
            Get
                Return CType(Me.Rows(index),CallFilesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CallFilesRowChanging As CallFilesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CallFilesRowChanged As CallFilesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CallFilesRowDeleting As CallFilesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CallFilesRowDeleted As CallFilesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCallFilesRow(ByVal row As CallFilesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCallFilesRow(ByVal PRBNBR As String, ByVal PRBFILE1() As Byte, ByVal PRBFILE2() As Byte, ByVal PRBFILE3() As Byte, ByVal prbfile4() As Byte, ByVal SEQ As Integer, ByVal PRBFILE1P As String) As CallFilesRow
            Dim rowCallFilesRow As CallFilesRow = CType(Me.NewRow,CallFilesRow)
            Dim columnValuesArray() As Object = New Object() {PRBNBR, PRBFILE1, PRBFILE2, PRBFILE3, prbfile4, SEQ, PRBFILE1P}
            rowCallFilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCallFilesRow)
            Return rowCallFilesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPRBNBR(ByVal PRBNBR As String) As CallFilesRow
            Return CType(Me.Rows.Find(New Object() {PRBNBR}),CallFilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CallFilesDataTable = CType(MyBase.Clone,CallFilesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CallFilesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPRBNBR = MyBase.Columns("PRBNBR")
            Me.columnPRBFILE1 = MyBase.Columns("PRBFILE1")
            Me.columnPRBFILE2 = MyBase.Columns("PRBFILE2")
            Me.columnPRBFILE3 = MyBase.Columns("PRBFILE3")
            Me.columnprbfile4 = MyBase.Columns("prbfile4")
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnPRBFILE1P = MyBase.Columns("PRBFILE1P")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPRBNBR = New Global.System.Data.DataColumn("PRBNBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRBNBR)
            Me.columnPRBFILE1 = New Global.System.Data.DataColumn("PRBFILE1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRBFILE1)
            Me.columnPRBFILE2 = New Global.System.Data.DataColumn("PRBFILE2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRBFILE2)
            Me.columnPRBFILE3 = New Global.System.Data.DataColumn("PRBFILE3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRBFILE3)
            Me.columnprbfile4 = New Global.System.Data.DataColumn("prbfile4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprbfile4)
            Me.columnSEQ = New Global.System.Data.DataColumn("SEQ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnPRBFILE1P = New Global.System.Data.DataColumn("PRBFILE1P", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRBFILE1P)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPRBNBR}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CallFilesKey1", New Global.System.Data.DataColumn() {Me.columnPRBNBR, Me.columnSEQ}, false))
            Me.columnPRBNBR.AllowDBNull = false
            Me.columnPRBNBR.Unique = true
            Me.columnPRBNBR.MaxLength = 10
            Me.columnPRBFILE1P.MaxLength = 50
        End Sub
        
    End Class
    
End Class
