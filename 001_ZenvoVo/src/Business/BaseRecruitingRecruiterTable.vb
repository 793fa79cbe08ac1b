Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Web
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports ZenvoVo.Data

Namespace Business
	
	''' <summary>
	''' The BaseRecruitingRecruiterTable class is generated to provide very basic
	''' data access and manipulation support for the
	''' <see cref="RecruitingRecruiterTable"></see> class. 
	''' </summary>
	<Serializable()> _
	Public Class BaseRecruitingRecruiterTable
		Inherits PrimaryKeyTable

		''' <summary>
		''' Read when an instance is built. The column properties below assume the order 0
		''' RecruiterCode, 1 RecruiterName, 2 Notes.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = RecruitingRecruiterDefinition.GetXMLString()

		' Prevent this class from being directly instantiable.
		' Child class needs to provide their own initialization code.
		Protected Sub New()
			' Initialize is overridable and runs from this constructor, so a subclass override
			' runs before that subclass's field initializers and constructor body.
			Initialize()
		End Sub

		Protected Overridable Sub Initialize()
			                     
			Dim xmlProvider As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
			
			' A fresh definition must exist before the XML provider fills it below.
			TableDefinition = New TableDefinition()
			
			' The TableClassName argument is needed because Reflection.Assembly.CreateQualifiedName
			' won't preserve the original case in the .NET Compact Framework.
			TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingRecruiterTable")
 
            ' Fills the column list from the XML; every ColumnList index in this class depends on
            ' the resulting order.
            xmlProvider.InitializeTableDefinition(Me.TableDefinition)
            
			' Must be set before the adapter is created below, because that step copies it onto
			' the adapter.
			ConnectionName = xmlProvider.GetConnectionName()       
            
			' The RecordClassName argument is needed because Reflection.Assembly.CreateQualifiedName
			' won't preserve the original case in the .NET Compact Framework.
			RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingRecruiterRecord")
			ApplicationName = "App_Code"
	    
			' The cast throws InvalidCastException unless RecruitingRecruiterSqlTable derives from
			' MicrosoftDynamicSQLAdapter. AdapterMetaData is copied only after the adapter exists.
			DataAdapter = New ZenvoVo.Data.RecruitingRecruiterSqlTable() 
			CType(DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName
			TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData

		End Sub
	
		''' <summary>
		''' Index 0 must hold a StringColumn; CType throws InvalidCastException if the column order
		''' or type differs.
		''' </summary>
		Public ReadOnly Property RecruiterCodeColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(0), StringColumn)
			End Get
		End Property
				
		''' <summary>
		''' Shared, so it goes through RecruitingRecruiterTable.Instance, and the first call creates
		''' the singleton if nothing else has.
		''' </summary>
		Public Shared ReadOnly Property RecruiterCodeName() As String
			Get
				Return RecruitingRecruiterTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property
	
		Public ReadOnly Property RecruiterNameColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(1), StringColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property RecruiterNameName() As String
			Get
				Return RecruitingRecruiterTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property
	
		''' <summary>
		''' Index 2 must hold a ClobColumn; a StringColumn at that position makes this cast throw.
		''' </summary>
		Public ReadOnly Property NotesColumn() As ClobColumn
			Get
				Return CType(TableDefinition.ColumnList(2), ClobColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property NotesName() As String
			Get
				Return RecruitingRecruiterTable.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property
	
		''' <summary>
		''' bMutable is passed unchanged to GetRecordData. A record of any type other than
		''' RecruitingRecruiterRecord makes the cast throw.
		''' </summary>
		Public Function GetRecord(
						ByVal id As String, ByVal bMutable As Boolean) As RecruitingRecruiterRecord

			Return CType(GetRecordData(id, bMutable), RecruitingRecruiterRecord)
		End Function

		Public Function GetRecord(
						ByVal id As KeyValue, ByVal bMutable As Boolean) As RecruitingRecruiterRecord
						
			Return CType(GetRecordData(id, bMutable), RecruitingRecruiterRecord)
		
		End Function
		
		''' <summary>
		''' All three values go through SetString, Notes included. The KeyValue is read from the
		''' record only after Create has stored it.
		''' </summary>
		Public Function NewRecord(RecruiterCodeValue As String, RecruiterNameValue As String, NotesValue As String) As KeyValue
			
			Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
			
			rec.SetString(RecruiterCodeValue, RecruiterCodeColumn)
			rec.SetString(RecruiterNameValue, RecruiterNameColumn)
			rec.SetString(NotesValue, NotesColumn)
			
			rec.Create()
            return rec.GetID
		End Function
		
		#Region "GetRecords"
	
		''' <summary>
		''' Build an array of <see cref="RecruitingRecruiterRecord"></see> objects
		''' using the filtering parameters supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <returns>An array of <see cref="RecruitingRecruiterRecord"></see> objects.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  An array of 
		''' <see cref="RecruitingRecruiterRecord"></see> objects is returned.</remarks>

		Public Shared Function GetRecords(ByVal [where] As String) As RecruitingRecruiterRecord()
		
			' Uses the first page and BaseTable.MAX_BATCH_SIZE with no ordering.
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, _
							BaseTable.MAX_BATCH_SIZE)
		
		End Function

		''' <summary>
		''' Build an array of <see cref="RecruitingRecruiterRecord"></see> objects
		''' using the filtering and sorting parameters supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder">
		''' SqlBuilderSortOrder</see>
		''' object specifying the sort order of the records returned by this method.
		''' May be <c>Nothing</c> or an empty SqlBuilderSortOrder reference.</param>
		''' <returns>An array of <see cref="RecruitingRecruiterRecord"></see> objects.</returns>
		''' <remarks>A String parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  An array of
		''' <see cref="RecruitingRecruiterRecord"></see> is returned.</remarks>

		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) _
			As RecruitingRecruiterRecord()
		
			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, _
							BaseTable.MAX_BATCH_SIZE)
		
		End Function

		''' <summary>
		''' Build an array of <see cref="RecruitingRecruiterRecord"></see> objects
		''' using the filtering and sorting parameters supplied and
		''' returning the given page from a data set segmented according to the pageSize
		''' parameter.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder">
		''' SqlBuilderSortOrder</see>
		''' object specifying the sort order of the records returned by this method.
		''' May be <c>Nothing</c> or an empty SqlBuilderSortOrder reference.</param>
		''' <param name="pageIndex">An integer indicating the page you want.</param>
		''' <param name="pageSize">An integer indicating the maximum number of records
		''' in the segmented data set.</param>
		''' <returns>An array of <see cref="RecruitingRecruiterRecord"></see> objects.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE
		''' clause to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  An array of 
		''' <see cref="RecruitingRecruiterRecord"></see> objects is returned.</remarks>

		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, _
			ByVal pageIndex As Integer, ByVal pageSize As Integer) As RecruitingRecruiterRecord()

			' Nothing or an empty string leaves the filter Nothing, so no WHERE condition is
			' applied. Whitespace-only text is still turned into a filter here, while
			' DeleteRecords trims it away.
			Dim sqlFilter As SqlFilter = Nothing
			If Not [where] Is Nothing AndAlso [where] <> "" Then
				sqlFilter = New SqlFilter([where])
			End If
		
			Dim recordList As ArrayList = RecruitingRecruiterTable.Instance.GetRecordList(sqlFilter, orderBy, pageIndex, pageSize)
		
			' Type.GetType without an assembly name searches only the calling assembly and
			' mscorlib. If it returns Nothing, ToArray throws ArgumentNullException. No matches
			' give an empty array.
			Return CType(recordList.ToArray(Type.GetType("ZenvoVo.Business.RecruitingRecruiterRecord")), RecruitingRecruiterRecord())
		
		End Function
		
		#End Region
		
		#Region "GetRecordCount"
	
		''' <summary>
		''' Returns the total number of records returned by the filtering parameters supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <returns>A long value indicating the number of records returned by the filtering parameter supplied.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  A long value indicating the number of records found is returned.</remarks>

		Public Shared Function GetRecordCount(ByVal [where] As String) As Long
		
			Dim sqlFilter As SqlFilter = Nothing
			If Not [where] Is Nothing AndAlso [where] <> "" Then
				sqlFilter = New SqlFilter([where])
			End If
		
			' The count ignores paging and ordering. For example, 7 rows at page size 3 means 3
			' pages, the last holding 1 row.
			Return RecruitingRecruiterTable.Instance.GetRecordListCount(sqlFilter, Nothing)
		
		End Function
		
		#End Region
		
		#Region "GetRecord"
		
		''' <summary>
		''' Return a single record <see cref="RecruitingRecruiterRecord"></see> object
		''' using the filtering parameter supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <returns>A <see cref="RecruitingRecruiterRecord"></see> object.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key. <c>Nothing</c> is returned if 
		''' no records match.</remarks>

		Public Shared Function GetRecord(ByVal [where] As String) _
			As RecruitingRecruiterRecord
		
			Dim orderBy As SqlBuilderSortOrder = Nothing
			
			Return GetRecord([where], orderBy)
		
		End Function

		''' <summary>
		''' Return a single record <see cref="RecruitingRecruiterRecord"></see> object
		''' using the filtering and sorting parameter supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder">
		''' SqlBuilderSortOrder</see>
		''' object specifying the sort order of the records returned by this method.
		''' May be <c>Nothing</c> or an empty SqlBuilderSortOrder reference.</param>
		''' <returns>A <see cref="RecruitingRecruiterRecord"></see> object.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  <c>Nothing</c> is returned if the
		''' result set is empty.</remarks>		

		Public Shared Function GetRecord(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) _
			As RecruitingRecruiterRecord
		
			Dim sqlFilter As SqlFilter = Nothing
			If Not [where] Is Nothing AndAlso [where] <> "" Then
				sqlFilter = New SqlFilter([where])
			End If
		
			' Only the first page at BaseTable.MIN_BATCH_SIZE is fetched. Without orderBy, the
			' database decides which matching row is returned.
			Dim recordList As ArrayList = RecruitingRecruiterTable.Instance.GetRecordList(sqlFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, _
							BaseTable.MIN_BATCH_SIZE)
		
			Dim record As RecruitingRecruiterRecord = Nothing
			' No match returns Nothing instead of raising.
			If recordList.Count > 0 Then
				record = CType(recordList(0), RecruitingRecruiterRecord)
			End If
		  	
			Return record
		
		End Function

		#End Region
		

		#Region "GetDataSet methods"
		
		''' <summary>
		''' Constructs a new <see cref="System.Data.DataTable">Datatable</see>
		''' filled with RecruitingRecruiterRecord 
		''' records that match the given filter condition. Untyped (loosely typed) datatable is returned.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <returns>Untyped (loosely typed) <see cref="System.Data.DataTable">Datatable</see></returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  The ability to add an ORDER BY string 
		''' is provided as well.</remarks>

		Public Shared Function GetDataTable(ByVal [where] As String) As DataTable
		     
			' All matching records are read into an array before the DataTable is built.

			Return RecruitingRecruiterTable.Instance.CreateDataTable(GetRecords(where), Nothing)
		
		End Function

        ''' <summary>
        ''' Constructs a new <see cref="System.Data.DataTable">Datatable</see>
        ''' filled with RecruitingRecruiterRecord 
        ''' records that match the given filter condition and the given order by 
        ''' condition. Untyped (loosely typed) datatable is returned.
        ''' </summary>
        ''' <param name="where">The string value to be added to the WHERE 
        ''' clause of the SQL SELECT statement generated by this method.</param>
        ''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder">
        ''' SqlBuilderSortOrder</see>
        ''' object specifying the sort order of the records returned by this method.
        ''' May be <c>Nothing</c> or an empty SqlBuilderSortOrder reference.</param>
        ''' <returns>Untyped (loosely typed) <see cref="System.Data.DataTable">Datatable</see></returns>
        ''' <remarks>A string parameter may either contain the complete WHERE clause
        ''' to be submitted to the database query or a single value to be matched
        ''' against the table's primary key.  The ability to add an ORDER BY string 
        ''' is provided as well.</remarks>

        Public Shared Function GetDataTable(ByVal [where] As String, _
                    ByVal orderBy As SqlBuilderSortOrder) As DataTable
        
            ' Rows keep the order given by orderBy when copied into the table.
        
            Return RecruitingRecruiterTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
                
        End Function

        ''' <summary>
        ''' Constructs a new <see cref="System.Data.DataTable">Datatable</see> that
        ''' contains only a page of data from a data set segmented according to the pageSize
        ''' parameter. Only the given page of Order record 
        ''' records that match the given filter and order by conditions are returned.
        ''' Untyped (loosely typed) datatable is returned.
        ''' </summary>
        ''' <param name="where">Where filter</param>
        ''' <param name="orderBy">Ordering specification</param>
        ''' <param name="pageIndex">An integer indicating the page you want.</param>
        ''' <param name="pageSize">An integer indicating the maximum number of records
        ''' in the segmented data set.</param>
        ''' <returns>Untyped (loosely typed) <see cref="System.Data.DataTable">Datatable</see></returns>
        ''' <remarks>A string parameter may either contain the complete WHERE clause
        ''' to be submitted to the database query or a single value to be matched
        ''' against the table's primary key.  The ability to add an ORDER BY string 
        ''' is provided as well.</remarks>

        Public Shared Function GetDataTable(ByVal [where] As String, _
                ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, _
                ByVal pageSize As Integer) As DataTable
        
            ' Only the requested page ends up in the DataTable.
        
            Return RecruitingRecruiterTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
                    
        End Function
		
		#End Region

		#Region "DeleteRecords"
	
		''' <summary>
		''' Delete records from the database that satisfy the where condition. In most cases, 
		''' it is preferable to delete individual records using the <see cref="RecruitingRecruiterTable.DeleteRecord(PrimaryKey)">DeleteRecord</see> method.
		''' </summary>
		''' <param name="where">The where clause of the SQL Delete statement generated by this method.</param>

		Public Shared Sub DeleteRecords(ByVal where As String)
		
			' A Nothing, empty or all-whitespace condition returns without deleting, so the table
			' is never emptied by a missing where.
			If (where Is Nothing) OrElse (where.Trim() = "") Then
				Return
			End If
				
			' Every row matching the condition is deleted in one call.
			RecruitingRecruiterTable.Instance.DeleteRecordList(New SqlFilter(where))
		
		End Sub
		
		#End Region

		#Region "Export"
		
		''' <summary>
		''' Exports records using join, filter and sort criteria.
		''' </summary>
		''' <param name="where">Where clause used to filter records.</param>
		''' <returns>Records exported</returns>
		''' <remarks>A string parameter may either contain a place holder for a single parameter or multiple parameters to be matched
		''' against the table's columns. <c>Nothing</c> is returned if 
		''' no records match.</remarks>

		Public Shared Function Export(ByVal [where] As String) As String
			
			' With no where text, the export receives a Nothing filter, as the unfiltered reads
			' do.
			Dim sqlFilter As SqlFilter = Nothing
			If Not [where] Is Nothing AndAlso [where] <> "" Then
				sqlFilter = New SqlFilter([where])
			End If
			
			Return RecruitingRecruiterTable.Instance.ExportRecordData(sqlFilter)
		
		End Function

		#End Region

    End Class
    
End Namespace
