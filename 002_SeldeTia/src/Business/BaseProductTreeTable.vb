#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System

Imports System.Collections
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlTypes

Imports SeldeTia.Business
Imports SeldeTia.Data


#End Region


Namespace Business


#Region "Base Product Tree Table Definition class"

''' <summary>
''' BaseProductTreeTable defines the base class for the business rules and data access for the ProductTree_ table.
''' </summary>
<Serializable()> _
Public Class BaseProductTreeTable
	Inherits BaseClasses.Data.PrimaryKeyTable

	''' <summary>
	''' Field initializers run before the constructor body, so this string is already loaded when
	''' New calls Initialize.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = ProductTreeDefinition.GetXMLString()

#Region "Constructor"

	''' <summary>
	''' ProductTreeTable initializes a new instance of the <see cref="ProductTreeTable"></see> class.
	''' </summary>
	Protected Sub New()
		' Initialize is overridable and runs from this constructor. An override in a derived class
		' runs before that class's own field initializers, so it must not rely on them.
		Initialize()
	End Sub

	''' <summary>
	''' Initialize initializes this instance of the table by loading
	''' the table definition from its XML string.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim def As XmlTableDefinition
		' The XML definition is parsed here. Columns, connection name and adapter metadata all
		' come from it.
		def = New XmlTableDefinition(TableDefinitionString)

		' The definition object must exist before InitializeTableDefinition fills it, and before
		' TableClassName and AdapterMetaData are set on it.
		MyBase.TableDefinition = New TableDefinition()
		' This yields "SeldeTia.Business.ProductTreeTable, App_Code". Types are resolved by name
		' from the App_Code assembly, so renaming the class or namespace breaks the lookup.
		TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.ProductTreeTable")
		def.InitializeTableDefinition(MyBase.TableDefinition)
		' ConnectionName is read here so the adapter created below can be given the same
		' connection.
		ConnectionName = def.GetConnectionName()
		RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.ProductTreeRecord")
		ApplicationName = "App_Code"
		DataAdapter = New ProductTreeSqlTable()
		' The adapter is created without a connection name, so this assignment is what ties it to
		' the table's connection.
		CType(DataAdapter, SeldeTia.Data.ProductTreeSqlTable).ConnectionName = ConnectionName
		' This runs only after the adapter exists and has its connection. The table then shares
		' the adapter's metadata.
		TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
	End Sub


#End Region

#Region "Column Properties"

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("ID_") object.
	''' </summary>
	Public ReadOnly Property ID0Column() As NumberColumn
		Get
			' Columns are taken by position: 0 ID_, 1 PARENT_ID, 2 Category, 3 Owner, 4 Created, 5
			' Note. The order must match the XML definition. A column of another type at an index
			' makes the CType throw InvalidCastException.
			Return CType(TableDefinition.ColumnList(0), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("ID_").UniqueName string.
	''' </summary>
	Public Shared ReadOnly Property ID0Name() As String
		Get
			' This is shared, so it goes through ProductTreeTable.Instance. The first use creates
			' the singleton.
			Return ProductTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("PARENT_ID") object.
	''' </summary>
	Public ReadOnly Property PARENT_IDColumn() As NumberColumn
		Get
			Return CType(TableDefinition.ColumnList(1), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("PARENT_ID").UniqueName string.
	''' </summary>
	Public Shared ReadOnly Property PARENT_IDName() As String
		Get
			Return ProductTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Category") object.
	''' </summary>
	Public ReadOnly Property CategoryColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Category").UniqueName string.
	''' </summary>
	Public Shared ReadOnly Property CategoryName() As String
		Get
			Return ProductTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Owner") object.
	''' </summary>
	Public ReadOnly Property OwnerColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Owner").UniqueName string.
	''' </summary>
	Public Shared ReadOnly Property OwnerName() As String
		Get
			Return ProductTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Created") object.
	''' </summary>
	Public ReadOnly Property CreatedColumn() As DateColumn
		Get
			Return CType(TableDefinition.ColumnList(4), DateColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Created").UniqueName string.
	''' </summary>
	Public Shared ReadOnly Property CreatedName() As String
		Get
			Return ProductTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Note") object.
	''' </summary>
	Public ReadOnly Property NoteColumn() As ClobColumn
		Get
			Return CType(TableDefinition.ColumnList(5), ClobColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the table's ColumnList("Note").UniqueName string.
	''' </summary>
	Public Shared ReadOnly Property NoteName() As String
		Get
			Return ProductTreeTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property


#End Region

#Region "Convenience methods to get/set values of fields"

	''' <summary>
	''' This is a convenience method that provides direct access to get the ID0 field.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductTreeRecord
		' When GetRecordData returns Nothing, CType also gives Nothing. Data of another record
		' type throws InvalidCastException.
		Return CType(GetRecordData(id, bMutable), ProductTreeRecord)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to get the ID0 field.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductTreeRecord
		Return CType(GetRecordData(id, bMutable), ProductTreeRecord)
	End Function

	''' <summary>
	''' This is a convenience method that creates a new record in the datasource. 
	''' </summary>
	''' <returns>The value of the FieldValue of PrimaryKey</returns>
	Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As KeyValue

		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

		' ID_ is not set here. The key is read back with GetID after Create, so Create must come
		' first.
		rec.SetString(PARENT_IDValue, Me.PARENT_IDColumn)
		rec.SetString(CategoryValue, Me.CategoryColumn)
		rec.SetString(OwnerValue, Me.OwnerColumn)
		rec.SetString(CreatedValue, Me.CreatedColumn)
		rec.SetString(NoteValue, Me.NoteColumn)

		rec.Create()

		Return rec.GetID()
	End Function

