' Gives typed access to the IssueTree and CustomerTree tables through one shared table object per
' table, each built once from an XML table definition that fixes its column order, connection name
' and SQL adapter. Records find their columns through that shared object, so every getter and
' setter depends on the column positions the table class reads. The Shared helpers turn a where
' string into a filter, or into no filter when it is blank, and then list, count, fetch, export or
' delete through Instance. Serializing a table object resolves back to the same Instance.
Imports System
Imports System.Collections
Imports BaseClasses.Data

Namespace Business

'This is an object class which represents an item in the IssueTree table.
Public Class BaseIssueTreeRecord
	Inherits PrimaryKeyRecord

	''' <summary>
	''' Binds the record to the IssueTree shared table, so every column lookup below resolves
	''' against that table's definition.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub
    
	''' <summary>
	''' Builds the record from an existing primary-key record with the same IssueTree table
	''' metadata.
	''' </summary>
	Protected Sub New (ByVal record As BaseClasses.Data.PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub
    
    
    
	''' <summary>
	''' The *Value getters return the raw ColumnValue; the *FieldValue getters convert it, so what
	''' an empty column yields there is decided by ColumnValue's conversion.
	''' </summary>
	Public Function GetID0Value() As ColumnValue 
		Return Me.GetValue(TableUtils.ID0Column)
	End Function
    
	Public Function GetID0FieldValue() As Int32 
		Return Me.GetValue(TableUtils.ID0Column).ToInt32()
	End Function
    
	Public Function GetPARENT_IDValue() As ColumnValue 
		Return Me.GetValue(TableUtils.PARENT_IDColumn)
	End Function
    
	Public Function GetPARENT_IDFieldValue() As Int32 
		Return Me.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
	End Function
    
	''' <summary>
	''' The ColumnValue overload stores the value as given. The String overload goes through
	''' SetString, so the column parses the text into its number type. The numeric overloads wrap
	''' the number in a new ColumnValue.
	''' </summary>
	Public Sub SetPARENT_IDFieldValue(ByVal val As ColumnValue) 
		Me.SetValue(val, TableUtils.PARENT_IDColumn)
	End Sub
    
	Public Sub SetPARENT_IDFieldValue(ByVal val As String) 
		Me.SetString(val, TableUtils.PARENT_IDColumn)
	End Sub
    
	Public Sub SetPARENT_IDFieldValue(ByVal val As Double)
		Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub
    
	Public Sub SetPARENT_IDFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub
    
	Public Sub SetPARENT_IDFieldValue(ByVal val As Long)
		Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
	End Sub
    
	Public Function GetCategoryValue() As ColumnValue 
		Return Me.GetValue(TableUtils.CategoryColumn)
	End Function
    
	Public Function GetCategoryFieldValue() As String 
		Return Me.GetValue(TableUtils.CategoryColumn).ToString()
	End Function
    
	Public Sub SetCategoryFieldValue(ByVal val As ColumnValue) 
		Me.SetValue(val, TableUtils.CategoryColumn)
	End Sub
    
	''' <summary>
	''' For this string column the text is wrapped as it is, not passed through SetString as the
	''' PARENT_ID and Created string overloads are.
	''' </summary>
	Public Sub SetCategoryFieldValue(ByVal val As String) 
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
	End Sub
    
	Public Function GetOwnerValue() As ColumnValue 
		Return Me.GetValue(TableUtils.OwnerColumn)
	End Function
    
	Public Function GetOwnerFieldValue() As String 
		Return Me.GetValue(TableUtils.OwnerColumn).ToString()
	End Function
    
	Public Sub SetOwnerFieldValue(ByVal val As ColumnValue) 
		Me.SetValue(val, TableUtils.OwnerColumn)
	End Sub
    
	Public Sub SetOwnerFieldValue(ByVal val As String) 
		Me.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
	End Sub
    
	Public Function GetCreatedValue() As ColumnValue 
		Return Me.GetValue(TableUtils.CreatedColumn)
	End Function
    
	Public Function GetCreatedFieldValue() As System.DateTime 
		Return Me.GetValue(TableUtils.CreatedColumn).ToDateTime()
	End Function
    
	Public Sub SetCreatedFieldValue(ByVal val As ColumnValue) 
		Me.SetValue(val, TableUtils.CreatedColumn)
	End Sub
    
	''' <summary>
	''' The text is handed to SetString, so the date column does the parsing; the DateTime overload
	''' below stores an already typed value.
	''' </summary>
	Public Sub SetCreatedFieldValue(ByVal val As String) 
		Me.SetString(val, TableUtils.CreatedColumn)
	End Sub
    
	Public Sub SetCreatedFieldValue(ByVal val As System.DateTime)
		Me.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
	End Sub
    
	''' <summary>
	''' ID0 has no setter, so through this class the key column can only be read.
	''' </summary>
	Public ReadOnly Property ID0() As Int32
		Get
			Return Me.GetValue(TableUtils.ID0Column).ToInt32()
		End Get
	End Property
    
	Public Property PARENT_ID() As Int32 
		Get
			Return Me.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
		End Get
		Set(ByVal val As Int32)
			Me.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
		End Set
	End Property
    
	Public Property Category() As String
		Get
			Return Me.GetValue(TableUtils.CategoryColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)
		End Set
	End Property
    
	Public Property Owner() As String
		Get
			Return Me.GetValue(TableUtils.OwnerColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.OwnerColumn)
		End Set
	End Property
    
	Public Property Created() As System.DateTime
		Get
			Return Me.GetValue(TableUtils.CreatedColumn).ToDateTime()
		End Get
		Set(ByVal val As System.DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.CreatedColumn)
		End Set
	End Property
    
	''' <summary>
	''' Every record shares the one IssueTree table object, so the column positions defined in
	''' BaseIssueTreeTable govern every accessor in this class.
	''' </summary>
	Public Shared ReadOnly TableUtils As [IssueTreeTable] = IssueTreeTable.Instance
    
End Class
	
	
'This is an object class which represents an item in the IssueTree table.
<System.Serializable()> _
Public Class IssueTreeRecord
	Inherits BaseIssueTreeRecord

	''' <summary>
	''' Public constructor; the table binding is done by the protected base constructor.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub
    
End Class
	
'This class is the base class for the CustomerTreeTable class which represents the CustomerTree table.
<System.Serializable()> _
Public Class BaseCustomerTreeTable
	Inherits PrimaryKeyTable

	'This is a list of the table definition String for the table
	Private ReadOnly TableDefinitionString As String = CustomerTreeDefinition.GetXMLString()
		
	''' <summary>
	''' Initialize is Overridable and is called from the constructor, so an override in a derived
	''' class runs before that class's own constructor body.
	''' </summary>
	Protected Sub New ()
		Me.Initialize()
	End Sub
    
	''' <summary>
	''' The order matters: the XML fills the new TableDefinition before the connection name is read
	''' from it. The adapter is created next and given that same connection. Only then can its
	''' metadata be copied into the definition.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlDef As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		' For example, this yields "SeldeTia.Business.CustomerTreeTable, App_Code", which is the
		' type name qualified by the App_Code assembly.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.CustomerTreeTable")
		xmlDef.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlDef.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.CustomerTreeRecord")
		Me.ApplicationName = "App_Code"

		Me.DataAdapter = New SeldeTia.Data.CustomerTreeSqlTable()
		' The cast throws InvalidCastException unless the adapter derives from
		' MicrosoftDynamicSQLAdapter. It gives the adapter the connection named in the XML
		' definition.
		CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub
    
	''' <summary>
	''' Columns are taken by position: 0 ID0, 1 PARENT_ID, 2 Category, 3 Owner, 4 Created, 5 Note.
	''' If the XML definition is reordered, these casts either fail or silently return the wrong
	''' column.
	''' </summary>
	Public ReadOnly Property ID0Column() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
		End Get
	End Property
    
	''' <summary>
	''' The Shared *Name properties read from CustomerTreeTable.Instance instead of Me, so they need
	''' no instance and return the column's UniqueName.
	''' </summary>
	Public Shared ReadOnly Property ID0Name() As String 
		Get
			Return CustomerTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property PARENT_IDColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), NumberColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property PARENT_IDName() As String 
		Get
			Return CustomerTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property CategoryColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property CategoryName() As String 
		Get
			Return CustomerTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property OwnerColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property OwnerName() As String 
		Get
			Return CustomerTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property CreatedColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), DateColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property CreatedName() As String 
		Get
			Return CustomerTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property
    
	''' <summary>
	''' Note is a ClobColumn at position 5; the IssueTree table below defines no column past
	''' position 4.
	''' </summary>
	Public ReadOnly Property NoteColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(5), ClobColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property NoteName() As String 
		Get
			Return CustomerTreeTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property
    
	''' <summary>
	''' The id is passed to GetRecordData together with bMutable. The cast works because Initialize
	''' set RecordClassName to the CustomerTreeRecord type.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CustomerTreeRecord
			Return CType(Me.GetRecordData(id, bMutable), CustomerTreeRecord)
	End Function
    
	Public Overloads Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As CustomerTreeRecord
			Return CType(Me.GetRecordData(id, bMutable), CustomerTreeRecord)
	End Function
    
	''' <summary>
	''' Every value arrives as a string, and SetString parses each one into its column's type.
	''' Create then writes the row. ID0 is never set here, so the key returned is whatever GetID
	''' reports after Create.
	''' </summary>
	Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As BaseClasses.Data.KeyValue
		Dim newRec as IPrimaryKeyRecord = Me.CreateRecord()
    
		newRec.SetString(PARENT_IDValue, Me.PARENT_IDColumn)
		newRec.SetString(CategoryValue, Me.CategoryColumn)
		newRec.SetString(OwnerValue, Me.OwnerColumn)
		newRec.SetString(CreatedValue, Me.CreatedColumn)
		newRec.SetString(NoteValue, Me.NoteColumn)
		newRec.Create()

		Return newRec.GetID()
	End Function
    
	Public Shared Function [GetRecords](ByVal where As String) As [CustomerTreeRecord]()
		' Defaults are no sort order, the first page (MIN_PAGE_NUMBER) and at most MAX_BATCH_SIZE
		' rows.
		Return [GetRecords](where, Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function
	
	Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As [CustomerTreeRecord]()
		Return [GetRecords](where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function
	Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Int32, ByVal pageSize As Int32) As [CustomerTreeRecord]()
		Dim whereClause As SqlFilter = Nothing
		' A null or whitespace-only where leaves the filter as Nothing, so "   " lists unfiltered
		' rows, up to the page size.
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If		
		
		Dim recList As ArrayList = CustomerTreeTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)		
		
		' The typed array is built from the type resolved by that name, and it must be the record
		' type for the CType to CustomerTreeRecord() to succeed.
		Return CType(recList.ToArray(Type.GetType("SeldeTia.Business.CustomerTreeRecord")), CustomerTreeRecord())
	End Function
	
	Public Shared Function GetRecordCount(ByVal where As String) As Long
		Dim whereClause As SqlFilter = Nothing
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If  
		 
		' The count uses the same blank-means-no-filter rule and passes no sort order.
		Return CustomerTreeTable.Instance.GetRecordListCount(whereClause, Nothing)
		
	End Function
	
	Public Shared Overloads Function [GetRecord](ByVal where As String) As [CustomerTreeRecord]
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return [GetRecord](where, orderBy)
	End Function
	
	''' <summary>
	''' Only the first page of MIN_BATCH_SIZE rows is fetched. The method returns the first record
	''' in orderBy order, or Nothing when no row matches.
	''' </summary>
	Public Shared Overloads Function [GetRecord](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As [CustomerTreeRecord]
		Dim whereClause As SqlFilter = Nothing
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If		
		
		Dim recList As ArrayList = CustomerTreeTable.Instance.GetRecordList(whereClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)		
		
		Dim ret As [CustomerTreeRecord] = Nothing
		If (reclist.Count > 0) Then
			ret = CType(reclist(0), CustomerTreeRecord)
		End If
		
		Return ret
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String) As DataTable
		' Records come from GetRecords, so its defaults apply here as well: the first page and at
		' most MAX_BATCH_SIZE rows.
		Return CustomerTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
		Return CustomerTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Int32, ByVal pageSize As Int32) As DataTable
		Return CustomerTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function
	Public Shared Sub DeleteRecords(ByVal where As String)
	
		' Unlike the other helpers, a blank where returns without doing anything, so an empty
		' string never turns into a filterless delete.
		If ((where Is Nothing) OrElse (where.Trim() = "")) Then
			Return
		End If
		
				
			CustomerTreeTable.Instance.DeleteRecordList(new SqlFilter(where))
	End Sub
    
	''' <summary>
	''' A blank where exports with a Nothing filter; the format of the returned string is decided by
	''' ExportRecordData.
	''' </summary>
	Public Shared Function Export(ByVal where As String) As String
		Dim whereClause As SqlFilter = Nothing
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If
		
		Return CustomerTreeTable.Instance.ExportRecordData(whereClause)
	End Function
	
