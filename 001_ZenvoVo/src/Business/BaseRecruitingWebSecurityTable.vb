Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports ZenvoVo.Business
Imports ZenvoVo.Data

Namespace Business


#Region "BaseRecruitingWebSecurityTable class"

	''' <summary>
	''' Table-level access to web login accounts (alias, password, email). The shared methods all go
	''' through RecruitingWebSecurityTable.Instance, so they act on one table definition and one
	''' adapter.
	''' </summary>
	<SerializableAttribute()> _
	Public Class BaseRecruitingWebSecurityTable
		Inherits PrimaryKeyTable

#Region "TableDefinitionString"

		''' <summary>
		''' An instance field initializer runs before the constructor body, so the XML is already
		''' loaded when New calls Initialize.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = RecruitingWebSecurityDefinition.GetXMLString()

#End Region

#Region "Protected Methods"

		''' <summary>
		''' This method is called to initialize the TableDefinition object, connection string, and data adapter.
		''' </summary>
		Protected Overridable Sub Initialize()
			Dim tableDef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

			TableDefinition = New BaseClasses.Data.TableDefinition()
			' Class names are given as strings in the App_Code assembly. Renaming the class or
			' namespace is not caught by the compiler.
			TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingWebSecurityTable")
			' Fills TableDefinition's columns from the XML. The ColumnList positions used by the
			' column properties below come from this order.
			tableDef.InitializeTableDefinition(TableDefinition)

			ConnectionName = tableDef.GetConnectionName()
			RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingWebSecurityRecord")
			ApplicationName = "App_Code"

			DataAdapter = New RecruitingWebSecuritySqlTable()
			' ConnectionName is assigned first so the adapter receives the connection named in the
			' XML.
			CType(DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName

			' This is done last because it reads metadata from the adapter created just above.
			TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
		End Sub

#End Region

#Region "Initializer"

		Protected Sub New()
			MyBase.New()
			' Initialize is Overridable, so an override in a derived class runs here, before that
			' class's own constructor body.
			Initialize()
		End Sub

#End Region

#Region "Convenience methods to get/set values of fields and get field definitions"

		''' <summary>
		''' This read-only property returns the Column object for the ID0 field.
		''' </summary>
		Public ReadOnly Property ID0Column() As NumberColumn
			Get
				' Columns are fetched by position: 0 ID0, 1 Alias, 2 Password, 3 Email. If the XML
				' changes the column order, these casts fail or return the wrong column.
				Return CType(TableDefinition.ColumnList(0), NumberColumn)
			End Get
		End Property

		''' <summary>
		''' This static read-only property provides convenience access to the UniqueName of the ID0 field.
		''' </summary>
		Public Shared ReadOnly Property ID0Name() As String
			Get
				' Shared, so it reads the singleton's table definition rather than that of any
				' particular instance.
				Return RecruitingWebSecurityTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property

		''' <summary>
		''' This read-only property returns the Column object for the Alias field.
		''' </summary>
		Public ReadOnly Property Alias0Column() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(1), StringColumn)
			End Get
		End Property

		''' <summary>
		''' This static read-only property provides convenience access to the UniqueName of the Alias field.
		''' </summary>
		Public Shared ReadOnly Property Alias0Name() As String
			Get
				Return RecruitingWebSecurityTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property

		''' <summary>
		''' This read-only property returns the Column object for the Password field.
		''' </summary>
		Public ReadOnly Property PasswordColumn() As PasswordColumn
			Get
				Return CType(TableDefinition.ColumnList(2), PasswordColumn)
			End Get
		End Property

		''' <summary>
		''' This static read-only property provides convenience access to the UniqueName of the Password field.
		''' </summary>
		Public Shared ReadOnly Property PasswordName() As String
			Get
				Return RecruitingWebSecurityTable.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property

		''' <summary>
		''' This read-only property returns the Column object for the Email field.
		''' </summary>
		Public ReadOnly Property EmailColumn() As EmailColumn
			Get
				Return CType(TableDefinition.ColumnList(3), EmailColumn)
			End Get
		End Property

		''' <summary>
		''' This static read-only property provides convenience access to the UniqueName of the Email field.
		''' </summary>
		Public Shared ReadOnly Property EmailName() As String
			Get
				Return RecruitingWebSecurityTable.Instance.TableDefinition.ColumnList(3).UniqueName
			End Get
		End Property

#End Region

#Region "Convenience methods to get the Data Adapter and data readers"

		''' <summary>
		''' This static method returns a typed record object that can be used to interact with the data store.
		''' </summary>
		''' <param name="id" type="System.String">An ID (dbkey) used to lookup the data in the persistant data store.</param>
		''' <param name="bMutable" type="System.Boolean">If true, the table definition is modifiable for the returned record.</param>
		''' <returns type="RecruitingWebSecurityRecord"></returns>
		Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As RecruitingWebSecurityRecord
			' The id is the database key as a string. The untyped base record is cast to the typed
			' record class.
			Return CType(MyBase.GetRecordData(id, bMutable), RecruitingWebSecurityRecord)
		End Function

		''' <summary>
		''' This static method returns a typed record object that can be used to interact with the data store.
		''' </summary>
		''' <param name="id" type="KeyValue">An ID (dbkey) used to lookup the data in the persistant data store.</param>
		''' <param name="bMutable" type="Boolean">If true, the table definition is modifiable for the returned record.</param>
		''' <returns type="RecruitingWebSecurityRecord"></returns>
		Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As RecruitingWebSecurityRecord
			Return CType(MyBase.GetRecordData(id, bMutable), RecruitingWebSecurityRecord)
		End Function

		''' <summary>
		''' This is a convenience method for creating a new record.  It is useful in cases where the
		''' recordId is automatically assigned to a newly created record.
		''' </summary>
		Public Function NewRecord(ByVal ID0Value As String, ByVal Alias0Value As String, ByVal PasswordValue As String, ByVal EmailValue As String) As KeyValue
			' All four values arrive as strings, ID0 included, and each is written with SetString
			' on its own column.
			Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

			newRec.SetString(ID0Value, ID0Column)
			newRec.SetString(Alias0Value, Alias0Column)
			newRec.SetString(PasswordValue, PasswordColumn)
			newRec.SetString(EmailValue, EmailColumn)

			newRec.Create()
			' The key is read after Create, so a key assigned on insert is what the caller gets.
			Return newRec.GetID()
		End Function

		''' <summary>
		''' Returns all the records that match the where search condition.
		''' </summary>
		Public Shared Function [GetRecords](ByVal where As String) As RecruitingWebSecurityRecord()
			' "All" records here means the first page, capped at MAX_BATCH_SIZE rows.
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function

		''' <summary>
		''' Returns all the records that match the where search condition ordered by the columns in the SqlBuilderSortOrder Collection.
		''' </summary>
		Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As RecruitingWebSecurityRecord()
			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function

		''' <summary>
		''' Returns the records that match the where search condition and also returns the total count of records
		''' that matched the query.  It is designed to be used when performing paged queries so that you can get a page's
		''' worth of data but also know the total number of records that match.
		''' </summary>
		Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As RecruitingWebSecurityRecord()
			Dim whereFilter As SqlFilter = Nothing
			' A null, empty or whitespace-only condition leaves the filter as Nothing, so no where
			' condition is built.
			If where IsNot Nothing AndAlso where.Trim() <> "" Then
				whereFilter = New SqlFilter(where)
			End If

			Dim recList As ArrayList = RecruitingWebSecurityTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
			' An empty result gives an empty array, not Nothing.
			Return CType(recList.ToArray(System.Type.GetType("ZenvoVo.Business.RecruitingWebSecurityRecord")), RecruitingWebSecurityRecord())
		End Function

		''' <summary>
		''' Returns the count of all the records that match the where search condition.  It is designed to be used when performing paged queries so that you can get the count 
		'''  of records that match the query.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal where As String) As Long
			Dim whereFilter As SqlFilter = Nothing
			If where IsNot Nothing AndAlso where.Trim() <> "" Then
				whereFilter = New SqlFilter(where)
			End If

			' There is no paging here, so this is the total match count to pair with a paged
			' GetRecords call on the same condition.
			Return RecruitingWebSecurityTable.Instance.GetRecordListCount(whereFilter, Nothing)
		End Function

		''' <summary>
		''' Returns a typed record object that matches the where search condition.
		''' </summary>
		Public Shared Function [GetRecord](ByVal where As String) As RecruitingWebSecurityRecord
			' A typed Nothing is needed. A bare Nothing would also fit GetRecord(String, Boolean),
			' making the call ambiguous.
			Dim orderBy As SqlBuilderSortOrder = Nothing
			Return GetRecord(where, orderBy)
		End Function

		''' <summary>
		''' Returns a typed record object that matches the where search condition and ordered by the columns in the SqlBuilderSortOrder Collection.
		''' </summary>
		Public Shared Function [GetRecord](ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As RecruitingWebSecurityRecord
			Dim whereFilter As SqlFilter = Nothing
			If where IsNot Nothing AndAlso where.Trim() <> "" Then
				whereFilter = New SqlFilter(where)
			End If

			' Only the first row is kept, so only the first page at MIN_BATCH_SIZE is requested.
			' Without orderBy, which match comes first is up to the database.
			Dim recList As ArrayList = RecruitingWebSecurityTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

			Dim rec As RecruitingWebSecurityRecord = Nothing
			' When nothing matches, the method returns Nothing rather than throwing.
			If recList.Count > 0 Then
				rec = CType(recList(0), RecruitingWebSecurityRecord)
			End If

			Return rec
		End Function

		''' <summary>
		''' Returns all the records that match the where search condition and returns that data in a DataTable object.
		''' </summary>
		Public Shared Function GetDataTable(ByVal where As String) As DataTable
			' This goes through GetRecords, so the same MAX_BATCH_SIZE cap applies.
			Return RecruitingWebSecurityTable.Instance.CreateDataTable(GetRecords(where), Nothing)
		End Function

		''' <summary>
		''' Returns all the records that match the where search condition ordered by the columns in the SqlBuilderSortOrder Collection and returns that data in a DataTable object.
		''' </summary>
		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
			Return RecruitingWebSecurityTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
		End Function

		''' <summary>
		''' Returns the records that match the where search condition and also returns the total count of records
		''' that matched the query as an out parameter.  It is designed to be used when performing paged queries so that you can get a page's
		''' worth of data but also know the total number of records that match.
		''' </summary>
		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
			Return RecruitingWebSecurityTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
		End Function

		''' <summary>
		''' This method deletes all records that match the where search condition.
		''' </summary>
		Public Shared Sub DeleteRecords(ByVal where As String)
			' Unlike the read methods, an empty or whitespace-only condition deletes nothing and
			' returns at once.
			If where Is Nothing OrElse where.Trim() = "" Then
				Return
			End If


			RecruitingWebSecurityTable.Instance.DeleteRecordList(New SqlFilter(where))
		End Sub

		''' <summary>
		''' This method returns a string that contains xml that represents all the records that match the where search condition. It is formatted according to RecruitingWebSecurityTable.dtd
		''' Warning! This will cause all records to be loaded into memory.
		''' </summary>
		Public Shared Function Export(ByVal where As String) As String
			' As in the readers, an empty condition builds no filter, so the export is not
			' narrowed to any condition.
			Dim whereFilter As SqlFilter = Nothing
			If where IsNot Nothing AndAlso where.Trim() <> "" Then
				whereFilter = New SqlFilter(where)
			End If

			Return RecruitingWebSecurityTable.Instance.ExportRecordData(whereFilter)
		End Function

#End Region

	End Class

#End Region

End Namespace