#End Region

#Region "Convenience methods to get the name of the underlying TableDefinition object"

	''' <summary>
	''' <p>Return the records. It returns an array of ProductTreeRecord objects.
	''' The returned array is empty if there's no data.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which records to retrieve</param>
	Public Overloads Shared Function GetRecords(ByVal where As String) As ProductTreeRecord()
		' With no ordering, this returns the first page, capped at MAX_BATCH_SIZE rows.
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' <p>Return the records. It returns an array of ProductTreeRecord objects.
	''' The returned array is empty if there's no data.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which records to retrieve</param>
	''' <param name="orderBy">List of columns and how to sort them in the query</param>
	Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductTreeRecord()
		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' <p>Return the records one page at a time. It returns an array of ProductTreeRecord objects.
	''' The returned array is empty if there's no data.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which records to retrieve</param>
	''' <param name="pageIndex">Specifies which page to retrieve</param>
	''' <param name="pageSize">Specifies how large one page is, which is the maximum size of the 
	''' returned array</param>
	Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductTreeRecord()

		Dim whereFilter As SqlFilter = Nothing
		' When where is Nothing, empty or only whitespace, no filter is built and every row is
		' read.
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		Dim recList As ArrayList = ProductTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
		' ToArray with an element type gives a typed array, which is empty when nothing matched.
		Return CType(recList.ToArray(GetType(ProductTreeRecord)), ProductTreeRecord())

	End Function

	''' <summary>
	''' <p>Gets the total number of records from the datasource that satisfy the where clause.</p> 
	''' </summary>
	Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
		Dim whereFilter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		' A blank where counts every row in the table.
		Return ProductTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)
	End Function


#End Region

#Region "Convenience methods to get typed objects using full outer joins"

	''' <summary>
	''' <p>Return the record, specified by the the where clause. 
	''' The returned value is null if the record is not found.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which record to retrieve</param>
	Public Overloads Shared Function GetRecord(ByVal where As String) As ProductTreeRecord
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	''' <summary>
	''' <p>Return the object that contains the record, specified by the the where clause. 
	''' The returned value is null if the record is not found.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which record to retrieve</param>
	''' <param name="orderBy">List of columns and how to sort them in the query</param>
	Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductTreeRecord

		Dim whereFilter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		' Only the first page of MIN_BATCH_SIZE rows is read. When several rows match, orderBy
		' decides which one comes back as rec.
		Dim recList As ArrayList = ProductTreeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim rec As ProductTreeRecord = Nothing
		If recList.Count > 0 Then
			rec = CType(recList(0), ProductTreeRecord)
		End If
		Return rec
	End Function

	''' <summary>
	''' <p>Return records one page at a time. It returns a DataTable  object with
	''' records as rows.  The returned DataTable is empty if no records are found.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which records to retrieve</param>
	Public Overloads Shared Function GetDataTable(ByVal where As String) As DataTable
		Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function
	''' <summary>
	''' <p>Return records one page at a time. It returns a DataTable  object with
	''' records as rows.  The returned DataTable is empty if no records are found.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which records to retrieve</param>
	''' <param name="orderBy">List of columnns and how to sort them in the query</param>
	Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function
	''' <summary>
	''' <p>Return records one page at a time. It returns a DataTable  object with
	''' records as rows.  The returned DataTable is empty if no records are found.</p>
	''' </summary>
	''' <param name="where">Filter expression indicating which records to retrieve</param>
	''' <param name="orderBy">List of columnns and how to sort them in the query</param>
	''' <param name="pageIndex">Specifies which page to retrieve</param>
	''' <param name="pageSize">Specifies how large one page is, which is the maximum number of records contained
	''' in the returned DataTable</param>
	Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

		Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)

	End Function

#End Region

#Region "Convenience methods to delete records from the table"

	''' <summary>
	''' <p>Delete records in bulk; records to be deleted are specified by the
	''' where clause.</p>
	''' </summary>
	''' <param name="where">Filter expression specifying which records to delete. 
	''' If it is nothing or empty, no records are deleted.</param>
	Public Overloads Shared Sub DeleteRecords(ByVal where As String)
		' Unlike the read, count and export methods, a blank where deletes nothing here rather
		' than the whole table.
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		ProductTreeTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub
#End Region

#Region "Export"

	''' <summary>
	''' Export data from the table to an XML formatted string.
	''' </summary>
	''' <param name="where">The sql where clause </param>
	''' <returns>A string containing the exported data.</returns>
	''' <remarks>If where is omitted, data will be exported from the entire one table.</remarks>
	Public Overloads Shared Function [Export](ByVal where As String) As String

		Dim whereFilter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		' A blank where exports every row.
		Return ProductTreeTable.Instance.ExportRecordData(whereFilter)
	End Function


#End Region

End Class
'End of class

#End Region

End Namespace
