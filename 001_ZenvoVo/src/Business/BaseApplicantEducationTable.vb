#Region "Namespace Imports"
Imports System
Imports System.Collections
Imports System.Reflection

Imports BaseClasses
Imports BaseClasses.Data
#End Region

Namespace Business

	''' <summary>
 	''' The generated superclass for the <see cref="ApplicantEducationTable"></see> class.
 	''' </summary>
 	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the <see cref="ApplicantEducationTable.Instance"></see> property.
	''' </remarks>

	<Serializable()> _
	Public class BaseApplicantEducationTable
		Inherits PrimaryKeyTable
	
		''' <summary>
		''' Instance field initializers run after MyBase.New and before the rest of the constructor,
		''' so this string is already set when Initialize reads it.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = ApplicantEducationDefinition.GetXMLString()
		
		''' <summary>
		''' Initializes a new instance of this class.
		''' </summary>
		
		Protected Sub New()
			MyBase.New()
			' Initialize is Overridable and called from the constructor; an override in a derived
			' class runs before that class's own field initializers, so it must not depend on
			' them.
			Initialize()
		End Sub
		
		Protected Overridable Sub Initialize()
			Dim xdef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
			' The definition object must exist before InitializeTableDefinition fills it in from
			' the XML.
			Me.TableDefinition = New TableDefinition()
			' CreateQualifiedName puts the type first, giving
			' "ZenvoVo.Business.ApplicantEducationTable, App_Code".
			Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantEducationTable")
			xdef.InitializeTableDefinition(Me.TableDefinition)
			Me.ConnectionName = xdef.GetConnectionName()
			Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantEducationRecord")
			ApplicationName = "App_Code"
			Me.DataAdapter = New ZenvoVo.Data.ApplicantEducationSqlTable()
			' Must follow the assignment from xdef so the adapter uses the same connection as the
			' table.
			CType(Me.DataAdapter, ZenvoVo.Data.ApplicantEducationSqlTable).ConnectionName = Me.ConnectionName
			' Copied only after the adapter exists, since the metadata comes from it.
			Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
		End Sub
		
		''' <summary>
		''' This is a convenience property that provides direct access to the table's column object that corresponds 
		''' to the ID0 field.
		''' </summary>
		Public ReadOnly Property ID0Column() As NumberColumn
			Get
				' Column positions 0 to 4 follow the order in the XML definition; reordering it
				' changes what each property returns, and a type mismatch makes CType throw
				' InvalidCastException.
				Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
			End Get
		End Property
	
		''' <summary>
		''' This is a convenience static property that provides direct access to the table's column object that corresponds 
		''' to the ID0 field.
		''' </summary>
		Public Shared ReadOnly Property ID0Name() As String
			Get
				' Shared, but reads through Instance, so calling it forces the singleton to be
				' built.
				Return ApplicantEducationTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the table's column object that corresponds 
		''' to the Date1 field.
		''' </summary>
		Public ReadOnly Property Date1Column() As DateColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(1), DateColumn)
			End Get
		End Property
	
		''' <summary>
		''' This is a convenience static property that provides direct access to the table's column object that corresponds 
		''' to the Date1 field.
		''' </summary>
		Public Shared ReadOnly Property Date1Name() As String
			Get
				Return ApplicantEducationTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the table's column object that corresponds 
		''' to the Date2 field.
		''' </summary>
		Public ReadOnly Property Date2Column() As DateColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(2), DateColumn)
			End Get
		End Property
	
		''' <summary>
		''' This is a convenience static property that provides direct access to the table's column object that corresponds 
		''' to the Date2 field.
		''' </summary>
		Public Shared ReadOnly Property Date2Name() As String
			Get
				Return ApplicantEducationTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the table's column object that corresponds 
		''' to the Education field.
		''' </summary>
		Public ReadOnly Property EducationColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
			End Get
		End Property
	
		''' <summary>
		''' This is a convenience static property that provides direct access to the table's column object that corresponds 
		''' to the Education field.
		''' </summary>
		Public Shared ReadOnly Property EducationName() As String
			Get
				Return ApplicantEducationTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the table's column object that corresponds 
		''' to the Explanation field.
		''' </summary>
		Public ReadOnly Property ExplanationColumn() As ClobColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(4), ClobColumn)
			End Get
		End Property
	
		''' <summary>
		''' This is a convenience static property that provides direct access to the table's column object that corresponds 
		''' to the Explanation field.
		''' </summary>
		Public Shared ReadOnly Property ExplanationName() As String
			Get
				Return ApplicantEducationTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
		End Property
	
	''' <summary>
	''' Creates a live record view based on a record from this table and a context record.
	''' </summary>
	''' <param name="id">The encoded primary key of a record in this table.</param>
	''' <param name="bMutable">Set this to True if the view is to be mutable.</param>
	''' <returns>A live record.</returns>
		Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ApplicantEducationRecord
			' CType passes Nothing through, so a missing record comes back as Nothing rather than
			' an exception.
			Return CType(Me.GetRecordData(id, bMutable), ApplicantEducationRecord)
		End Function
	
	''' <summary>
	''' Creates a live record view based on a record from this table and a context record.
	''' </summary>
	''' <param name="id">The key of a record in this table.</param>
	''' <param name="bMutable">Set this to True if the view is to be mutable.</param>
	''' <returns>A live record.</returns>
		Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ApplicantEducationRecord
			Return CType(Me.GetRecordData(id, bMutable), ApplicantEducationRecord)
		End Function
	
		''' <summary>
		''' Creates a new record initialized to the passed in values and returns the primary key.
		''' </summary>
		''' <returns>The primary key value for the newly created record.</returns>
		Public Function NewRecord(ByVal ID0Value As String,  ByVal Date1Value As String,  ByVal Date2Value As String,  ByVal EducationValue As String,  ByVal ExplanationValue As String) As KeyValue
			' Every value arrives as text and is applied with SetString, so conversion to each
			' column's type happens per column.
			Dim aRecord As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
			
			aRecord.SetString(ID0Value, Me.ID0Column)
			
			aRecord.SetString(Date1Value, Me.Date1Column)
			
			aRecord.SetString(Date2Value, Me.Date2Column)
			
			aRecord.SetString(EducationValue, Me.EducationColumn)
			
			aRecord.SetString(ExplanationValue, Me.ExplanationColumn)
			
			' The row is written here; the key is read afterwards, from the record that was just
			' created.
			aRecord.Create()
			
			Return (aRecord.GetID())
		
		End Function
	
		''' <summary>
		''' Gets an array of <see cref="ApplicantEducationRecord"></see>
		''' based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetRecords(ByVal where As String) As ApplicantEducationRecord()
			' Uses only the first page, at most MAX_BATCH_SIZE rows; larger result sets need the
			' paged overload.
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
	
		''' <summary>
		''' Gets an array of <see cref="ApplicantEducationRecord"></see>
		''' based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetRecords(Byval where As String, ByVal orderBy As SqlBuilderSortOrder) As ApplicantEducationRecord()
			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function
	
		''' <summary>
		''' Gets an array of <see cref="ApplicantEducationRecord"></see>
		''' based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetRecords(Byval where As String, ByVal orderBy As SqlBuilderSortOrder, Byval pageIndex As Integer, byVal pageSize As Integer) As ApplicantEducationRecord()
			Dim whereClauseAsSqlFilter As SqlFilter = Nothing
			' Nothing, empty or whitespace-only text leaves the filter as Nothing instead of
			' building an empty SqlFilter.
			If not nothing Is where AndAlso Not where.trim() = "" then
				whereClauseAsSqlFilter = New SqlFilter(where)
			End If
			Dim recordList As ArrayList = ApplicantEducationTable.Instance.GetRecordList(whereClauseAsSqlFilter, orderBy, pageIndex, pageSize)
			' Type.GetType with no assembly name resolves only types in the calling assembly or
			' mscorlib; if it returns Nothing, ArrayList.ToArray throws ArgumentNullException.
			Return CType(recordList.ToArray(Type.GetType("ZenvoVo.Business.ApplicantEducationRecord")), ApplicantEducationRecord())
		End Function
	
		''' <summary>
		''' Gets the number of <see cref="ApplicantEducationRecord"></see> records
		''' matching the filter.
		''' </summary>

		Public Shared Function GetRecordCount(Byval where As String) As Long
			Dim whereClauseAsSqlFilter As SqlFilter = Nothing
			If not nothing Is where AndAlso Not where.trim() = "" then
				whereClauseAsSqlFilter = New SqlFilter(where)
			End If
			' Counts with the same blank-filter rule as GetRecords.
			Return ApplicantEducationTable.Instance.GetRecordListCount(whereClauseAsSqlFilter, Nothing)
		End Function
	
		''' <summary>
		''' Gets a single <see cref="ApplicantEducationRecord"></see>
		''' object based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetRecord(Byval where As String) As ApplicantEducationRecord
			Dim orderBy As SqlBuilderSortOrder = Nothing
			Return GetRecord(where, orderBy)
		End Function
	
		''' <summary>
		''' Gets a single <see cref="ApplicantEducationRecord"></see>
		''' object based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetRecord(Byval where As String, ByVal orderBy As SqlBuilderSortOrder) As ApplicantEducationRecord
		
			Dim whereClauseAsSqlFilter As SqlFilter = Nothing
			If not nothing Is where AndAlso Not where.trim() = "" then
				whereClauseAsSqlFilter = New SqlFilter(where)
			End If
			' Asks for a page of MIN_BATCH_SIZE rows, and only the first row is used, so orderBy
			' decides which match is returned.
			Dim recordList As ArrayList = ApplicantEducationTable.Instance.GetRecordList(whereClauseAsSqlFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
			
			Dim ret As ApplicantEducationRecord = Nothing
			' Returns Nothing when no row matches.
			If recordList.Count > 0 Then
				ret = CType(recordList(0), ApplicantEducationRecord)
			End If
			
			Return ret
		End Function
	
	
		''' <summary>
		''' Gets a typed DataTable of <see cref="ApplicantEducationRecord"></see>
		''' objects from the datastore based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetDataTable(byVal where As String) As DataTable
			' Limited to the first MAX_BATCH_SIZE rows, the same as GetRecords(where).
			Return ApplicantEducationTable.Instance.CreateDataTable(GetRecords(where),Nothing)
		End Function
	
		''' <summary>
		''' Gets a typed DataTable of <see cref="ApplicantEducationRecord"></see>
		''' objects from the datastore based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetDataTable(byVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
			Return ApplicantEducationTable.Instance.CreateDataTable(GetRecords(where, orderBy),Nothing)
		End Function
	
		''' <summary>
		''' Gets a typed DataTable of <see cref="ApplicantEducationRecord"></see>
		''' objects from the datastore based on values of a particular column.
		''' </summary>
	
		Public Shared Function GetDataTable(byVal where As String, ByVal orderBy As SqlBuilderSortOrder, byVal pageIndex As Integer, Byval pageSize As Integer) As DataTable
			Return ApplicantEducationTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize),Nothing)
		End Function
	
		''' <summary>
		''' Deletes <see cref="ApplicantEducationRecord"></see>
		''' objects from the datastore based on values of a particular column.
		''' </summary>
	
		Public Shared Sub DeleteRecords(Byval where As String)
			' A blank or missing where does nothing here, whereas the query and export methods
			' treat it as no filter; this keeps an empty argument from reaching DeleteRecordList.
			if nothing is where OrElse where.trim() = "" then
				return
			end if
			
			ApplicantEducationTable.Instance.DeleteRecordList(New SqlFilter(where))
		End Sub
	
		''' <summary>
		''' Exports <see cref="ApplicantEducationRecord"></see>
		''' objects from the datastore based on values of a particular column.
		''' </summary>
	
		Public Shared Function Export(byVal where As String) As String
			Dim whereClauseAsSqlFilter As SqlFilter = Nothing
			
			' Blank or missing where leaves the filter as Nothing, so the export uses no filter.
			If not nothing Is where AndAlso Not where.trim() = "" then
				whereClauseAsSqlFilter = New SqlFilter(where)
			End If
			
			Return ApplicantEducationTable.Instance.ExportRecordData(whereClauseAsSqlFilter)
			
		End Function
	

	End Class
	
End Namespace
