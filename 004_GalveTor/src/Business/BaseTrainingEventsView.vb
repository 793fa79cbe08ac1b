' Gives typed, shared access to a keyless training events view. Construction parses an XML table
' definition, names TrainingEventsView and TrainingEventsRecord in App_Code, and binds a
' TrainingEventsSqlView adapter to the definition's connection. Eighteen positional column
' accessors, indexes 0 to 17, mix string, date and number columns. The shared helpers turn a where
' string into an optional SqlFilter and route every query, count, delete and export through
' TrainingEventsView.Instance. That singleton's Initialize must therefore have run, and touching
' Instance ensures it has.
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
''' Base of TrainingEventsView; it has no key, and the shared methods use the derived singleton
''' rather than the object they are reached through.
''' </summary>
<Serializable()> _
Public Class BaseTrainingEventsView
	Inherits BaseClasses.Data.KeylessTable

	''' <summary>
	''' This initializer runs after MyBase.New and before Me.Initialize, which is why Initialize can
	''' already parse the string.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = TrainingEventsDefinition.GetXMLString()
	
#Region "Constructor"

	Protected Sub New()

		MyBase.New

		' Because Initialize is overridable, an override in a derived class runs from here, before
		' that class's own constructor body.
		Me.Initialize()

	End Sub
	
	Protected Overridable Sub Initialize()

		Dim tableDef As XmlTableDefinition 
		' The parsed XML is only a source: InitializeTableDefinition copies its contents into the
		' new TableDefinition, and the connection name is read from it next.
		tableDef = New XmlTableDefinition(TableDefinitionString)

		Me.TableDefinition = new TableDefinition()
		' Assigned before the XML fills the definition, tying it to the derived TrainingEventsView
		' class, named as it resolves in the App_Code assembly.
		Me.TableDefinition.TableClassName = Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.TrainingEventsView")

		tableDef.InitializeTableDefinition(me.TableDefinition)
		' Read here because the adapter created below is given this same connection name;
		' reversing the order would copy an unset value.
		Me.ConnectionName = tableDef.GetConnectionName()
		Me.RecordClassName = Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.TrainingEventsRecord")
		'
		' Set the classes application name.
		'
		Me.ApplicationName = "App_Code"

		'
		' Create an instance of the Data Adapter.
		'
		Me.DataAdapter = New TrainingEventsSqlView
		' The cast reaches ConnectionName, which the base adapter type does not expose, so table
		' and adapter share one connection.
		DirectCast(Me.DataAdapter, TrainingEventsSqlView).ConnectionName = Me.ConnectionName
		'
		' Attach the adapter meta data to the table definition.
		'
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

	End Sub

#End Region	' constructor		


#Region "Type Specific Accessors"

	''' <summary>
	''' Index 0 holds EventNo as a string; since every accessor uses a fixed index, inserting a
	''' column in the XML definition would shift every later position and break the casts.
	''' </summary>
	Public ReadOnly Property EventNoColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' Shared, so callers can get the column's UniqueName without an instance; it always reads the
	''' singleton, building it on first use.
	''' </summary>
	Public Shared ReadOnly Property EventNoName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	Public ReadOnly Property EventTitleColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property EventTitleName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	Public ReadOnly Property EventTypeCodeColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property EventTypeCodeName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	Public ReadOnly Property TypeDescriptionColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property TypeDescriptionName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	Public ReadOnly Property CategoryColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CategoryName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	Public ReadOnly Property CourseCodeColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(5), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CourseCodeName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	Public ReadOnly Property InstructorCodeColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(6), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property InstructorCodeName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	Public ReadOnly Property RefStandardColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(7), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property RefStandardName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property

	Public ReadOnly Property RefAuditColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(8), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property RefAuditName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property

	Public ReadOnly Property StatusColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(9), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property StatusName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property

	''' <summary>
	''' Positions 10 to 13 are the four dates, scheduled then actual, each start before its end;
	''' each cast needs a DateColumn at that position.
	''' </summary>
	Public ReadOnly Property ScheduledStartDateColumn() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(10), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ScheduledStartDateName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property

	Public ReadOnly Property ScheduledEndDateColumn() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(11), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ScheduledEndDateName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(11).UniqueName
		End Get
	End Property

	Public ReadOnly Property ActualStartDateColumn() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(12), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ActualStartDateName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(12).UniqueName
		End Get
	End Property

	Public ReadOnly Property ActualEndDateColumn() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(13), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ActualEndDateName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(13).UniqueName
		End Get
	End Property

	''' <summary>
	''' Positions 14 and 15 are the two costs, cast to NumberColumn; apart from these and the four
	''' dates, every column here is a string.
	''' </summary>
	Public ReadOnly Property BudgetCostColumn() As NumberColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(14), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property BudgetCostName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(14).UniqueName
		End Get
	End Property

	Public ReadOnly Property ActualCostColumn() As NumberColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(15), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ActualCostName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(15).UniqueName
		End Get
	End Property

	''' <summary>
	''' The names follow the costs, so InstructorName is at 16 and CourseName at 17, far from
	''' InstructorCode at 6 and CourseCode at 5.
	''' </summary>
	Public ReadOnly Property InstructorNameColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(16), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property InstructorNameName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(16).UniqueName
		End Get
	End Property

	Public ReadOnly Property CourseNameColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(17), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CourseNameName() As String
		Get
			Return TrainingEventsView.Instance.TableDefinition.ColumnList(17).UniqueName
		End Get
	End Property