End Class
	
'This is the table class for the CustomerTree table.
<System.Serializable()> _
Public Class CustomerTreeTable
	Inherits BaseCustomerTreeTable
	Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton
   ''' <summary>
   ''' The constructor is private, so the Instance field below is the only CustomerTreeTable this
   ''' class creates.
   ''' </summary>
   Private Sub New()
   End Sub
   ''' <summary>
   ''' Created during type initialization, which runs the whole Initialize sequence the first time
   ''' the class is used.
   ''' </summary>
   Public Shared ReadOnly Instance As CustomerTreeTable = New CustomerTreeTable
	''' <summary>
	''' During deserialization the formatter creates this helper in place of the table. Because it
	''' implements IObjectReference, the formatter then asks it for the real object.
	''' </summary>
	<System.Serializable()> _
   Private class CustomerTreeTable_SerializationHelper
	 Implements System.Runtime.Serialization.IObjectReference
	 ''' <summary>
	 ''' Returns the current process's Instance, so deserialized references point to the existing
	 ''' table object.
	 ''' </summary>
	 Public Overridable Function GetRealObject (ByVal context As System.Runtime.Serialization.StreamingContext ) As Object Implements _
		  System.Runtime.Serialization.IObjectReference.GetRealObject
       return CustomerTreeTable.Instance
     End Function
   End Class
	''' <summary>
	''' No data is written into info; only the helper type is recorded, so none of the table's state
	''' is serialized.
	''' </summary>
	Private Sub GetObjectData (ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
       info.SetType(GetType(CustomerTreeTable_SerializationHelper))
   End Sub
End Class
	
'This class is the base class for the IssueTreeTable class which represents the IssueTree table.
<System.Serializable()> _
Public Class BaseIssueTreeTable
	Inherits PrimaryKeyTable

	'This is a list of the table definition String for the table
	Private ReadOnly TableDefinitionString As String = IssueTreeDefinition.GetXMLString()
		
	''' <summary>
	''' Runs the same Overridable Initialize during construction as BaseCustomerTreeTable does.
	''' </summary>
	Protected Sub New ()
		Me.Initialize()
	End Sub
    
	''' <summary>
	''' Same sequence as the CustomerTree table, but it uses IssueTree's XML definition, table,
	''' record names and adapter.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlDef As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.IssueTreeTable")
		xmlDef.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlDef.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.IssueTreeRecord")
		Me.ApplicationName = "App_Code"

		Me.DataAdapter = New SeldeTia.Data.IssueTreeSqlTable()
		CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub
    
	''' <summary>
	''' IssueTree columns by position: 0 ID0, 1 PARENT_ID, 2 Category, 3 Owner, 4 Created; the
	''' record class reads them through these properties.
	''' </summary>
	Public ReadOnly Property ID0Column() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
		End Get
	End Property
    
	''' <summary>
	''' Reads from IssueTreeTable.Instance, so the name is available without an instance.
	''' </summary>
	Public Shared ReadOnly Property ID0Name() As String 
		Get
			Return IssueTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property PARENT_IDColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), NumberColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property PARENT_IDName() As String 
		Get
			Return IssueTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property CategoryColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property CategoryName() As String 
		Get
			Return IssueTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property OwnerColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property OwnerName() As String 
		Get
			Return IssueTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property
    
	Public ReadOnly Property CreatedColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), DateColumn)
		End Get
	End Property
    
	Public Shared ReadOnly Property CreatedName() As String 
		Get
			Return IssueTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property
    
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As IssueTreeRecord
			Return CType(Me.GetRecordData(id, bMutable), IssueTreeRecord)
	End Function
    
	Public Overloads Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As IssueTreeRecord
			Return CType(Me.GetRecordData(id, bMutable), IssueTreeRecord)
	End Function
    
	''' <summary>
	''' Takes four string values, with no Note, and each is parsed by SetString; the key comes from
	''' GetID after Create.
	''' </summary>
	Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String) As BaseClasses.Data.KeyValue
		Dim newRec as IPrimaryKeyRecord = Me.CreateRecord()
    
		newRec.SetString(PARENT_IDValue, Me.PARENT_IDColumn)
		newRec.SetString(CategoryValue, Me.CategoryColumn)
		newRec.SetString(OwnerValue, Me.OwnerColumn)
		newRec.SetString(CreatedValue, Me.CreatedColumn)
		newRec.Create()

		Return newRec.GetID()
	End Function
    
	Public Shared Function [GetRecords](ByVal where As String) As [IssueTreeRecord]()
		' Defaults to no sort order, MIN_PAGE_NUMBER and MAX_BATCH_SIZE.
		Return [GetRecords](where, Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function
	
	Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As [IssueTreeRecord]()
		Return [GetRecords](where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function
	Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Int32, ByVal pageSize As Int32) As [IssueTreeRecord]()
		Dim whereClause As SqlFilter = Nothing
		' A null or whitespace-only where means no filter.
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If		
		
		Dim recList As ArrayList = IssueTreeTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)		
		
		' The array is typed by the type resolved from this name, and the CType to
		' IssueTreeRecord() needs it to match.
		Return CType(recList.ToArray(Type.GetType("SeldeTia.Business.IssueTreeRecord")), IssueTreeRecord())
	End Function
	
	Public Shared Function GetRecordCount(ByVal where As String) As Long
		Dim whereClause As SqlFilter = Nothing
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If  
		 
		Return IssueTreeTable.Instance.GetRecordListCount(whereClause, Nothing)
		
	End Function
	
	Public Shared Overloads Function [GetRecord](ByVal where As String) As [IssueTreeRecord]
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return [GetRecord](where, orderBy)
	End Function
	
	Public Shared Overloads Function [GetRecord](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As [IssueTreeRecord]
		Dim whereClause As SqlFilter = Nothing
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If		
		
		' Fetches one MIN_BATCH_SIZE page and keeps its first record, or Nothing when it is empty.
		Dim recList As ArrayList = IssueTreeTable.Instance.GetRecordList(whereClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)		
		
		Dim ret As [IssueTreeRecord] = Nothing
		If (reclist.Count > 0) Then
			ret = CType(reclist(0), IssueTreeRecord)
		End If
		
		Return ret
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String) As DataTable
		' Goes through GetRecords, so its page defaults apply.
		Return IssueTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
		Return IssueTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Int32, ByVal pageSize As Int32) As DataTable
		Return IssueTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function
	Public Shared Sub DeleteRecords(ByVal where As String)
	
		' A blank where deletes nothing instead of becoming a filterless delete.
		If ((where Is Nothing) OrElse (where.Trim() = "")) Then
			Return
		End If
		
				
			IssueTreeTable.Instance.DeleteRecordList(new SqlFilter(where))
	End Sub
    
	Public Shared Function Export(ByVal where As String) As String
		Dim whereClause As SqlFilter = Nothing
		If ((where IsNot Nothing) AndAlso (where.Trim() <> "")) Then
			whereClause = new SqlFilter(where)
		End If
		
		' A blank where exports unfiltered.
		Return IssueTreeTable.Instance.ExportRecordData(whereClause)
	End Function
	
End Class
	
'This is the table class for the IssueTree table.
<System.Serializable()> _
Public Class IssueTreeTable
	Inherits BaseIssueTreeTable
	Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton
   ''' <summary>
   ''' The constructor is private, so Instance below is the only IssueTreeTable this class creates.
   ''' </summary>
   Private Sub New()
   End Sub
   Public Shared ReadOnly Instance As IssueTreeTable = New IssueTreeTable
	<System.Serializable()> _
   Private class IssueTreeTable_SerializationHelper
	 Implements System.Runtime.Serialization.IObjectReference
	 Public Overridable Function GetRealObject (ByVal context As System.Runtime.Serialization.StreamingContext ) As Object Implements _
		  System.Runtime.Serialization.IObjectReference.GetRealObject
       ' The deserialized object is replaced by this process's Instance.
       return IssueTreeTable.Instance
     End Function
   End Class
	Private Sub GetObjectData (ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
       ' Records only the helper type, so no table state is written out.
       info.SetType(GetType(IssueTreeTable_SerializationHelper))
   End Sub
End Class
	
End Namespace
