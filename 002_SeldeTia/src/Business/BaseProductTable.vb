' Gives typed access to the product table. The constructor builds a table definition from an XML
' definition string, binds a dynamic SQL adapter to the connection named in that definition, and
' exposes the ten columns by fixed position. Instance members use this object's own
' TableDefinition, while the shared query, count, delete and export helpers all go through
' ProductTable.Instance. Text where clauses become a SqlFilter only when they hold non-blank text,
' and the records that come back are cast to ProductRecord.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections


Imports SeldeTia.Business
Imports SeldeTia.Data


#End Region

	
Namespace Business
	
#Region "BaseProductTable Class"

	''' <summary>
	''' The generated superclass for the <see cref="ProductTable"></see> class.
	'''
	''' </summary>
	''' <seealso cref="ProductTable"></seealso>
	''' <seealso cref="ProductRecord"></seealso>
	
	<Serializable()> _
	Public Class BaseProductTable
		Inherits PrimaryKeyTable

		#Region "Shared Code"

		''' <summary>
		''' Instance field initializers run before the body of New, so Initialize can read this
		''' string when the constructor calls it.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = CyveNia.Business.ProductDefinition.GetXMLString()
		
		' Constructor
		Protected Sub New()
			Initialize
		End Sub

		''' <summary>
		''' The order matters. The definition must be filled in before ConnectionName is read from
		''' it, and the adapter must exist before it gets that connection and before its metadata is
		''' copied into the definition.
		''' </summary>
		Protected Overridable Sub Initialize()
			Dim def As New XmlTableDefinition(TableDefinitionString)
			TableDefinition = New TableDefinition()
			TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.ProductTable")
			def.InitializeTableDefinition(TableDefinition)			
			ConnectionName = def.GetConnectionName()
	
			RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.ProductRecord")
			ApplicationName = "App_Code"
				
			DataAdapter = New ProductSqlTable()
			' The cast throws InvalidCastException unless ProductSqlTable derives from
			' MicrosoftDynamicSQLAdapter.
			CType(DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName
			TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
		End Sub	
		' Column properties for ProductColumns
		Public ReadOnly Property ProductCodeColumn() As StringColumn
			Get
				' Each column property indexes ColumnList by position (0 to 9), so it relies on
				' the column order in the definition string. A cast fails if the column at that
				' index is a different column type.
				Return CType(TableDefinition.ColumnList(0),StringColumn)
			End Get
		End Property

		''' <summary>
		''' The shared name properties read from ProductTable.Instance, not from Me, so they can be
		''' called without an instance of their own. They return the column's UniqueName.
		''' </summary>
		Public Shared ReadOnly Property ProductCodeName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property
		Public ReadOnly Property ProductNameColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(1),StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ProductNameName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property
		Public ReadOnly Property CategoryIDColumn() As NumberColumn
			Get
				Return CType(TableDefinition.ColumnList(2),NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property CategoryIDName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property
		Public ReadOnly Property StockCodeColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(3),StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property StockCodeName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(3).UniqueName
			End Get
		End Property
		Public ReadOnly Property UnitCodeColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(4),StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property UnitCodeName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(4).UniqueName
			End Get
		End Property
		Public ReadOnly Property CustomersPartCodeColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(5),StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property CustomersPartCodeName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(5).UniqueName
			End Get
		End Property
		Public ReadOnly Property ProductTypeColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(6),StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ProductTypeName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(6).UniqueName
			End Get
		End Property
		Public ReadOnly Property DepartmentNoColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(7),StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property DepartmentNoName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(7).UniqueName
			End Get
		End Property
		Public ReadOnly Property ActiveColumn() As BooleanColumn
			Get
				Return CType(TableDefinition.ColumnList(8),BooleanColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ActiveName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(8).UniqueName
			End Get
		End Property
		Public ReadOnly Property ExplanationsColumn() As ClobColumn
			Get
				Return CType(TableDefinition.ColumnList(9),ClobColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ExplanationsName() As String
			Get
				Return ProductTable.Instance.TableDefinition.ColumnList(9).UniqueName
			End Get
		End Property
		''' <summary>
		''' Looks up the record by its key as text, then casts the result to ProductRecord. bMutable
		''' is passed straight through to GetRecordData.
		''' </summary>
		Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductRecord
				Return CType(GetRecordData(id, bMutable), ProductRecord)
		End Function

		Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductRecord
				Return CType(GetRecordData(id, bMutable), ProductRecord)
		End Function

		
		''' <summary>
		''' Every value arrives as text, even for the number, boolean and clob columns. Each is
		''' handed to SetString with its column, and any conversion to the column's type is left to
		''' SetString.
		''' </summary>
		Public Overloads Function NewRecord(  ByVal ProductCodeValue As String,   ByVal ProductNameValue As String,   ByVal CategoryIDValue As String,   ByVal StockCodeValue As String,   ByVal UnitCodeValue As String,   ByVal CustomersPartCodeValue As String,   ByVal ProductTypeValue As String,   ByVal DepartmentNoValue As String,   ByVal ActiveValue As String,   ByVal ExplanationsValue As String) As KeyValue
			Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
			
			rec.SetString(ProductCodeValue, ProductCodeColumn)
		
			rec.SetString(ProductNameValue, ProductNameColumn)
		
			rec.SetString(CategoryIDValue, CategoryIDColumn)
		
			rec.SetString(StockCodeValue, StockCodeColumn)
		
			rec.SetString(UnitCodeValue, UnitCodeColumn)
		
			rec.SetString(CustomersPartCodeValue, CustomersPartCodeColumn)
		
			rec.SetString(ProductTypeValue, ProductTypeColumn)
		
			rec.SetString(DepartmentNoValue, DepartmentNoColumn)
		
			rec.SetString(ActiveValue, ActiveColumn)
		
			rec.SetString(ExplanationsValue, ExplanationsColumn)
		
			rec.Create()
			' GetID is read after Create, so the key returned is the one of the record just
			' created.
			return rec.GetID()
		End Function

		
		''' <summary>
		''' With no sort order, this reads page MIN_PAGE_NUMBER at MAX_BATCH_SIZE, which means the
		''' first page at the largest batch the base table allows.
		''' </summary>
		Public Shared Shadows Function GetRecords(ByVal where As String) As ProductRecord()
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function

		Public Shared Shadows Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductRecord()

			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
		
		Public Shared Shadows Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductRecord()

			Dim _where As SqlFilter = Nothing
			' A where clause that is Nothing, empty or only spaces gives no SqlFilter, so Nothing
			' is passed on instead of an empty filter.
			If Not where Is Nothing AndAlso where.Trim() <> "" Then
				_where = New SqlFilter(where)
			End If

			Dim recList As ArrayList = ProductTable.Instance.GetRecordList(_where, orderBy, pageIndex, pageSize)
			' The type name carries no assembly, so Type.GetType must be able to resolve
			' ProductRecord from this assembly. If it returns Nothing, ToArray throws
			' ArgumentNullException.
			Return CType(recList.ToArray(Type.GetType("SeldeTia.Business.ProductRecord")), ProductRecord())
		End Function
		
		
		Public Shared Shadows Function GetRecordCount(ByVal where As String) As Long

			Dim _where As SqlFilter = Nothing
			If Not where Is Nothing AndAlso where.Trim() <> "" Then
				_where = New SqlFilter(where)
			End If

			' Counts the rows that match the filter. Nothing is passed for the second argument.
			Return ProductTable.Instance.GetRecordListCount(_where, Nothing)
		End Function

		''' <summary>
		''' Calls the two-argument overload with no sort order.
		''' </summary>
		Public Shared Overloads Function GetRecord(ByVal where As String) As ProductRecord 
			Dim orderBy As SqlBuilderSortOrder = Nothing
			
			Return GetRecord(where, orderBy)
		End Function
		
		Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductRecord

			Dim _where As SqlFilter = Nothing
			If Not where Is Nothing AndAlso where.Trim() <> "" Then
				_where = New SqlFilter(where)
			End If

			' Only the first page at MIN_BATCH_SIZE is read. The first element is returned, or
			' Nothing when no row matches. For example, if three rows match, only the first one in
			' orderBy order comes back.
			Dim recList As ArrayList = ProductTable.Instance.GetRecordList(_where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

			Dim rec As ProductRecord = Nothing
			If recList.Count > 0 Then
				rec = CType(recList(0), ProductRecord)
			End If
			
			Return rec
		End Function
		
		
		''' <summary>
		''' Builds the DataTable from the ProductRecord array returned by the matching GetRecords
		''' overload, with Nothing as the second argument.
		''' </summary>
		Public Shared Shadows Function GetDataTable(ByVal where As String) As DataTable
			Return ProductTable.Instance.CreateDataTable(GetRecords(where), Nothing)
		End Function
		
		Public Shared Shadows Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
			Return ProductTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
		End Function
		
		
		Public Shared Shadows Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
			Return ProductTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
		End Function
		Public Shared Sub DeleteRecords(ByVal where As String)
			' A blank clause returns before DeleteRecordList is called. The read methods treat a
			' blank clause as no filter, but here it never reaches the delete.
			If where Is Nothing OrElse where.Trim() = "" Then
				Return
			End If

			ProductTable.Instance.DeleteRecordList(New SqlFilter(where))
		End Sub
		
		
	    Public Shared Function Export(ByVal where As String) As String
			Dim _where As SqlFilter = Nothing
			If Not where Is Nothing AndAlso where.Trim() <> "" Then
				_where = New SqlFilter(where)
			End If

			' The same blank-clause rule as the reads applies. The exported data comes back as a
			' single string.
			Return ProductTable.Instance.ExportRecordData(_where)
			
		End Function
		

	#End Region		
	End Class
#End Region

End Namespace
