#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Data

Imports System.Collections

#End Region

Namespace Business

''' <summary>
''' The base class for the EmployeePositionTable business object. The column accessors read ColumnList by the
''' position that GalveTor.Data.EmployeePositionDefinition gives each column.
''' </summary>
<Serializable()> _
Public Class BaseEmployeePositionTable
	Inherits PrimaryKeyTable

	Private ReadOnly TableDefinitionString As String = GalveTor.Data.EmployeePositionDefinition.GetXMLString()

	Protected Sub New()
		Initialize()
	End Sub

	''' <summary>
	''' Initializes the table with the table definition
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlTable As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeePositionTable")
		xmlTable.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlTable.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeePositionRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New EmployeePositionSqlTable
		CType(Me.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

#Region "Column Objects and Methods"

	''' <summary>
	''' This is the definition object for the EmployeeNo column.
	''' </summary>
	Public ReadOnly Property EmployeeNoColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EmployeeNo column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EmployeeNoName() As String
		Get
			Return EmployeePositionTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the PositionID column.
	''' </summary>
	Public ReadOnly Property PositionIDColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the PositionID column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property PositionIDName() As String
		Get
			Return EmployeePositionTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the StartDate column.
	''' </summary>
	Public ReadOnly Property StartDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), DateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the StartDate column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property StartDateName() As String
		Get
			Return EmployeePositionTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the EndDate column.
	''' </summary>
	Public ReadOnly Property EndDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), DateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EndDate column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EndDateName() As String
		Get
			Return EmployeePositionTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Note column.
	''' </summary>
	Public ReadOnly Property NoteColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Note column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property NoteName() As String
		Get
			Return EmployeePositionTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

#End Region

#Region "Get Methods"

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As EmployeePositionRecord
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeePositionRecord)
	End Function

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As EmployeePositionRecord
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeePositionRecord)
	End Function

	''' <summary>
	''' Creates a new record with the given column values and returns its key.
	''' </summary>
	Public Overloads Function NewRecord(
			ByVal EmployeeNoValue As String, 
			ByVal PositionIDValue As String, 
			ByVal StartDateValue As String, 
			ByVal EndDateValue As String, 
			ByVal NoteValue As String
		) As KeyValue
		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
		rec.SetString(EmployeeNoValue, EmployeeNoColumn)
		rec.SetString(PositionIDValue, PositionIDColumn)
		rec.SetString(StartDateValue, StartDateColumn)
		rec.SetString(EndDateValue, EndDateColumn)
		rec.SetString(NoteValue, NoteColumn)
		rec.Create()
		Return rec.GetID()
	End Function

	''' <summary>Gets a collection of EmployeePositionRecord objects.</summary>
	Public Shared Overloads Function GetRecords(ByVal where As String) As EmployeePositionRecord()
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeePositionRecord()
		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EmployeePositionRecord()
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = EmployeePositionTable.Instance.GetRecordList(qualifiedWhere, orderBy, pageIndex, pageSize)
		Return CType(recordList.ToArray(GetType(EmployeePositionRecord)), EmployeePositionRecord())
	End Function

	''' <summary>Gets the count of EmployeePositionRecord objects given the where clause.</summary>
	Public Shared Overloads Function GetRecordCount(ByVal where As String) As Long
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return EmployeePositionTable.Instance.GetRecordListCount(qualifiedWhere, Nothing)
	End Function

	''' <summary>Gets the first record that matches the where clause.</summary>
	Public Shared Overloads Function GetRecord(ByVal where As String) As EmployeePositionRecord
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeePositionRecord
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = EmployeePositionTable.Instance.GetRecordList(qualifiedWhere, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As EmployeePositionRecord = Nothing
		If recordList.Count > 0 Then
			record = CType(recordList(0), EmployeePositionRecord)
		End If
		Return record
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String) As DataTable
		Return EmployeePositionTable.Instance.CreateDataTable(CType(GetRecords(where), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		Return EmployeePositionTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		Return EmployeePositionTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy, pageIndex, pageSize), BaseRecord()), Nothing)
	End Function

	''' <summary>Deletes the records that match the where clause; a blank where deletes nothing.</summary>
	Public Shared Overloads Sub DeleteRecords(ByVal where As String)
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		EmployeePositionTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub

	''' <summary>Exports the records that match the where clause.</summary>
	Public Shared Function [Export](ByVal where As String) As String
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return EmployeePositionTable.Instance.ExportRecordData(qualifiedWhere)
	End Function

#End Region

End Class

End Namespace
