Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cmsauthDataTable
        Inherits Global.System.Data.TypedTableBase(Of cmsauthRow)
        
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
            attribute2.FixedValue = "cmsauthDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProspectsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProspectsRow)
        
        Private columnCPCNO As Global.System.Data.DataColumn
        
        Private columnCPNAME As Global.System.Data.DataColumn
        
        Private columnCPADD1 As Global.System.Data.DataColumn
        
        Private columnCPADD2 As Global.System.Data.DataColumn
        
        Private columnCPCITY As Global.System.Data.DataColumn
        
        Private columnCPSTATE As Global.System.Data.DataColumn
        
        Private columnCPZIP As Global.System.Data.DataColumn
        
        Private columnCPPHONE As Global.System.Data.DataColumn
        
        Private columnCPHPHN As Global.System.Data.DataColumn
        
        Private columnCPMPHN As Global.System.Data.DataColumn
        
        Private columnCPSPOUSE As Global.System.Data.DataColumn
        
        Private columnCPEMAIL As Global.System.Data.DataColumn
        
        Private columnCPPEST As Global.System.Data.DataColumn
        
        Private columnCPPSTEX As Global.System.Data.DataColumn
        
        Private columnCPNOTE1 As Global.System.Data.DataColumn
        
        Private columnCPNOTE2 As Global.System.Data.DataColumn
        
        Private columnCPSLSMN As Global.System.Data.DataColumn
        
        Private columnCPCONM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Prospects"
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
        Public ReadOnly Property CPCNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPCNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPADD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPADD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPADD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPADD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPCITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPCITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPSTATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPSTATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPHPHNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPHPHN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPMPHNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPMPHN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPSPOUSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPSPOUSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPEMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPPESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPPEST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPPSTEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPPSTEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPNOTE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPNOTE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPNOTE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPNOTE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPSLSMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPSLSMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPCONMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPCONM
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As ProspectsRow
            Get
                Return CType(Me.Rows(index),ProspectsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProspectsRowChanging As ProspectsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProspectsRowChanged As ProspectsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProspectsRowDeleting As ProspectsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProspectsRowDeleted As ProspectsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddProspectsRow(ByVal row As ProspectsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddProspectsRow( _
                    ByVal CPCNO As Decimal,  _
                    ByVal CPNAME As String,  _
                    ByVal CPADD1 As String,  _
                    ByVal CPADD2 As String,  _
                    ByVal CPCITY As String,  _
                    ByVal CPSTATE As String,  _
                    ByVal CPZIP As Decimal,  _
                    ByVal CPPHONE As Decimal,  _
                    ByVal CPHPHN As Decimal,  _
                    ByVal CPMPHN As Decimal,  _
                    ByVal CPSPOUSE As String,  _
                    ByVal CPEMAIL As String,  _
                    ByVal CPPEST As String,  _
                    ByVal CPPSTEX As Decimal,  _
                    ByVal CPNOTE1 As String,  _
                    ByVal CPNOTE2 As String,  _
                    ByVal CPSLSMN As Decimal,  _
                    ByVal CPCONM As String) As ProspectsRow
            Dim rowProspectsRow As ProspectsRow = CType(Me.NewRow,ProspectsRow)
            Dim columnValuesArray() As Object = New Object() {CPCNO, CPNAME, CPADD1, CPADD2, CPCITY, CPSTATE, CPZIP, CPPHONE, CPHPHN, CPMPHN, CPSPOUSE, CPEMAIL, CPPEST, CPPSTEX, CPNOTE1, CPNOTE2, CPSLSMN, CPCONM}
            rowProspectsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProspectsRow)
            Return rowProspectsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCPCNO(ByVal CPCNO As Decimal) As ProspectsRow
            Return CType(Me.Rows.Find(New Object() {CPCNO}),ProspectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProspectsDataTable = CType(MyBase.Clone,ProspectsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProspectsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCPCNO = MyBase.Columns("CPCNO")
            Me.columnCPNAME = MyBase.Columns("CPNAME")
            Me.columnCPADD1 = MyBase.Columns("CPADD1")
            Me.columnCPADD2 = MyBase.Columns("CPADD2")
            Me.columnCPCITY = MyBase.Columns("CPCITY")
            Me.columnCPSTATE = MyBase.Columns("CPSTATE")
            Me.columnCPZIP = MyBase.Columns("CPZIP")
            Me.columnCPPHONE = MyBase.Columns("CPPHONE")
            Me.columnCPHPHN = MyBase.Columns("CPHPHN")
            Me.columnCPMPHN = MyBase.Columns("CPMPHN")
            Me.columnCPSPOUSE = MyBase.Columns("CPSPOUSE")
            Me.columnCPEMAIL = MyBase.Columns("CPEMAIL")
            Me.columnCPPEST = MyBase.Columns("CPPEST")
            Me.columnCPPSTEX = MyBase.Columns("CPPSTEX")
            Me.columnCPNOTE1 = MyBase.Columns("CPNOTE1")
            Me.columnCPNOTE2 = MyBase.Columns("CPNOTE2")
            Me.columnCPSLSMN = MyBase.Columns("CPSLSMN")
            Me.columnCPCONM = MyBase.Columns("CPCONM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCPCNO = New Global.System.Data.DataColumn("CPCNO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPCNO)
            Me.columnCPNAME = New Global.System.Data.DataColumn("CPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPNAME)
            Me.columnCPADD1 = New Global.System.Data.DataColumn("CPADD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPADD1)
            Me.columnCPADD2 = New Global.System.Data.DataColumn("CPADD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPADD2)
            Me.columnCPCITY = New Global.System.Data.DataColumn("CPCITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPCITY)
            Me.columnCPSTATE = New Global.System.Data.DataColumn("CPSTATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPSTATE)
            Me.columnCPZIP = New Global.System.Data.DataColumn("CPZIP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPZIP)
            Me.columnCPPHONE = New Global.System.Data.DataColumn("CPPHONE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPPHONE)
            Me.columnCPHPHN = New Global.System.Data.DataColumn("CPHPHN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPHPHN)
            Me.columnCPMPHN = New Global.System.Data.DataColumn("CPMPHN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPMPHN)
            Me.columnCPSPOUSE = New Global.System.Data.DataColumn("CPSPOUSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPSPOUSE)
            Me.columnCPEMAIL = New Global.System.Data.DataColumn("CPEMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPEMAIL)
            Me.columnCPPEST = New Global.System.Data.DataColumn("CPPEST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPPEST)
            Me.columnCPPSTEX = New Global.System.Data.DataColumn("CPPSTEX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPPSTEX)
            Me.columnCPNOTE1 = New Global.System.Data.DataColumn("CPNOTE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPNOTE1)
            Me.columnCPNOTE2 = New Global.System.Data.DataColumn("CPNOTE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPNOTE2)
            Me.columnCPSLSMN = New Global.System.Data.DataColumn("CPSLSMN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPSLSMN)
            Me.columnCPCONM = New Global.System.Data.DataColumn("CPCONM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPCONM)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCPCNO}, true))
            Me.columnCPCNO.AllowDBNull = false
            Me.columnCPCNO.Unique = true
            Me.columnCPNAME.AllowDBNull = false
            Me.columnCPNAME.DefaultValue = CType("",String)
            Me.columnCPNAME.MaxLength = 100
            Me.columnCPADD1.DefaultValue = CType("",String)
            Me.columnCPADD1.MaxLength = 35
            Me.columnCPADD2.DefaultValue = CType("",String)
            Me.columnCPADD2.MaxLength = 35
            Me.columnCPCITY.DefaultValue = CType("",String)
            Me.columnCPCITY.MaxLength = 35
            Me.columnCPSTATE.DefaultValue = CType("",String)
            Me.columnCPSTATE.MaxLength = 2
            Me.columnCPZIP.DefaultValue = CType(0,Decimal)
            Me.columnCPPHONE.DefaultValue = CType(0,Decimal)
            Me.columnCPHPHN.DefaultValue = CType(0,Decimal)
            Me.columnCPMPHN.DefaultValue = CType(0,Decimal)
            Me.columnCPSPOUSE.DefaultValue = CType("",String)
            Me.columnCPSPOUSE.MaxLength = 50
            Me.columnCPEMAIL.DefaultValue = CType("",String)
            Me.columnCPEMAIL.MaxLength = 60
            Me.columnCPPEST.DefaultValue = CType("",String)
            Me.columnCPPEST.MaxLength = 15
            Me.columnCPPSTEX.DefaultValue = CType(0,Decimal)
            Me.columnCPNOTE1.DefaultValue = CType("",String)
            Me.columnCPNOTE1.MaxLength = 150
            Me.columnCPNOTE2.DefaultValue = CType("",String)
            Me.columnCPNOTE2.MaxLength = 150
            Me.columnCPSLSMN.DefaultValue = CType(0,Decimal)
            Me.columnCPCONM.DefaultValue = CType("",String)
            Me.columnCPCONM.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewProspectsRow() As ProspectsRow
            Return CType(Me.NewRow,ProspectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProspectsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProspectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProspectsRowChangedEvent) Is Nothing) Then
                RaiseEvent ProspectsRowChanged(Me, New ProspectsRowChangeEvent(CType(e.Row,ProspectsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProspectsRowChangingEvent) Is Nothing) Then
                RaiseEvent ProspectsRowChanging(Me, New ProspectsRowChangeEvent(CType(e.Row,ProspectsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProspectsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProspectsRowDeleted(Me, New ProspectsRowChangeEvent(CType(e.Row,ProspectsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
