Imports System
Imports System.Data

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business

Namespace Business
''' <summary>
''' Table logic for EmployeeExperiance. The shared helpers all work through
''' EmployeeExperianceTable.Instance, so the first use of any of them constructs that singleton.
''' </summary>
<Serializable()> Public Class BaseEmployeeExperianceTable
	Inherits BaseClasses.Data.PrimaryKeyTable

	''' <summary>
	''' Instance field initializers run after MyBase.New and before the rest of the constructor, so
	''' this string is set by the time Initialize reads it.
	''' </summary>
	Private Readonly TableDefinitionString As String = EmployeeExperianceDefinition.GetXMLString()

#Region "Class Constructor"
	
' Class constructor
	Protected Sub New()
		MyBase.New()
		' Initialize is overridable and runs inside the constructor, so an override runs before
		' the derived class's own field initializers.
		Initialize()
	End Sub

#End Region

#Region "Table Initialization"

	Protected Overridable Sub Initialize()
		Dim xmlTableBuilder As New BaseClasses.Data.XmlTableDefinition(Me.TableDefinitionString)
		Me.TableDefinition = New BaseClasses.Data.TableDefinition()
		' Gives "GalveTor.Business.EmployeeExperianceTable, App_Code", the type name qualified
		' with its assembly.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeExperianceTable")
		xmlTableBuilder.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlTableBuilder.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeExperianceRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New GalveTor.Data.EmployeeExperianceSqlTable()
		' The adapter gets the same connection name the XML definition gave the table.
		CType(Me.DataAdapter, GalveTor.Data.EmployeeExperianceSqlTable).ConnectionName = Me.ConnectionName
		' Copy the metadata only after the adapter exists, or DataAdapter would still be Nothing.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

#End Region

#Region "Column Definitions"

	' EmployeeNo
	Public ReadOnly Property EmployeeNoColumn() As BaseClasses.Data.StringColumn
		Get
			' Columns are read by position. Indexes 0 to 4 must match the column order in the XML
			' definition, and a type mismatch fails the CType cast.
			Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property EmployeeNoName() As String
		Get
			Return EmployeeExperianceTable.Instance.EmployeeNoColumn.UniqueName
		End Get
	End Property

	' Date1
	Public ReadOnly Property Date1Column() As BaseClasses.Data.DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property Date1Name() As String
		Get
			Return EmployeeExperianceTable.Instance.Date1Column.UniqueName
		End Get
	End Property

	' Date2
	Public ReadOnly Property Date2Column() As BaseClasses.Data.DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property Date2Name() As String
		Get
			Return EmployeeExperianceTable.Instance.Date2Column.UniqueName
		End Get
	End Property

	' Experiance
	Public ReadOnly Property ExperianceColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ExperianceName() As String
		Get
			Return EmployeeExperianceTable.Instance.ExperianceColumn.UniqueName
		End Get
	End Property

	' Explanation
	Public ReadOnly Property ExplanationColumn() As BaseClasses.Data.ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.ClobColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ExplanationName() As String
		Get
			Return EmployeeExperianceTable.Instance.ExplanationColumn.UniqueName
		End Get
	End Property

#End Region