#End Region

#Region "Shared Methods"

	#Region "Convenience methods to get records"

		''' <summary>
		''' Defaults to no sort order, the first page and the largest batch size, which
		''' GetDataTable(where) also relies on.
		''' </summary>
		Public Shared Function GetRecords(ByVal where As String) As TrainingEventsRecord()
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
		Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As TrainingEventsRecord()
			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
		''' <summary>
		''' Passes pageIndex and pageSize to the singleton unchanged; only the where text is
		''' reshaped first.
		''' </summary>
		Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As TrainingEventsRecord()

			Dim list As ArrayList
			Dim qfilter As SqlFilter
			' Nothing or whitespace becomes no filter: " ".Trim gives "", so qfilter stays Nothing
			' and every row can appear on the page.
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			list = TrainingEventsView.Instance.GetRecordList(qfilter, orderBy, pageIndex, pageSize)
			' The ArrayList holds untyped objects, so ToArray with the record type builds the
			' typed array that the DirectCast requires.
			Return DirectCast(list.ToArray(Type.GetType("GalveTor.Business.TrainingEventsRecord")), TrainingEventsRecord())
		End Function

		''' <summary>
		''' A blank where counts every row; Nothing is passed as the second argument.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal where As String) As Long
			Dim qfilter As SqlFilter
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			Return TrainingEventsView.Instance.GetRecordListCount(qfilter, Nothing)
		End Function

	#End Region	' Convenience methods to get records

	#Region "Convenience methods to get a single record"

		Public Shared Function GetRecord(ByVal where As String) As TrainingEventsRecord

			Dim orderBy As SqlBuilderSortOrder = Nothing
			Return GetRecord(where, orderBy)
		End Function
		Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As TrainingEventsRecord
			Dim list As ArrayList
			Dim qfilter As SqlFilter
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			' Requests just the first page at the smallest batch size, since only its first
			' element is used.
			list = TrainingEventsView.Instance.GetRecordList(qfilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
			Dim record As TrainingEventsRecord = Nothing
			' An empty page returns Nothing rather than throwing, so callers must check for
			' Nothing.
			If list.Count > 0 Then
				record = DirectCast(list(0), TrainingEventsRecord)
			End If
			Return record
		End Function

	#End Region	' Convenience methods to get a single record

	#Region "Convenience methods to get DataTables"

		''' <summary>
		''' Each DataTable overload fetches records through the matching GetRecords overload and
		''' passes Nothing as CreateDataTable's second argument.
		''' </summary>
		Public Shared Function GetDataTable(ByVal where As String) As DataTable
			Dim recList As TrainingEventsRecord() = TrainingEventsView.GetRecords(where)
			Return TrainingEventsView.Instance.CreateDataTable(recList, Nothing)
		End Function
		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
			Dim recList As TrainingEventsRecord() = TrainingEventsView.GetRecords(where, orderBy)
			Return TrainingEventsView.Instance.CreateDataTable(recList, Nothing)
		End Function
		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
			Dim recList As TrainingEventsRecord() = TrainingEventsView.GetRecords(where, orderBy, pageIndex, pageSize)
			Return TrainingEventsView.Instance.CreateDataTable(recList, Nothing)
		End Function
	
	#End Region	' Convenience methods to get DataTables

		''' <summary>
		''' Deletes records from the database by a given filter clause.
		''' </summary>
		''' <param name="where">A filter to apply to this operation.</param>
		Public Shared Sub DeleteRecords(ByVal where As String)
			' A blank where returns without deleting, unlike reads, where blank means every row.
			If where Is Nothing OrElse where.Trim = "" then
				Return
			End If
			TrainingEventsView.Instance.DeleteRecordList(new SqlFilter(where))
		End Sub
		
		''' <summary>
		''' Follows the read rule, so a blank where exports with no filter, returning
		''' ExportRecordData's string.
		''' </summary>
		Public Shared Function Export(ByVal where As String) As String
			Dim qfilter As SqlFilter
			If where Is Nothing OrElse where.Trim = "" then
				qfilter = Nothing
			Else
				qfilter = new SqlFilter(where)
			End If
			Return TrainingEventsView.Instance.ExportRecordData(qfilter)
		End function

#End Region	' Shared Methods

End Class	' BaseTrainingEventsView

End Namespace
