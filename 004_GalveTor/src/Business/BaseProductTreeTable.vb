Option Strict On
Option Explicit On
Imports System.Collections
Imports BaseClasses.Data.SqlProvider.SqlBuilder

Imports GalveTor.Business
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business


''' <summary>
''' The generated superclass for the <see cref="ProductTreeTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="ProductTreeTable"></see> class.
''' </remarks>
''' <seealso cref="ProductTreeTable"></seealso>

<Serializable()> _
Public Class BaseProductTreeTable
	Inherits PrimaryKeyTable

#Region "Shared Fields"

	''' <summary>
	''' Instance field initializers run before the constructor body, so this string is already set
	''' when Initialize parses it.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = GalveTor.Business.ProductTreeDefinition.GetXMLString()

#End Region


#Region "Constructor and Initialization Methods"
	
	''' <summary>
	''' Protected so that outside code goes through ProductTreeTable.Instance, which the shared
	''' members below also use.
	''' </summary>
	Protected Sub New()

		' Initialize is overridable and is called from this constructor. An override in a subclass
		' runs before that subclass's own field initializers, so it must not rely on them.
		Initialize()
	End Sub
	
	''' <summary>
	''' The order matters. The column list is filled from the XML before anything reads columns. The
	''' connection name is set before the adapter is given it. The adapter's metadata is copied onto
	''' the definition last.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlDef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		' CreateQualifiedName joins type and assembly, giving "GalveTor.Business.ProductTreeTable,
		' App_Code".
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductTreeTable")
		' must call InitializeTableDefinition for the new table definition object to be populated with columns
		' so that they can be accessed in this constructor
		xmlDef.InitializeTableDefinition(Me.TableDefinition)
		' The connection name comes from the ConnectionName element of the definition XML.
		Me.ConnectionName = xmlDef.GetConnectionName()

		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductTreeRecord")
		Me.ApplicationName = "App_Code"

		' The cast below throws InvalidCastException unless the adapter derives from
		' MicrosoftDynamicSQLAdapter. The adapter and the table share one connection name.
		Me.DataAdapter = New GalveTor.Data.ProductTreeSqlTable()
		CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

	End Sub

#End Region

#Region "Public Properties"

	''' <summary>
	''' Each column property picks its column by position in ColumnList, which follows the order of
	''' the Column elements in the definition XML. Reordering those elements silently changes which
	''' column a property returns, or makes the CType throw when the column type differs.
	''' </summary>
	Public ReadOnly Property ID0Column() As BaseClasses.Data.NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	''' <summary>
	''' The shared name properties read through ProductTreeTable.Instance, so the first call builds
	''' that instance.
	''' </summary>
	Public Shared ReadOnly Property ID0Name() As String
		Get
			Return CType(ProductTreeTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property PARENT_IDColumn() As BaseClasses.Data.NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(1), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PARENT_IDName() As String
		Get
			Return CType(ProductTreeTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property CategoryColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CategoryName() As String
		Get
			Return CType(ProductTreeTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property OwnerColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property OwnerName() As String
		Get
			Return CType(ProductTreeTable.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property CreatedColumn() As BaseClasses.Data.DateColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(4), BaseClasses.Data.DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CreatedName() As String
		Get
			Return CType(ProductTreeTable.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property NoteColumn() As BaseClasses.Data.ClobColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(5), BaseClasses.Data.ClobColumn)
		End Get
	End Property

	Public Shared ReadOnly Property NoteName() As String
		Get
			Return CType(ProductTreeTable.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property

#End Region

#Region "Public Methods"

	''' <summary>
	''' Gets a <see cref="ProductTreeRecord"></see> object for the record with the given identifier.
	''' </summary>
	''' <param name="id">The ID of the requested record (primary key) (Type: String).</param>
	''' <param name="bMutable">If true, then a mutably changable <see cref="BaseClasses.Data.BaseTable.BaseRecord"></see> object is returned;
	''' otherwise, an immutable (read-only) instance is returned.</param>
	''' <returns>A <see cref="ProductTreeRecord"></see> object.</returns>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductTreeRecord

		Return CType(MyBase.GetRecordData(id, bMutable), ProductTreeRecord)
	End Function
	
	''' <summary>
	''' Gets a <see cref="ProductTreeRecord"></see> object for the record with the given identifier.
	''' </summary>
	''' <param name="id">The ID of the requested record (primary key) (Type: <see cref="BaseClasses.Data.KeyValue"/>).</param>
	''' <param name="bMutable">If true, then a mutably changable <see cref="BaseClasses.Data.BaseTable.BaseRecord"></see> object is returned;
	''' otherwise, an immutable (read-only) instance is returned.</param>
	''' <returns>A <see cref="ProductTreeRecord"></see> object.</returns>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductTreeRecord

		Return CType(MyBase.GetRecordData(id, bMutable), ProductTreeRecord)
	End Function

	''' <summary>
	''' Creates a new record from the given values.
	''' </summary>
	''' <param name="PARENT_IDValue">The value for the PARENT_ID column (Type: String).</param>
	''' <param name="CategoryValue">The value for the Category column (Type: String).</param>
	''' <param name="OwnerValue">The value for the Owner column (Type: String).</param>
	''' <param name="CreatedValue">The value for the Created column (Type: String).</param>
	''' <param name="NoteValue">The value for the Note column (Type: String).</param>
	''' <seealso cref="ProductTreeRecord"></seealso>
	Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As KeyValue

		' Every value is passed as a string, including the numeric PARENT_ID and the date Created.
		' SetString converts each one by its column's type. ID0 is never set here.
		Dim newRec As IPrimaryKeyRecord = CType(CreateRecord(), IPrimaryKeyRecord)

		newRec.SetString(PARENT_IDValue, PARENT_IDColumn)
		newRec.SetString(CategoryValue, CategoryColumn)
		newRec.SetString(OwnerValue, OwnerColumn)
		newRec.SetString(CreatedValue, CreatedColumn)
		newRec.SetString(NoteValue, NoteColumn)
		' GetID is read only after Create, so the returned key is the one the created record
		' holds.
		newRec.Create()
		
		Return newRec.GetID()
	End Function

	''' <summary>
	''' Gets  an array of <see cref="ProductTreeRecord"></see> records for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no additional 
	''' filtering within the method.</param>
	''' <returns>An array of <see cref="ProductTreeRecord"></see> objects.</returns>
	Public Overloads Shared Function GetRecords(ByVal where As String) As ProductTreeRecord()

		' First page with the largest batch size, so all matching records are fetched in one call.
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Gets  an array of <see cref="ProductTreeRecord"></see> records for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no additional 
	''' filtering within the method.</param>
	''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder"></see>
	''' object.  May be null or omitted (optional) to perform no sorting.</param>
	''' <returns>An array of <see cref="ProductTreeRecord"></see> objects.</returns>
	Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductTreeRecord()

		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Gets  an array of <see cref="ProductTreeRecord"></see> records for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no additional 
	''' filtering within the method.</param>
	''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder"></see>
	''' object.  May be null or omitted (optional) to perform no sorting.</param>
	''' <param name="pageIndex">The one-based page index (used with <paramref name="pageSize"></paramref>)
	''' of records to return.  May be null or omitted (optional) to retrieve the first page.</param>
	''' <param name="pageSize">The maximum number of records to return for each page.
	''' May be null or omitted (optional) to return all records.</param>
	''' <returns>An array of <see cref="ProductTreeRecord"></see> objects.</returns>
	Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductTreeRecord()

		Dim whereFilter As SqlFilter = Nothing
		' A Nothing, empty or whitespace-only clause means no filter, so every record is returned.
		' Any other text is passed to SqlFilter as given.
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		Dim recList As ArrayList = ProductTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
		' The typed ToArray gives a ProductTreeRecord array. When nothing matches, this is an
		' empty array, not Nothing.
		Return CType(recList.ToArray(GetType(ProductTreeRecord)), ProductTreeRecord())
	End Function

	''' <summary>
	''' Gets a count of <see cref="ProductTreeRecord"></see> records for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no 
	''' filtering within the method.</param>
	''' <returns>The number of matching <see cref="ProductTreeRecord"></see> records.</returns>
	Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
		Dim whereFilter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		' The count takes no paging or sort. A blank clause counts every row.
		Return ProductTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)
	End Function

	''' <summary>
	''' Gets  a single <see cref="ProductTreeRecord"></see> record for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no 
	''' filtering within the method.</param>
	''' <returns>A single matching <see cref="ProductTreeRecord"></see> records.</returns>
	Public Overloads Shared Function GetRecord(ByVal where As String) As ProductTreeRecord
		Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	''' <summary>
	''' Gets a single <see cref="ProductTreeRecord"></see> record for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no 
	''' filtering within the method.</param>
    ''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder"></see>
	''' object.  May be null or omitted (optional) to perform no sorting.</param>
	''' <returns>A single matching <see cref="ProductTreeRecord"></see> records.</returns>
	Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ProductTreeRecord

		Dim whereFilter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		' Only one minimal batch of the first page is fetched. Without an orderBy, which matching
		' row comes back first is not fixed.
		Dim recList As ArrayList = ProductTreeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim retRec As ProductTreeRecord = Nothing
		' Returns Nothing when no record matches.
		If recList.Count > 0 Then
			retRec = CType(recList(0), ProductTreeRecord)
		End If

		Return retRec
	End Function

	''' <summary>
	''' Gets a <see cref="System.Data.DataTable"></see> of records for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no additional 
	''' filtering within the method. </param>
	''' <returns>A <see cref="System.Data.DataTable"></see> of records.</returns>
	Public Overloads Shared Function GetDataTable(ByVal where As String) As DataTable

		' The DataTable is built from records already loaded in memory, so paging and filtering
		' follow GetRecords.
		Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function

	''' <summary>
	''' Gets a <see cref="System.Data.DataTable"></see> of records for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.  May be null or omitted (optional) to perform no additional 
	''' filtering within the method. </param>
	''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder"></see>
	''' object.  May be null or omitted (optional) to perform no sorting.</param>
	''' <returns>A <see cref="System.Data.DataTable"></see> of records.</returns>
	Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable

		Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function

	''' <summary>
	''' Gets a <see cref="System.Data.DataTable"></see> of records for the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.</param>
	''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder"></see>
	''' object.  May be null or omitted (optional) to perform no sorting.</param>
	''' <param name="pageIndex">The one-based page index (used with <paramref name="pageSize"></paramref>)
	''' of records to return.  May be null or omitted (optional) to retrieve the first page.</param>
	''' <param name="pageSize">The maximum number of records to return for each page.
	''' May be null or omitted (optional) to return all records.</param>
	''' <returns>A <see cref="System.Data.DataTable"></see> of records.</returns>
	Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

		Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function

	''' <summary>
	''' Deletes records that match the given SQL WHERE clause.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause.</param>
	Public Overloads Shared Sub DeleteRecords(ByVal where As String)

		' Unlike the read methods, a Nothing or blank clause deletes nothing instead of matching
		' every row.
		If where Is Nothing OrElse where.Trim = "" Then
			Return
		End If

		ProductTreeTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub

	''' <summary>
	''' Gets the column data for columns as specified by the table definition of a table as XML elements.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause. May be null or omitted (optional) to perform no additional 
	''' filtering within the method. </param>
    ''' <returns>The XML export file as a string</returns>
	Public Overloads Shared Function Export(ByVal where As String) As String

		Dim whereFilter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		' A blank clause exports every record.
		Return ProductTreeTable.Instance.ExportRecordData(whereFilter)

	End Function

#End Region

End Class
End Namespace