#Region "Public Methods"
	Public Function GetRecord(ByVal id As String, ByVal bMutable as Boolean) As EmployeeExperianceRecord
		Return CType(Me.GetRecordData(id, bMutable), EmployeeExperianceRecord)
	End Function

	Public Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable as Boolean) As EmployeeExperianceRecord
		Return CType(Me.GetRecordData(id, bMutable), EmployeeExperianceRecord)
	End Function

	''' <summary>
	''' Creates a new record that can be edited, and adds a record object to the cache.
	''' </summary>
	''' <returns>BaseClasses.Data.KeyValue</returns>
	Public Overloads Function NewRecord(ByVal EmployeeNoValue As String, ByVal Date1Value As String, ByVal Date2Value As String, ByVal ExperianceValue As String, ByVal ExplanationValue As String) As BaseClasses.Data.KeyValue

		' Every value, the two dates included, is passed as a string through SetString.
		Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
		newRec.SetString(EmployeeNoValue, EmployeeNoColumn)
		newRec.SetString(Date1Value, Date1Column)
		newRec.SetString(Date2Value, Date2Column)
		newRec.SetString(ExperianceValue, ExperianceColumn)
		newRec.SetString(ExplanationValue, ExplanationColumn)
		' The record is created only after all five columns are set; the returned ID is its key.
		newRec.Create()
		Return newRec.GetID()
	End Function

	''' <summary>
	'''	Returns an array of Employee Experiance records. 
	'''</summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <returns>EmployeeExperianceRecord[]</returns>
	Public Shared Function GetRecords(ByVal where As String) As EmployeeExperianceRecord()
		' No sort order, the first page, and at most MAX_BATCH_SIZE records.
		Return GetRecords(where, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
	End Function

	''' <summary>
	'''	Returns an array of Employee Experiance records. 
	'''</summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <param name="orderBy">The sort order in a comma-seperated list of column names appended by ASC (ascending) or DESC (descending)</param>
	''' <returns>EmployeeExperianceRecord[]</returns>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As EmployeeExperianceRecord()
		Return GetRecords(where, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
	End Function

	''' <summary>
	'''	Returns an array of Employee Experiance records.
	'''</summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <param name="orderBy">The sort order in a comma-seperated list of column names appended by ASC (ascending) or DESC (descending)</param>
	''' <param name="pageIndex">The page of records to return</param>
	''' <param name="pageSize">The maximum number of records that the function will return</param>
	''' <returns>EmployeeExperianceRecord[]</returns>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EmployeeExperianceRecord()
		Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
		' A Nothing or blank where means no filter, so every row is returned, up to pageSize.
		If Not (where Is Nothing) AndAlso where.Trim <> "" Then
			whereClause = New BaseClasses.Data.SqlFilter(where)
		End If
		Dim recList As ArrayList = EmployeeExperianceTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)
		' An empty result gives an empty array, never Nothing.
		Return CType(recList.ToArray(GetType(EmployeeExperianceRecord)), EmployeeExperianceRecord())
	End Function

	''' <summary>
	'''	Returns record count for specific criteria.
	''' </summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <returns>Int64</returns>
	Public Shared Function GetRecordCount(ByVal where As String) As Int64
		Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
		If Not (where Is Nothing) AndAlso where.Trim <> "" Then
			whereClause = New BaseClasses.Data.SqlFilter(where)
		End If
		' Counts every matching row; paging does not apply.
		Return EmployeeExperianceTable.Instance.GetRecordListCount(whereClause, Nothing)
	End Function

	''' <summary>
	'''	Returns a filled Employee Experiance record. 
	''' </summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <returns>EmployeeExperianceRecord</returns>
	Public Shared Function GetRecord(ByVal where As String) As EmployeeExperianceRecord
		' The typed local picks the (String, SqlBuilderSortOrder) overload; a bare Nothing could
		' also bind to the Boolean overloads.
		Dim sortOrder As BaseClasses.Data.SqlBuilderSortOrder = Nothing
		Return GetRecord(where, sortOrder)
	End Function

	''' <summary>
	'''	Returns a filled Employee Experiance record. 
	''' </summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <param name="orderBy">The sort order in a comma-seperated list of column names appended by ASC (ascending) or DESC (descending)</param>
	''' <returns>EmployeeExperianceRecord</returns>
	Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As EmployeeExperianceRecord
		Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
		If Not (where Is Nothing) AndAlso where.Trim <> "" Then
			whereClause = New BaseClasses.Data.SqlFilter(where)
		End If
		' Fetches only MIN_BATCH_SIZE rows and keeps the first; returns Nothing when nothing
		' matches.
		Dim recList As ArrayList = EmployeeExperianceTable.Instance.GetRecordList(whereClause, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, MIN_BATCH_SIZE)
		Dim rec As EmployeeExperianceRecord = Nothing
		If recList.Count > 0 Then
			rec = CType(recList(0), EmployeeExperianceRecord)
		End If
		Return rec
	End Function

	''' <summary>
	'''	Returns an array of records from a DataTable object. 
	''' </summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <returns>DataTable</returns>
	Public Shared Function GetDataTable(ByVal where As String) As DataTable
		' Built from GetRecords, so the same MAX_BATCH_SIZE limit applies.
		Return EmployeeExperianceTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function

	''' <summary>
	'''	Returns an array of records from a DataTable object. 
	''' </summary>
	'''	<param name="where">The filter criteria using SQL clauses.</param>
	''' <param name="orderBy">The sort order in a comma-seperated list of column names appended by ASC (ascending) or DESC (descending)</param>
	''' <returns>DataTable</returns>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
		Return EmployeeExperianceTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function

	''' <summary>
	'''	Returns an array of records from a DataTable object. 
	''' </summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	''' <param name="orderBy">The sort order in a comma-seperated list of column names appended by ASC (ascending) or DESC (descending)</param>
	''' <param name="pageIndex">The page of records to return</param>
	''' <param name="pageSize">The maximum number of records that the function will return</param>
	''' <returns>DataTable</returns>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		Return EmployeeExperianceTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function

	''' <summary>
	'''	Deletes multiple records that meets a condition. 
	''' </summary>
	''' <param name="where">The filter criteria using SQL clauses.</param>
	Public Shared Sub DeleteRecords(ByVal where As String)
		' Unlike the read methods, a blank or Nothing where deletes nothing instead of every row.
		If where Is Nothing OrElse where.Trim = "" Then
			Return
		End If
		Dim whereFilter As New BaseClasses.Data.SqlFilter(where)
		EmployeeExperianceTable.Instance.DeleteRecordList(whereFilter)
	End Sub

	''' <summary>
	''' A blank or Nothing where exports every row.
	''' </summary>
	Public Shared Function Export(ByVal where As String) As String
		Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
		If Not (where Is Nothing) AndAlso where.Trim <> "" Then
			whereClause = New BaseClasses.Data.SqlFilter(where)
		End If
		Return EmployeeExperianceTable.Instance.ExportRecordData(whereClause)
	End Function

#End Region

End Class
End Namespace
