' Gives typed, shared access to a keyless issues view. On construction it parses an XML table
' definition, takes the connection name from it and binds an IssuesSqlView data adapter to that
' connection. Column accessors read the definition's column list by position. The shared query,
' count, single-record, DataTable, delete and export helpers turn a where string into an optional
' SqlFilter and hand it to the IssuesView.Instance singleton. Because every helper goes through
' that singleton, its Initialize must have run first, and touching Instance ensures this.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports System
Imports System.Data
Imports System.Collections
Imports System.Reflection

Imports GalveTor.Data
Imports GalveTor.Business

#End Region


Namespace Business


''' <summary>
''' Base of IssuesView; every shared method below works on the derived singleton, never on the
''' object it is called through.
''' </summary>
<Serializable()> _
Public Class BaseIssuesView
	Inherits BaseClasses.Data.KeylessTable

	''' <summary>
	''' VB runs instance field initializers right after MyBase.New, so this XML string is already
	''' set when Initialize parses it.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = IssuesDefinition.GetXMLString()
	
#Region "Constructor"

	Protected Sub New()

		MyBase.New

		' Initialize is overridable, so a derived override runs here, during base construction,
		' before the derived constructor body.
		Me.Initialize()

	End Sub
	
	Protected Overridable Sub Initialize()

		Dim tableDef As XmlTableDefinition 
		tableDef = New XmlTableDefinition(TableDefinitionString)

		Me.TableDefinition = new TableDefinition()
		' Set before InitializeTableDefinition fills the rest from the XML, and it names the
		' derived IssuesView in App_Code rather than this base class.
		Me.TableDefinition.TableClassName = Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.IssuesView")

		tableDef.InitializeTableDefinition(me.TableDefinition)
		' Must be read before the adapter below is created, because that adapter copies this
		' value.
		Me.ConnectionName = tableDef.GetConnectionName()
		Me.RecordClassName = Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.IssuesRecord")
		'
		' Set the classes application name.
		'
		Me.ApplicationName = "App_Code"

		'
		' Create an instance of the Data Adapter.
		'
		Me.DataAdapter = New IssuesSqlView
		' The adapter is held as the base adapter type, so the cast is needed to reach
		' ConnectionName; this keeps the adapter on the table's connection.
		DirectCast(Me.DataAdapter, IssuesSqlView).ConnectionName = Me.ConnectionName
		'
		' Attach the adapter meta data to the table definition.
		'
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

	End Sub

#End Region	' constructor		


#Region "Type Specific Accessors"

	''' <summary>
	''' Each Column property casts the column at a fixed position, so the XML must list columns in
	''' exactly this order; a column of another type at the position makes DirectCast throw
	''' InvalidCastException.
	''' </summary>
	Public ReadOnly Property IssueIDColumn() As NumberColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(0), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' Shared and read from the singleton's definition, so no instance is needed and the same
	''' UniqueName comes back whoever asks; first access builds IssuesView.Instance.
	''' </summary>
	Public Shared ReadOnly Property IssueIDName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	Public ReadOnly Property CategoryColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CategoryName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	Public ReadOnly Property CustomerCodeColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CustomerCodeName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	Public ReadOnly Property CustomerTitleColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CustomerTitleName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	Public ReadOnly Property ProductCodeColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ProductCodeName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	Public ReadOnly Property ProductNameColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(5), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ProductNameName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	Public ReadOnly Property IssueTitleColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(6), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property IssueTitleName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	Public ReadOnly Property IssueDateColumn() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(7), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property IssueDateName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property

	Public ReadOnly Property CloseDateColumn() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(8), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CloseDateName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property

	Public ReadOnly Property SeverityColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(9), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property SeverityName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property

	Public ReadOnly Property StatusColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(10), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property StatusName() As String
		Get
			Return IssuesView.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property

#End Region

#Region "Shared Methods"

	#Region "Convenience methods to get records"

		''' <summary>
		''' Shorthand for no sort order, the first page and the largest batch size;
		''' GetDataTable(where) inherits these defaults.
		''' </summary>
		Public Shared Function GetRecords(ByVal where As String) As IssuesRecord()
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
		Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As IssuesRecord()
			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
		Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As IssuesRecord()

			Dim list As ArrayList
			Dim qfilter As SqlFilter
			' A Nothing, empty or whitespace-only where, for example "   ", means no filter, so
			' the page covers all rows; any other text goes to SqlFilter untrimmed.
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			list = IssuesView.Instance.GetRecordList(qfilter, orderBy, pageIndex, pageSize)
			' ToArray with an element type builds a typed array that the DirectCast needs; an
			' element of another type would make ToArray throw.
			Return DirectCast(list.ToArray(Type.GetType("GalveTor.Business.IssuesRecord")), IssuesRecord())
		End Function

		''' <summary>
		''' Uses the same blank-means-no-filter rule as GetRecords, has no paging, and passes
		''' Nothing as the second argument.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal where As String) As Long
			Dim qfilter As SqlFilter
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			Return IssuesView.Instance.GetRecordListCount(qfilter, Nothing)
		End Function

	#End Region	' Convenience methods to get records

	#Region "Convenience methods to get a single record"

		Public Shared Function GetRecord(ByVal where As String) As IssuesRecord

			Dim orderBy As SqlBuilderSortOrder = Nothing
			Return GetRecord(where, orderBy)
		End Function
		''' <summary>
		''' Asks only for the first page at the smallest batch size and returns its first record, or
		''' Nothing when none matches; orderBy decides which match comes back.
		''' </summary>
		Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As IssuesRecord
			Dim list As ArrayList
			Dim qfilter As SqlFilter
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			list = IssuesView.Instance.GetRecordList(qfilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
			Dim record As IssuesRecord = Nothing
			If list.Count > 0 Then
				record = DirectCast(list(0), IssuesRecord)
			End If
			Return record
		End Function

	#End Region	' Convenience methods to get a single record

	#Region "Convenience methods to get DataTables"

		''' <summary>
		''' All three overloads load through GetRecords, so its filter and paging defaults apply
		''' before the singleton builds the DataTable.
		''' </summary>
		Public Shared Function GetDataTable(ByVal where As String) As DataTable
			Dim recList As IssuesRecord() = IssuesView.GetRecords(where)
			Return IssuesView.Instance.CreateDataTable(recList, Nothing)
		End Function
		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
			Dim recList As IssuesRecord() = IssuesView.GetRecords(where, orderBy)
			Return IssuesView.Instance.CreateDataTable(recList, Nothing)
		End Function
		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
			Dim recList As IssuesRecord() = IssuesView.GetRecords(where, orderBy, pageIndex, pageSize)
			Return IssuesView.Instance.CreateDataTable(recList, Nothing)
		End Function
	
	#End Region	' Convenience methods to get DataTables

		''' <summary>
		''' Deletes records from the database by a given filter clause.
		''' </summary>
		''' <param name="where">A filter to apply to this operation.</param>
		Public Shared Sub DeleteRecords(ByVal where As String)
			' Unlike the read methods, a blank where deletes nothing: the method returns early
			' instead of passing no filter, so a blank string cannot clear the view.
			If where Is Nothing OrElse where.Trim = "" then
				Return
			End If
			IssuesView.Instance.DeleteRecordList(new SqlFilter(where))
		End Sub
		
		Public Shared Function Export(ByVal where As String) As String
			Dim qfilter As SqlFilter
			' Export follows the read rule instead, so a blank where hands Nothing to
			' ExportRecordData.
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			Return IssuesView.Instance.ExportRecordData(qfilter)
		End function

#End Region	' Shared Methods

End Class	' BaseIssuesView

End Namespace
