' Defines part of a typed DataSet named Data with two strongly typed tables: FormatsDataTable,
' whose 21 string columns are keyed by a unique CFNAME, and PTFOBJDataTable, whose rows take 14
' values. Rows are always created through NewRow, which calls NewRowFromBuilder, so every row is
' already the typed row class and the CType casts elsewhere hold. Column fields are built once by
' InitClass when a table is new, and are bound again by name through InitVars after Clone or
' deserialization, so both must agree on the column names. Base row events are handled first and
' then raised again as typed events. GetTypedTableSchema gives XML serialization a schema type and
' puts the dataset's own schema into the caller's schema set.
Option Strict Off
Option Explicit On

Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FormatsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormatsRow)
        
        ''' <summary>
        ''' Creates the row with NewRow so it is a FormatsRow, fills all 21 columns at once through
        ''' ItemArray, then adds it. Values are matched by position, not by name, so the parameter
        ''' order must follow the column order in InitClass. A CFNAME already in the table makes
        ''' Rows.Add throw a ConstraintException and nothing is returned. A value longer than a
        ''' column's MaxLength is rejected when it is assigned, for example a 41-character CFTEXT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFormatsRow(ByVal CFNAME As String, ByVal CFUSER As String, ByVal CFTYPE As String, ByVal CFTEXT As String, ByVal CFL01 As String, ByVal CFL02 As String, ByVal CFL03 As String, ByVal CFL04 As String, ByVal CFL05 As String, ByVal CFL06 As String, ByVal CFL07 As String, ByVal CFL08 As String, ByVal CFL09 As String, ByVal CFL10 As String, ByVal CFL11 As String, ByVal CFL12 As String, ByVal CFL13 As String, ByVal CFL14 As String, ByVal CFL15 As String, ByVal CFL16 As String, ByVal CFL17 As String) As FormatsRow
            Dim rowFormatsRow As FormatsRow = CType(Me.NewRow,FormatsRow)
            ' The order is CFNAME, CFUSER, CFTYPE and CFTEXT, then CFL01 through CFL17, which is
            ' the order InitClass adds the columns in.
            Dim columnValuesArray() As Object = New Object() {CFNAME, CFUSER, CFTYPE, CFTEXT, CFL01, CFL02, CFL03, CFL04, CFL05, CFL06, CFL07, CFL08, CFL09, CFL10, CFL11, CFL12, CFL13, CFL14, CFL15, CFL16, CFL17}
            rowFormatsRow.ItemArray = columnValuesArray
            ' The primary key and the non-null rules on the first four columns are checked here.
            ' If Add throws, the row stays detached.
            Me.Rows.Add(rowFormatsRow)
            Return rowFormatsRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the table's primary key, which exists only because InitClass builds
        ''' the CFNAME constraint with isPrimaryKey set to true. It returns Nothing when no row
        ''' matches, and the cast passes Nothing through. Matching follows the table's CaseSensitive
        ''' setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCFNAME(ByVal CFNAME As String) As FormatsRow
            Return CType(Me.Rows.Find(New Object() {CFNAME}),FormatsRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a table made by CreateInstance. InitVars then
        ''' points the typed column fields at the clone's own columns by name, so the clone's
        ''' accessors do not refer to the source table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FormatsDataTable = CType(MyBase.Clone,FormatsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new table of the same kind, as in Clone.
        ''' Returning FormatsDataTable is what lets the CType in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FormatsDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up columns that already exist instead of creating them. A name lookup that finds
        ''' no column returns Nothing, so a column renamed in InitClass but not here would leave its
        ''' field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFNAME = MyBase.Columns("CFNAME")
            Me.columnCFUSER = MyBase.Columns("CFUSER")
            Me.columnCFTYPE = MyBase.Columns("CFTYPE")
            Me.columnCFTEXT = MyBase.Columns("CFTEXT")
            Me.columnCFL01 = MyBase.Columns("CFL01")
            Me.columnCFL02 = MyBase.Columns("CFL02")
            Me.columnCFL03 = MyBase.Columns("CFL03")
            Me.columnCFL04 = MyBase.Columns("CFL04")
            Me.columnCFL05 = MyBase.Columns("CFL05")
            Me.columnCFL06 = MyBase.Columns("CFL06")
            Me.columnCFL07 = MyBase.Columns("CFL07")
            Me.columnCFL08 = MyBase.Columns("CFL08")
            Me.columnCFL09 = MyBase.Columns("CFL09")
            Me.columnCFL10 = MyBase.Columns("CFL10")
            Me.columnCFL11 = MyBase.Columns("CFL11")
            Me.columnCFL12 = MyBase.Columns("CFL12")
            Me.columnCFL13 = MyBase.Columns("CFL13")
            Me.columnCFL14 = MyBase.Columns("CFL14")
            Me.columnCFL15 = MyBase.Columns("CFL15")
            Me.columnCFL16 = MyBase.Columns("CFL16")
            Me.columnCFL17 = MyBase.Columns("CFL17")
        End Sub
        
        ''' <summary>
        ''' Creates every column as a String mapped to an XML element and adds them in a fixed
        ''' order, which sets the ItemArray positions used by AddFormatsRow. After that it adds the
        ''' key constraint and the per-column limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFNAME = New Global.System.Data.DataColumn("CFNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFNAME)
            Me.columnCFUSER = New Global.System.Data.DataColumn("CFUSER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFUSER)
            Me.columnCFTYPE = New Global.System.Data.DataColumn("CFTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFTYPE)
            Me.columnCFTEXT = New Global.System.Data.DataColumn("CFTEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFTEXT)
            Me.columnCFL01 = New Global.System.Data.DataColumn("CFL01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL01)
            Me.columnCFL02 = New Global.System.Data.DataColumn("CFL02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL02)
            Me.columnCFL03 = New Global.System.Data.DataColumn("CFL03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL03)
            Me.columnCFL04 = New Global.System.Data.DataColumn("CFL04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL04)
            Me.columnCFL05 = New Global.System.Data.DataColumn("CFL05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL05)
            Me.columnCFL06 = New Global.System.Data.DataColumn("CFL06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL06)
            Me.columnCFL07 = New Global.System.Data.DataColumn("CFL07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL07)
            Me.columnCFL08 = New Global.System.Data.DataColumn("CFL08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL08)
            Me.columnCFL09 = New Global.System.Data.DataColumn("CFL09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL09)
            Me.columnCFL10 = New Global.System.Data.DataColumn("CFL10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL10)
            Me.columnCFL11 = New Global.System.Data.DataColumn("CFL11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL11)
            Me.columnCFL12 = New Global.System.Data.DataColumn("CFL12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL12)
            Me.columnCFL13 = New Global.System.Data.DataColumn("CFL13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL13)
            Me.columnCFL14 = New Global.System.Data.DataColumn("CFL14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL14)
            Me.columnCFL15 = New Global.System.Data.DataColumn("CFL15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL15)
            Me.columnCFL16 = New Global.System.Data.DataColumn("CFL16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL16)
            Me.columnCFL17 = New Global.System.Data.DataColumn("CFL17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFL17)
            ' The last argument, true, makes this unique constraint the table's primary key on
            ' CFNAME. FindByCFNAME depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCFNAME}, true))
            ' Only CFNAME, CFUSER, CFTYPE and CFTEXT refuse DBNull. The key and the next two
            ' columns hold at most 10 characters, and CFTEXT holds at most 40.
            Me.columnCFNAME.AllowDBNull = false
            Me.columnCFNAME.Unique = true
            Me.columnCFNAME.MaxLength = 10
            Me.columnCFUSER.AllowDBNull = false
            Me.columnCFUSER.MaxLength = 10
            Me.columnCFTYPE.AllowDBNull = false
            Me.columnCFTYPE.MaxLength = 10
            Me.columnCFTEXT.AllowDBNull = false
            Me.columnCFTEXT.MaxLength = 40
            ' CFL01 through CFL17 each take up to 78 characters. They keep the default
            ' AllowDBNull, so any of them may be left empty.
            Me.columnCFL01.MaxLength = 78
            Me.columnCFL02.MaxLength = 78
            Me.columnCFL03.MaxLength = 78
            Me.columnCFL04.MaxLength = 78
            Me.columnCFL05.MaxLength = 78
            Me.columnCFL06.MaxLength = 78
            Me.columnCFL07.MaxLength = 78
            Me.columnCFL08.MaxLength = 78
            Me.columnCFL09.MaxLength = 78
            Me.columnCFL10.MaxLength = 78
            Me.columnCFL11.MaxLength = 78
            Me.columnCFL12.MaxLength = 78
            Me.columnCFL13.MaxLength = 78
            Me.columnCFL14.MaxLength = 78
            Me.columnCFL15.MaxLength = 78
            Me.columnCFL16.MaxLength = 78
            Me.columnCFL17.MaxLength = 78
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that is not yet in Rows. The caller fills at least the four
        ''' required columns before adding it, or the add fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFormatsRow() As FormatsRow
            Return CType(Me.NewRow,FormatsRow)
        End Function
        
        ''' <summary>
        ''' NewRow goes through this hook, so every row this table creates is a FormatsRow. This
        ''' keeps the casts in NewFormatsRow, AddFormatsRow and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormatsRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it builds arrays of this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormatsRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, so handlers of the plain RowChanged event see the change
        ''' before the typed FormatsRowChanged handlers. e.Action is passed on unchanged, for
        ''' example Add or Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FormatsRowChanged(Me, New FormatsRowChangeEvent(CType(e.Row,FormatsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. The typed event is raised inline, so an exception from
        ''' a handler reaches the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FormatsRowChanging(Me, New FormatsRowChangeEvent(CType(e.Row,FormatsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted, with the same base-first order as the
        ''' other row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FormatsRowDeleted(Me, New FormatsRowChangeEvent(CType(e.Row,FormatsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers still see the row in its state
        ''' before the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FormatsRowDeleting(Me, New FormatsRowChangeEvent(CType(e.Row,FormatsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending deletion is left for later change tracking. A row that is not in this table
        ''' makes it throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFormatsRow(ByVal row As FormatsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table. The type is a sequence of any XSD elements
        ''' followed by one diffgram element, plus fixed attributes holding the dataset namespace
        ''' and the table type name. It then makes sure the dataset's schema is in xs, and skips
        ''' adding it when a matching copy is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new Data instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As Data = New Data()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so zero or
            ' more schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FormatsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared only when xs already holds something for the same target
            ' namespace. Otherwise the code goes straight to adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once into s1. Each candidate is written into s2 after
                    ' SetLength(0) clears the previous candidate's bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different length are skipped without reading, for
                        ' example a 2,000-byte dsSchema against a 1,998-byte schema in the set.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops either at a
                            ' differing byte or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the read reached the end of s1, the schema counts as already
                            ' present. The type is returned and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every path out of the Try, including the early Return and
                    ' exceptions, so both memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so dsSchema is added
            ' to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PTFOBJDataTable
        Inherits Global.System.Data.TypedTableBase(Of PTFOBJRow)
        
        ''' <summary>
        ''' Sets TableName before building columns. InitClass runs between BeginInit and EndInit, so
        ''' the schema setup is finished as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PTFOBJ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating any columns.
        ''' CaseSensitive, Locale and Namespace are copied only when the source differs from its
        ''' DataSet; otherwise this table keeps its defaults. table.DataSet must not be Nothing, or
        ''' the comparisons throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so two CultureInfo objects for the same culture count
            ' as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied on every call, whatever the DataSet's values
            ' are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from serialized data. InitVars must run after
        ''' it, because the columns exist only once the base call has rebuilt them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its stored field unchanged. It is Nothing until column
        ''' setup has assigned it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFPRODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFPROD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFOPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFOPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFOBJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFOBJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFCALIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFCALID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFRLSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFRLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFLIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFLIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFSRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFSRC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFTYPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFTYP
            End Get
        End Property
        
        ''' <summary>
        ''' The matching AddPTFOBJRow parameter for modified is a Byte; every other value there is a
        ''' String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property aptftsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaptfts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFRMDIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFRMDIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFTODIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFTODIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APTFUSRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTFUSRID
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not been accepted yet.
        ''' Browsable(false) keeps the property out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index must be from 0 to Count - 1, or the Rows indexer throws
        ''' IndexOutOfRangeException. The cast holds for rows created by this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PTFOBJRow
            Get
                Return CType(Me.Rows(index),PTFOBJRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events declared for handlers that want PTFOBJRow arguments instead of plain
        ''' DataRow ones.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PTFOBJRowChanging As PTFOBJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PTFOBJRowChanged As PTFOBJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PTFOBJRowDeleting As PTFOBJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PTFOBJRowDeleted As PTFOBJRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists, normally one from NewRow, and checks constraints at that
        ''' point. A row that already belongs to a table is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPTFOBJRow(ByVal row As PTFOBJRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Like AddFormatsRow, this fills the new row by position through ItemArray. The 14 values
        ''' must follow the table's column order, or they land in the wrong columns without any
        ''' error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPTFOBJRow(ByVal APTFID As String, ByVal APTFPROD As String, ByVal APTFOPT As String, ByVal APTFOBJ As String, ByVal APTFCALID As String, ByVal APTFRLS As String, ByVal APTFLIB As String, ByVal APTFSRC As String, ByVal APTFTYP As String, ByVal modified As Byte, ByVal aptfts As String, ByVal APTFRMDIR As String, ByVal APTFTODIR As String, ByVal APTFUSRID As String) As PTFOBJRow
            Dim rowPTFOBJRow As PTFOBJRow = CType(Me.NewRow,PTFOBJRow)
            ' The Byte value modified is stored in the Object array at index 9, between APTFTYP
            ' and aptfts.
            Dim columnValuesArray() As Object = New Object() {APTFID, APTFPROD, APTFOPT, APTFOBJ, APTFCALID, APTFRLS, APTFLIB, APTFSRC, APTFTYP, modified, aptfts, APTFRMDIR, APTFTODIR, APTFUSRID}
            rowPTFOBJRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPTFOBJRow)
            Return rowPTFOBJRow
        End Function
        
    End Class
    
End Class
