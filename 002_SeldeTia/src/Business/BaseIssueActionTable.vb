#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Web
Imports SeldeTia.Business
Imports SeldeTia.Data

#End Region
  
Namespace Business

#Region "class BaseIssueActionTable"
'''<summary>
''' The generated superclass for the <see cref="IssueActionTable"></see> class.
'''</summary>
'''<remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="IssueActionTable"></see> class.
''' </remarks>
''' <seealso cref="IssueActionTable"></seealso>
''' 
<Serializable()> _
Public class BaseIssueActionTable
	Inherits BaseClasses.Data.PrimaryKeyTable

	Private ReadOnly TableDefinitionString As string = IssueActionDefinition.GetXMLString()

#Region "Constructor"


		''' <summary>
		''' Creates a connection to the database.
		''' </summary>
	Protected Sub New()
		' Initialize is overridable and runs from this constructor, so an override runs before any
		' derived constructor's own code and must not rely on fields set there.
		Initialize()
	End Sub

		''' <summary>
		''' Initializes the connection with the database.
		''' </summary>
	protected Overridable Sub Initialize()

		Dim tableDef As XmlTableDefinition

		tableDef = New XmlTableDefinition(TableDefinitionString)
		TableDefinition = New TableDefinition()
		' The table class name resolves against the App_Code assembly, so renaming the class or
		' its namespace breaks that lookup.
		TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.IssueActionTable")
		tableDef.InitializeTableDefinition(TableDefinition)
		ConnectionName = tableDef.GetConnectionName()

		' The record class name resolves in the same way, so IssueActionRecord must keep this name
		' and namespace.
		RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.IssueActionRecord")
		ApplicationName = "App_Code"
		'
		' Get a reference to the DataAdapter.
		'
		DataAdapter = New IssueActionSqlTable()
		' This cast throws InvalidCastException unless IssueActionSqlTable derives from
		' MicrosoftDynamicSQLAdapter. It must come after ConnectionName is read from the
		' definition on the lines above, or the adapter gets no connection.
		CType(DataAdapter,BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName
		' Copy the metadata only once the adapter exists, because the table definition reads it
		' from there.
		TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
	End Sub

#End Region

#Region "Column Properties"

		''' <summary>
		''' Retrieve the NumberColumn instance that corresponds to the IssueID column.
		''' </summary>
	Public ReadOnly Property IssueIDColumn() As BaseClasses.Data.NumberColumn
		Get
			' Columns are fetched by position, so indexes 0 to 5 must match the column order in
			' the definition XML. Reordering the columns there, or changing a column's type, makes
			' these casts fail or return the wrong column.
			Return CType(TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property IssueIDName() As String
   		Get
           ' Each shared name property goes through IssueActionTable.Instance, so the first call
           ' builds that instance and parses the definition.
           Return IssueActionTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

		''' <summary>
		''' Retrieve the DateColumn instance that corresponds to the ActionDate column.
		''' </summary>
	Public ReadOnly Property ActionDateColumn() As BaseClasses.Data.DateColumn
		Get
			Return CType(TableDefinition.ColumnList(1), BaseClasses.Data.DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ActionDateName() As String
   		Get
           Return IssueActionTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

		''' <summary>
		''' Retrieve the ClobColumn instance that corresponds to the ActionDescription column.
		''' </summary>
	Public ReadOnly Property ActionDescriptionColumn() As BaseClasses.Data.ClobColumn
		Get
			Return CType(TableDefinition.ColumnList(2), BaseClasses.Data.ClobColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ActionDescriptionName() As String
   		Get
           Return IssueActionTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

		''' <summary>
		''' Retrieve the ImageColumn instance that corresponds to the Attachment1 column.
		''' </summary>
	Public ReadOnly Property Attachment1Column() As BaseClasses.Data.ImageColumn
		Get
			Return CType(TableDefinition.ColumnList(3), BaseClasses.Data.ImageColumn)
		End Get
	End Property

	Public Shared ReadOnly Property Attachment1Name() As String
   		Get
           Return IssueActionTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

		''' <summary>
		''' Retrieve the ImageColumn instance that corresponds to the Attachment2 column.
		''' </summary>
	Public ReadOnly Property Attachment2Column() As BaseClasses.Data.ImageColumn
		Get
			Return CType(TableDefinition.ColumnList(4), BaseClasses.Data.ImageColumn)
		End Get
	End Property

	Public Shared ReadOnly Property Attachment2Name() As String
   		Get
           Return IssueActionTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

		''' <summary>
		''' Retrieve the ImageColumn instance that corresponds to the Attachment3 column.
		''' </summary>
	Public ReadOnly Property Attachment3Column() As BaseClasses.Data.ImageColumn
		Get
			Return CType(TableDefinition.ColumnList(5), BaseClasses.Data.ImageColumn)
		End Get
	End Property

	Public Shared ReadOnly Property Attachment3Name() As String
   		Get
           Return IssueActionTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

#End Region

	Public Overloads Function GetRecord(ByVal id as String, ByVal bMutable as Boolean) As IssueActionRecord
		Return CType(MyBase.GetRecordData(id, bMutable), IssueActionRecord)
	End Function

	Public Overloads Function GetRecord(ByVal id as KeyValue, ByVal bMutable as Boolean) As IssueActionRecord
		return CType(MyBase.GetRecordData(id, bMutable), IssueActionRecord)
	End Function

	''' <summary>
	''' Every value arrives as a string and is converted by its column's type. The key comes from
	''' the record after Create, so it reflects whatever the insert produced.
	''' </summary>
	Public Overloads Function NewRecord( ByVal IssueIDValue as String,  ByVal ActionDateValue as String,  ByVal ActionDescriptionValue as String,  ByVal Attachment1Value as String,  ByVal Attachment2Value as String,  ByVal Attachment3Value as String	) As KeyValue
		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

		rec.SetString(IssueIDValue, IssueIDColumn)
		rec.SetString(ActionDateValue, ActionDateColumn)
		rec.SetString(ActionDescriptionValue, ActionDescriptionColumn)
		rec.SetString(Attachment1Value, Attachment1Column)
		rec.SetString(Attachment2Value, Attachment2Column)
		rec.SetString(Attachment3Value, Attachment3Column)

		rec.Create()
		return rec.GetID()
	End Function

	''' <summary>
	''' Gets an array of IssueActionRecord objects in the database.
	''' </summary>
	''' <remarks>
	''' The set of IssueActionRecord objects returned by this method is determined by the <paramref name="where"></paramref>
	''' argument.
	''' </remarks>
	''' <param name="where">
	''' An expression that determines which IssueActionRecord objects 
	''' are returned. If <paramref name="where"></paramref> is a nullreference, all IssueActionRecord objects are returned.
	''' </param>
	''' <param name="orderBy">
	''' A list of columns that determine the sort order of the IssueActionRecord objects in the list.
	''' </param>
	''' <param name="pageIndex">
	''' The page number (starting from 1) to be retrieved
	''' </param>
	''' <param name="pageSize">
	''' The number of records in a page.
	''' </param>
	''' <returns>An array of IssueActionRecord objects.</returns>
	Public Overloads Shared Function GetRecords(ByVal [where] as String, orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As IssueActionRecord()
		Dim recList As ArrayList
		
		Dim filter As SqlFilter = Nothing
		' A null, empty or whitespace-only filter leaves filter as Nothing, which returns all
		' records in the requested page.
		If [where] IsNot Nothing AndAlso [where].Trim <> ""
			filter = New SqlFilter([where])
		End If
		
		recList = IssueActionTable.Instance.GetRecordList(filter, orderBy, pageIndex, pageSize)
		' Type.GetType with no assembly name looks only in the calling assembly and mscorlib, so
		' IssueActionRecord must be found there, or the array type is Nothing.
		Return CType(recList.ToArray(Type.GetType("SeldeTia.Business.IssueActionRecord")), IssueActionRecord())
	End Function

	''' <summary>
	''' Gets the number of IssueActionRecord objects in the database.
	''' </summary>
	''' <remarks>
	''' The number of IssueActionRecord objects returned by this method is determined by the <paramref name="where"></paramref>
	''' argument.
	''' </remarks>
	''' <param name="where">
	''' An expression that determines which IssueActionRecord objects 
	''' are returned. If <paramref name="where"></paramref> is a nullreference, all IssueActionRecord objects are returned.
	''' </param>
	''' <returns>An integer value.</returns>
	Public Overloads Shared Function GetRecordCount(ByVal [where] as String) As Long
		Dim filter As SqlFilter = Nothing
		If [where] IsNot Nothing AndAlso [where].Trim <> ""
			filter = New SqlFilter([where])
		End If
		' The count needs no sort order, so Nothing is passed for it.
		return IssueActionTable.Instance.GetRecordListCount(filter, Nothing)
	End Function

	Public Overloads Shared Function GetRecord(ByVal [where] as String) As IssueActionRecord
		Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
		return GetRecord([where], orderBy)
	End Function

	Public Overloads Shared Function GetRecord(ByVal [where] as String, orderBy As BaseClasses.Data.SqlBuilderSortOrder) As IssueActionRecord
		Dim items As ArrayList
		
		Dim filter As SqlFilter = Nothing
		If [where] IsNot Nothing AndAlso [where].Trim <> ""
			filter = New SqlFilter([where])
		End If
		
		
		' Only the first page at the smallest batch size is fetched, and the first item is taken.
		' Which record that is depends on orderBy, and the result is Nothing when nothing matches.
		items = IssueActionTable.Instance.GetRecordList(filter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim ret As IssueActionRecord = Nothing
		If items.Count > 0 Then
			ret = CType(items(0), IssueActionRecord)
		End If
		return ret
	End Function


	''' <summary>
	''' Gets an array of IssueActionRecord objects in the database.
	''' </summary>
	''' <remarks>
	''' The set of IssueActionRecord objects returned by this method is determined by the <paramref name="where"></paramref>
	''' argument.
	''' </remarks>
	''' <param name="where">
	''' An expression that determines which IssueActionRecord objects 
	''' are returned. If <paramref name="where"></paramref> is a nullreference, all IssueActionRecord objects are returned.
	''' </param>
	''' <returns>An array of IssueActionRecord objects.</returns>
	Public Overloads Shared Function GetRecords(ByVal [where] as String) As IssueActionRecord()
		' "All" here still means at most MAX_BATCH_SIZE records from the first page.
		return GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function


	''' <summary>
	''' Gets an array of IssueActionRecord objects in the database.
	''' </summary>
	''' <remarks>
	''' The set of IssueActionRecord objects returned by this method is determined by the <paramref name="where"></paramref>
	''' argument.
	''' </remarks>
	''' <param name="where">
	''' An expression that determines which IssueActionRecord objects 
	''' are returned. If <paramref name="where"></paramref> is a nullreference, all IssueActionRecord objects are returned.
	''' </param>
	''' <param name="orderBy">
	''' A list of columns that determine the sort order of the IssueActionRecord objects in the list.
	''' </param>
	''' <returns>An array of IssueActionRecord objects.</returns>
	Public Overloads Shared Function GetRecords(ByVal [where] as String, orderBy As BaseClasses.Data.SqlBuilderSortOrder) As IssueActionRecord()
		return GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Overloads Shared Function GetDataTable(ByVal [where] as String) As DataTable
		' The table holds only what GetRecords returned, so the same batch-size cap applies to it.
		return IssueActionTable.Instance.CreateDataTable(GetRecords([where]), Nothing)
	End Function

	Public Overloads Shared Function GetDataTable(ByVal [where] as String, orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
		return IssueActionTable.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
	End Function

	Public Overloads Shared Function GetDataTable(ByVal [where] as String, orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		return IssueActionTable.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
	End Function


	Public Overloads Shared Sub DeleteRecords(ByVal [where] as String)
		' Unlike the read methods, a null or blank filter deletes nothing here rather than
		' everything, so clearing the whole table cannot happen through this method.
		If [where] Is Nothing OrElse [where].Trim = "" then
			Exit Sub
		End If
		IssueActionTable.Instance.DeleteRecordList(New SqlFilter([where]))
	End Sub

	Public Overloads Shared Function Export(ByVal [where] as String) As String

	
		Dim filter As SqlFilter = Nothing
		If [where] IsNot Nothing AndAlso [where].Trim <> ""
			filter = New SqlFilter([where])
		End If
		' As with the reads, a blank filter exports every record.
		return IssueActionTable.Instance.ExportRecordData(filter)
	End Function

End Class
#End Region

End Namespace
