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
''' The base class for the EmployeeEducationTable business object. The column accessors read ColumnList by the
''' position that EmployeeEducationDefinition gives each column.
''' </summary>
<Serializable()> _
Public Class BaseEmployeeEducationTable
	Inherits PrimaryKeyTable

	Private ReadOnly TableDefinitionString As String = EmployeeEducationDefinition.GetXMLString()

	Protected Sub New()
		Initialize()
	End Sub

	''' <summary>
	''' Initializes the table with the table definition
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlTable As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeEducationTable")
		xmlTable.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlTable.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeEducationRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New DynamicSQLServerAdapter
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
			Return EmployeeEducationTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Date1 column.
	''' </summary>
	Public ReadOnly Property Date1Column() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), DateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Date1 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Date1Name() As String
		Get
			Return EmployeeEducationTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Date2 column.
	''' </summary>
	Public ReadOnly Property Date2Column() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), DateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Date2 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Date2Name() As String
		Get
			Return EmployeeEducationTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Education column.
	''' </summary>
	Public ReadOnly Property EducationColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Education column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EducationName() As String
		Get
			Return EmployeeEducationTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Explanation column.
	''' </summary>
	Public ReadOnly Property ExplanationColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), ClobColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Explanation column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property ExplanationName() As String
		Get
			Return EmployeeEducationTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

#End Region

#Region "Get Methods"

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As EmployeeEducationRecord
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeeEducationRecord)
	End Function

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As EmployeeEducationRecord
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeeEducationRecord)
	End Function

	''' <summary>
	''' Creates a new record with the given column values and returns its key.
	''' </summary>
	Public Overloads Function NewRecord(
			ByVal EmployeeNoValue As String, 
			ByVal Date1Value As String, 
			ByVal Date2Value As String, 
			ByVal EducationValue As String, 
			ByVal ExplanationValue As String
		) As KeyValue
		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
		rec.SetString(EmployeeNoValue, EmployeeNoColumn)
		rec.SetString(Date1Value, Date1Column)
		rec.SetString(Date2Value, Date2Column)
		rec.SetString(EducationValue, EducationColumn)
		rec.SetString(ExplanationValue, ExplanationColumn)
		rec.Create()
		Return rec.GetID()
	End Function

	''' <summary>Gets a collection of EmployeeEducationRecord objects.</summary>
	Public Shared Overloads Function GetRecords(ByVal where As String) As EmployeeEducationRecord()
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeeEducationRecord()
		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EmployeeEducationRecord()
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = EmployeeEducationTable.Instance.GetRecordList(qualifiedWhere, orderBy, pageIndex, pageSize)
		Return CType(recordList.ToArray(GetType(EmployeeEducationRecord)), EmployeeEducationRecord())
	End Function

	''' <summary>Gets the count of EmployeeEducationRecord objects given the where clause.</summary>
	Public Shared Overloads Function GetRecordCount(ByVal where As String) As Long
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return EmployeeEducationTable.Instance.GetRecordListCount(qualifiedWhere, Nothing)
	End Function

	''' <summary>Gets the first record that matches the where clause.</summary>
	Public Shared Overloads Function GetRecord(ByVal where As String) As EmployeeEducationRecord
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeeEducationRecord
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = EmployeeEducationTable.Instance.GetRecordList(qualifiedWhere, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As EmployeeEducationRecord = Nothing
		If recordList.Count > 0 Then
			record = CType(recordList(0), EmployeeEducationRecord)
		End If
		Return record
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String) As DataTable
		Return EmployeeEducationTable.Instance.CreateDataTable(CType(GetRecords(where), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		Return EmployeeEducationTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		Return EmployeeEducationTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy, pageIndex, pageSize), BaseRecord()), Nothing)
	End Function

	''' <summary>Deletes the records that match the where clause; a blank where deletes nothing.</summary>
	Public Shared Overloads Sub DeleteRecords(ByVal where As String)
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		EmployeeEducationTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub

	''' <summary>Exports the records that match the where clause.</summary>
	Public Shared Function [Export](ByVal where As String) As String
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return EmployeeEducationTable.Instance.ExportRecordData(qualifiedWhere)
	End Function

#End Region

End Class

End Namespace
