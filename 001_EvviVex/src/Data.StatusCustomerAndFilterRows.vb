' Typed row wrappers for the tables of the Data dataset. Each row class stores a reference to its
' owning typed table when it is built, then exposes every column as a property that reads or
' writes the row's cell through that table's DataColumn object. Reads cast the boxed cell value to
' the property's .NET type, so a DBNull cell cannot come back as a value. Where a column may hold
' DBNull, the getter turns the failed cast into a StrongTypingException, and the class adds an
' Is...Null / Set...Null pair to test or clear that cell. Writes go through the DataRow indexer,
' so the table's column types, constraints, change events and row-state tracking all apply.
' Constructors are Friend and need a DataRowBuilder, which a DataTable supplies when it creates a
' row.
Option Strict Off
Option Explicit On

Partial Public Class Data
	Inherits System.Data.DataSet
	
	''' <summary>
	''' Row view over the StatusTypes table with two String columns, Opt and text. Neither getter
	''' checks for DBNull, so both cells must be filled before they are read.
	''' </summary>
	Public Class StatusTypesRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' The StatusTypesDataTable that owns this row, stored once at construction. Every property
		''' can then index the row by the table's DataColumn objects instead of by column name.
		''' </summary>
		Private tableStatusTypes As StatusTypesDataTable
		
		''' <summary>
		''' DebuggerNonUserCode makes the debugger step over these members by default, so
		''' breakpoints belong in the calling code rather than in these accessors.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			' The base constructor attaches the row to the table carried by the builder. Me.Table
			' is only usable after this call, which is why the cast on the next line must come
			' after it.
			MyBase.New(rb)
			' If the builder belongs to a table that is not a StatusTypesDataTable, this cast
			' throws InvalidCastException and no row is produced.
			Me.tableStatusTypes = CType(Me.Table,StatusTypesDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Opt() As String
			Get
				' Indexing by the DataColumn reads the current version of the cell. A DBNull cell
				' makes the String conversion throw InvalidCastException, because this getter has
				' no guard and there is no IsOptNull helper.
				Return CType(Me(Me.tableStatusTypes.OptColumn),String)
			End Get
			Set
				' Assigning through the indexer lets the table check the value against the column,
				' raises the column-change events and moves an Unchanged row to Modified.
				Me(Me.tableStatusTypes.OptColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property text() As String
			Get
				' Same read path as Opt: a DBNull cell reaches the caller as a raw
				' InvalidCastException rather than a StrongTypingException.
				Return CType(Me(Me.tableStatusTypes.textColumn),String)
			End Get
			Set
				Me(Me.tableStatusTypes.textColumn) = value
			End Set
		End Property
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class Customer_ContactRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' Plays the same role as tableStatusTypes, here giving access to the column objects CMCNO
		''' through CMDEFAULT of the Customer_ContactDataTable that created the row.
		''' </summary>
		Private tableCustomer_Contact As Customer_ContactDataTable
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' Construction fails with InvalidCastException unless the row's table is a
			' Customer_ContactDataTable.
			Me.tableCustomer_Contact = CType(Me.Table,Customer_ContactDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMCNO() As String
			Get
				' Each of the nine properties of Customer_ContactRow reads its cell with a plain
				' String conversion and has no null helper. Every column must therefore hold a
				' value before it is read, since a DBNull cell throws InvalidCastException.
				Return CType(Me(Me.tableCustomer_Contact.CMCNOColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMCNOColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMCTNM() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMCTNMColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMCTNMColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMCTY() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMCTYColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMCTYColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMPHON() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMPHONColumn),String)
			End Get
			Set
				' CMPHON, CMEXT and CMFAX are text here, while Phone and FaxNumber in
				' Customer_MasterRow are Decimal. Copying between them relies on the implicit
				' conversions Option Strict Off allows: the text "8005550100" becomes 8005550100D,
				' but text containing a dash or letters throws InvalidCastException.
				Me(Me.tableCustomer_Contact.CMPHONColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMEXT() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMEXTColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMEXTColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMFAX() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMFAXColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMFAXColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMEADR() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMEADRColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMEADRColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMPMCO() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMPMCOColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMPMCOColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMDEFAULT() As String
			Get
				Return CType(Me(Me.tableCustomer_Contact.CMDEFAULTColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact.CMDEFAULTColumn) = value
			End Set
		End Property
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class Customer_MasterRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' The Customer_MasterDataTable this row belongs to, cached in the constructor. It is used
		''' by all seventeen column properties and by the six pairs of null helpers below.
		''' </summary>
		Private tableCustomer_Master As Customer_MasterDataTable
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' Fails with InvalidCastException if the builder's table is not a
			' Customer_MasterDataTable.
			Me.tableCustomer_Master = CType(Me.Table,Customer_MasterDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CustomerNumber() As Decimal
			Get
				' CustomerNumber is converted straight to Decimal: a cell holding 1042 returns
				' 1042D. Like Phone, FaxNumber and Version, it has no null helper, so a DBNull
				' cell throws InvalidCastException.
				Return CType(Me(Me.tableCustomer_Master.CustomerNumberColumn),Decimal)
			End Get
			Set
				Me(Me.tableCustomer_Master.CustomerNumberColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CompanyName() As String
			Get
				Return CType(Me(Me.tableCustomer_Master.CompanyNameColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.CompanyNameColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CustomerFName() As String
			Get
				Return CType(Me(Me.tableCustomer_Master.CustomerFNameColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.CustomerFNameColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CustomerLName() As String
			Get
				Return CType(Me(Me.tableCustomer_Master.CustomerLNameColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.CustomerLNameColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property LookupName() As String
			Get
				' LookupName is an ordinary String column with no guard, like CompanyName through
				' Zip, so it must be filled before it is read.
				Return CType(Me(Me.tableCustomer_Master.LookupNameColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.LookupNameColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Address() As String
			Get
				Return CType(Me(Me.tableCustomer_Master.AddressColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.AddressColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property City() As String
			Get
				Return CType(Me(Me.tableCustomer_Master.CityColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.CityColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property State() As String
			Get
				Return CType(Me(Me.tableCustomer_Master.StateColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.StateColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Phone() As Decimal
			Get
				' Phone is held as a Decimal, so digits are kept but formatting is not: a stored
				' 0123 comes back as 123 and separators never survive. Any display format has to
				' be applied by the caller.
				Return CType(Me(Me.tableCustomer_Master.PhoneColumn),Decimal)
			End Get
			Set
				Me(Me.tableCustomer_Master.PhoneColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Zip() As String
			Get
				Return CType(Me(Me.tableCustomer_Master.ZipColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.ZipColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property FaxNumber() As Decimal
			Get
				Return CType(Me(Me.tableCustomer_Master.FaxNumberColumn),Decimal)
			End Get
			Set
				Me(Me.tableCustomer_Master.FaxNumberColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Version() As Decimal
			Get
				' Version is read as a Decimal with no DBNull guard, so rows loaded without a
				' value in this column cannot be read through this property.
				Return CType(Me(Me.tableCustomer_Master.VersionColumn),Decimal)
			End Get
			Set
				Me(Me.tableCustomer_Master.VersionColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property POReq() As String
			Get
				' POReq is the last unguarded column of this class. From SuppID onward, each
				' property is one that may hold DBNull and has an Is...Null / Set...Null pair.
				Return CType(Me(Me.tableCustomer_Master.POReqColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Master.POReqColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property SuppID() As String
			Get
				' The Try turns a failed conversion into a StrongTypingException that names the
				' column and table, which is more useful to a caller than a bare cast error.
				Try 
					Return CType(Me(Me.tableCustomer_Master.SuppIDColumn),String)
				Catch e As System.InvalidCastException
					' The caught InvalidCastException is passed as the inner exception, so the
					' original conversion failure remains available to whoever handles the
					' StrongTypingException.
					Throw New System.Data.StrongTypingException("The value for column 'SuppID' in table 'Customer_Master' is DBNull.", e)
				End Try
			End Get
			Set
				' Only String values pass through this setter, because a DBNull argument fails the
				' conversion to String. SetSuppIDNull is therefore the way to clear the cell.
				Me(Me.tableCustomer_Master.SuppIDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property DataLib() As String
			Get
				Try 
					' Same guarded read as SuppID: call IsDataLibNull first to avoid the
					' StrongTypingException on an empty cell.
					Return CType(Me(Me.tableCustomer_Master.DataLibColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'DataLib' in table 'Customer_Master' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCustomer_Master.DataLibColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property ASPSys() As String
			Get
				Try 
					Return CType(Me(Me.tableCustomer_Master.ASPSysColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'ASPSys' in table 'Customer_Master' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCustomer_Master.ASPSysColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property iASP() As String
			Get
				Try 
					' iASP follows the same guarded pattern. Its companion helpers are IsiASPNull
					' and SetiASPNull, which keep the column name's casing.
					Return CType(Me(Me.tableCustomer_Master.iASPColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'iASP' in table 'Customer_Master' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCustomer_Master.iASPColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property csmemo() As String
			Get
				Try 
					' csmemo is guarded the same way. The getter throws on DBNull, so callers that
					' display the value should test IscsmemoNull first and supply their own text
					' when it returns True.
					Return CType(Me(Me.tableCustomer_Master.csmemoColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'csmemo' in table 'Customer_Master' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCustomer_Master.csmemoColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CustSupID() As String
			Get
				Try 
					Return CType(Me(Me.tableCustomer_Master.CustSupIDColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'CustSupID' in table 'Customer_Master' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCustomer_Master.CustSupIDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsSuppIDNull() As Boolean
			' IsNull checks the current version of the cell for DBNull without converting it. For
			' example, after SetSuppIDNull this returns True, and reading SuppID would throw
			' StrongTypingException.
			Return Me.IsNull(Me.tableCustomer_Master.SuppIDColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetSuppIDNull()
			' System.Convert.DBNull is the DBNull.Value instance. Writing it goes through the same
			' indexer, so change events fire and the row is marked Modified. A column that
			' disallows nulls rejects it with NoNullAllowedException.
			Me(Me.tableCustomer_Master.SuppIDColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsDataLibNull() As Boolean
			' Pairs with the DataLib getter: a True result means the getter would throw, and False
			' means it returns the stored String.
			Return Me.IsNull(Me.tableCustomer_Master.DataLibColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetDataLibNull()
			Me(Me.tableCustomer_Master.DataLibColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsASPSysNull() As Boolean
			Return Me.IsNull(Me.tableCustomer_Master.ASPSysColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetASPSysNull()
			' Clears ASPSys in the same way as SetSuppIDNull. After this call IsASPSysNull returns
			' True until a String is assigned again.
			Me(Me.tableCustomer_Master.ASPSysColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsiASPNull() As Boolean
			Return Me.IsNull(Me.tableCustomer_Master.iASPColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetiASPNull()
			Me(Me.tableCustomer_Master.iASPColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IscsmemoNull() As Boolean
			Return Me.IsNull(Me.tableCustomer_Master.csmemoColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetcsmemoNull()
			Me(Me.tableCustomer_Master.csmemoColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsCustSupIDNull() As Boolean
			' Test for CustSupID, the last guarded column. It is the only safe check before
			' reading CustSupID on rows whose cell may be empty.
			Return Me.IsNull(Me.tableCustomer_Master.CustSupIDColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetCustSupIDNull()
			Me(Me.tableCustomer_Master.CustSupIDColumn) = System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class Customer_Contact_CityRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' Cached Customer_Contact_CityDataTable that owns this single-column row. It is set in the
		''' constructor and used only by CMCTY.
		''' </summary>
		Private tableCustomer_Contact_City As Customer_Contact_CityDataTable
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableCustomer_Contact_City = CType(Me.Table,Customer_Contact_CityDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CMCTY() As String
			Get
				' This CMCTY belongs to its own table, separate from Customer_ContactRow.CMCTY, so
				' changing one never changes the other. It has no DBNull guard.
				Return CType(Me(Me.tableCustomer_Contact_City.CMCTYColumn),String)
			End Get
			Set
				Me(Me.tableCustomer_Contact_City.CMCTYColumn) = value
			End Set
		End Property
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class IFSTokenRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' Cached IFSTokenDataTable, giving the IFTOKEN and IFDIR properties their column objects.
		''' </summary>
		Private tableIFSToken As IFSTokenDataTable
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableIFSToken = CType(Me.Table,IFSTokenDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property IFTOKEN() As String
			Get
				' IFTOKEN and IFDIR are both unguarded String reads, so a row with either cell at
				' DBNull throws InvalidCastException when that property is read.
				Return CType(Me(Me.tableIFSToken.IFTOKENColumn),String)
			End Get
			Set
				Me(Me.tableIFSToken.IFTOKENColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property IFDIR() As String
			Get
				Return CType(Me(Me.tableIFSToken.IFDIRColumn),String)
			End Get
			Set
				Me(Me.tableIFSToken.IFDIRColumn) = value
			End Set
		End Property
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class Special_InstructionsRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' Cached Special_InstructionsDataTable for this row. It serves cmcno, cmins, cmspd and the
		''' cmspd null helpers.
		''' </summary>
		Private tableSpecial_Instructions As Special_InstructionsDataTable
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableSpecial_Instructions = CType(Me.Table,Special_InstructionsDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property cmcno() As Decimal
			Get
				' cmcno is a Decimal here, while Customer_ContactRow.CMCNO is a String. Matching
				' them needs a conversion: under Option Strict Off, the text "1042" compares as
				' 1042D, and text with non-digits throws InvalidCastException.
				Return CType(Me(Me.tableSpecial_Instructions.cmcnoColumn),Decimal)
			End Get
			Set
				Me(Me.tableSpecial_Instructions.cmcnoColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property cmins() As String
			Get
				' cmins has no null helper, so unlike cmspd it must hold a value before it is
				' read.
				Return CType(Me(Me.tableSpecial_Instructions.cminsColumn),String)
			End Get
			Set
				Me(Me.tableSpecial_Instructions.cminsColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property cmspd() As String
			Get
				Try 
					' cmspd is the only column of this row that may be DBNull. A failed read
					' becomes a StrongTypingException, so IscmspdNull should be checked first.
					Return CType(Me(Me.tableSpecial_Instructions.cmspdColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'cmspd' in table 'Special_Instructions' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableSpecial_Instructions.cmspdColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IscmspdNull() As Boolean
			Return Me.IsNull(Me.tableSpecial_Instructions.cmspdColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetcmspdNull()
			' Stores DBNull in cmspd through the indexer, marking the row Modified. Reading cmspd
			' afterwards throws until a String is assigned.
			Me(Me.tableSpecial_Instructions.cmspdColumn) = System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class Call_FiltersRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' Cached Call_FiltersDataTable used by Product, Selected, prodMod and their null helpers.
		''' </summary>
		Private tableCall_Filters As Call_FiltersDataTable
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableCall_Filters = CType(Me.Table,Call_FiltersDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Product() As String
			Get
				' Product is read with no DBNull guard, so every Call_Filters row needs a Product
				' value before this property is used.
				Return CType(Me(Me.tableCall_Filters.ProductColumn),String)
			End Get
			Set
				Me(Me.tableCall_Filters.ProductColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property Selected() As Byte
			Get
				Try 
					' Selected converts the cell to Byte, so only values from 0 to 255 can be
					' returned: a stored 1 gives 1. A DBNull cell is reported as
					' StrongTypingException by the Catch below.
					Return CType(Me(Me.tableCall_Filters.SelectedColumn),Byte)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'Selected' in table 'Call_Filters' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCall_Filters.SelectedColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property prodMod() As Integer
			Get
				Try 
					' prodMod converts the cell to Integer. A stored 3 returns 3, and an empty
					' cell is reported as StrongTypingException rather than read as 0.
					Return CType(Me(Me.tableCall_Filters.prodModColumn),Integer)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("The value for column 'prodMod' in table 'Call_Filters' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCall_Filters.prodModColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsSelectedNull() As Boolean
			' Returns True when Selected holds DBNull. Callers that treat a missing flag as
			' unselected must make that choice themselves, because the getter throws instead of
			' returning a default.
			Return Me.IsNull(Me.tableCall_Filters.SelectedColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetSelectedNull()
			' Clears Selected to DBNull. IsSelectedNull then returns True until a Byte is
			' assigned.
			Me(Me.tableCall_Filters.SelectedColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsprodModNull() As Boolean
			Return Me.IsNull(Me.tableCall_Filters.prodModColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetprodModNull()
			' Clears prodMod to DBNull. Reading prodMod afterwards raises StrongTypingException
			' until an Integer is stored.
			Me(Me.tableCall_Filters.prodModColumn) = System.Convert.DBNull
		End Sub
	End Class
	
	Partial Public Class cms_notifyRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' Same construction pattern as the other rows. The builder binds the row to its table
		''' before the cast below runs.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' Stores the cms_notifyDataTable in tablecms_notify so cn_queue can reach its column.
			' A builder from any other table type makes this cast throw InvalidCastException.
			Me.tablecms_notify = CType(Me.Table,cms_notifyDataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property cn_queue() As Integer
			Get
				' cn_queue is read as Integer with no DBNull guard, so an empty cell throws
				' InvalidCastException instead of returning 0.
				Return CType(Me(Me.tablecms_notify.cn_queueColumn),Integer)
			End Get
			Set
				' Writing through the indexer applies the table's column checks and marks an
				' Unchanged row as Modified, as with every other setter here.
				Me(Me.tablecms_notify.cn_queueColumn) = value
			End Set
		End Property
	End Class
	
End Class
