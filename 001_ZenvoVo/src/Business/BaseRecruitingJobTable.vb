Imports System
Imports System.Data
Imports System.Web
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls
Imports System.ComponentModel

Imports ZenvoVo.Data
Imports ZenvoVo.UI

Namespace Business
	
	''' <summary>
	''' The BaseRecruitingJobTable class is generated to provide very basic
	''' data access and manipulation support for the
	''' <see cref="RecruitingJobTable"></see> class. 
    ''' </summary>
	<Serializable()> _
	Public Class BaseRecruitingJobTable
		Inherits PrimaryKeyTable
		
		''' <summary>
		''' Read when an instance is built. The index-based column properties below assume this
		''' definition's column order: 0 JobCode through 6 Salary.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = RecruitingJobDefinition.GetXMLString()

		' Prevent this class from being directly instantiable.
		' Child class needs to provide their own initialization code.
		Protected Sub New()
			' Initialize is overridable and runs from this constructor, so an override in a
			' subclass runs before that subclass's own field initializers and constructor body.
			Initialize
		End Sub

		Protected Overridable Sub Initialize()
			                     
			Dim xmlProvider As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
			' A fresh definition must exist before the XML provider fills it below.
			TableDefinition = New TableDefinition()
			
			' The TableClassName argument is needed because Reflection.Assembly.CreateQualifiedName
			' won't preserve the original case in the .NET Compact Framework.
			TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingJobTable")
 
            ' Fills the column list from the XML. Every ColumnList index used in this class
            ' depends on the order this produces.
            xmlProvider.InitializeTableDefinition(Me.TableDefinition)
            
			' Must be set before the adapter is created below, because that step copies it onto
			' the adapter.
			ConnectionName = xmlProvider.GetConnectionName()       
            
			' The RecordClassName argument is needed because Reflection.Assembly.CreateQualifiedName
			' won't preserve the original case in the .NET Compact Framework.
			RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingJobRecord")
			ApplicationName = "App_Code"
	    
			' The cast throws InvalidCastException unless RecruitingJobSqlTable derives from
			' MicrosoftDynamicSQLAdapter. AdapterMetaData can only be copied once the adapter
			' exists.
			DataAdapter = New ZenvoVo.Data.RecruitingJobSqlTable() 
			CType(DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName
			TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData

		End Sub
	
		''' <summary>
		''' Index 0 must hold a StringColumn. CType throws InvalidCastException if the definition's
		''' order or column type changes.
		''' </summary>
		Public ReadOnly Property JobCodeColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(0), StringColumn)
			End Get
		End Property
				
		''' <summary>
		''' Shared, so it reads through RecruitingJobTable.Instance; the first call creates the
		''' singleton if nothing has touched it yet.
		''' </summary>
		Public Shared ReadOnly Property JobCodeName() As String
			Get
				Return RecruitingJobTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property
	
		Public ReadOnly Property JobNameColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(1), StringColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property JobNameName() As String
			Get
				Return RecruitingJobTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property
	
		Public ReadOnly Property JobTypeCodeColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(2), StringColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property JobTypeCodeName() As String
			Get
				Return RecruitingJobTable.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property
	
		''' <summary>
		''' Index 3 is a ClobColumn because the definition types JobQualifications as a Very Large
		''' String stored as text.
		''' </summary>
		Public ReadOnly Property JobQualificationsColumn() As ClobColumn
			Get
				Return CType(TableDefinition.ColumnList(3), ClobColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property JobQualificationsName() As String
			Get
				Return RecruitingJobTable.Instance.TableDefinition.ColumnList(3).UniqueName
			End Get
		End Property
	
		''' <summary>
		''' Index 4 is a ClobColumn for the same reason as JobQualifications.
		''' </summary>
		Public ReadOnly Property JobDescriptionColumn() As ClobColumn
			Get
				Return CType(TableDefinition.ColumnList(4), ClobColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property JobDescriptionName() As String
			Get
				Return RecruitingJobTable.Instance.TableDefinition.ColumnList(4).UniqueName
			End Get
		End Property
	
		Public ReadOnly Property HoursColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(5), StringColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property HoursName() As String
			Get
				Return RecruitingJobTable.Instance.TableDefinition.ColumnList(5).UniqueName
			End Get
		End Property
	
		Public ReadOnly Property SalaryColumn() As StringColumn
			Get
				Return CType(TableDefinition.ColumnList(6), StringColumn)
			End Get
		End Property
				
		Public Shared ReadOnly Property SalaryName() As String
			Get
				Return RecruitingJobTable.Instance.TableDefinition.ColumnList(6).UniqueName
			End Get
		End Property
	
		''' <summary>
		''' bMutable is passed unchanged to GetRecordData. The result is cast, so a record of any
		''' other type throws InvalidCastException.
		''' </summary>
		Public Function GetRecord(
						ByVal id As String, ByVal bMutable As Boolean) As RecruitingJobRecord

			Return CType(GetRecordData(id, bMutable), RecruitingJobRecord)
		End Function

		Public Function GetRecord(
						ByVal id As KeyValue, ByVal bMutable As Boolean) As RecruitingJobRecord
						
			Return CType(GetRecordData(id, bMutable), RecruitingJobRecord)
		
		End Function
		
		''' <summary>
		''' Every value is written with SetString, including the two Clob columns. Per the
		''' definition, JobCodeValue is the primary key: required, unique and at most 10 characters.
		''' The returned KeyValue is read only after Create has run.
		''' </summary>
		Public Function NewRecord(JobCodeValue As String, JobNameValue As String, JobTypeCodeValue As String, JobQualificationsValue As String, JobDescriptionValue As String, HoursValue As String, SalaryValue As String) As KeyValue
			
			Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
			
			rec.SetString(JobCodeValue, JobCodeColumn)
			rec.SetString(JobNameValue, JobNameColumn)
			rec.SetString(JobTypeCodeValue, JobTypeCodeColumn)
			rec.SetString(JobQualificationsValue, JobQualificationsColumn)
			rec.SetString(JobDescriptionValue, JobDescriptionColumn)
			rec.SetString(HoursValue, HoursColumn)
			rec.SetString(SalaryValue, SalaryColumn)
			
			rec.Create()
            return rec.GetID
		End Function
		
		#Region "GetRecords"
	
		''' <summary>
		''' Build an array of <see cref="RecruitingJobRecord"></see> objects
		''' using the filtering parameters supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <returns>An array of <see cref="RecruitingJobRecord"></see> objects.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  An array of 
		''' <see cref="RecruitingJobRecord"></see> objects is returned.</remarks>

		Public Shared Function GetRecords(ByVal [where] As String) As RecruitingJobRecord()
		
			' Uses the first page and BaseTable.MAX_BATCH_SIZE with no ordering.
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, _
							BaseTable.MAX_BATCH_SIZE)
		
		End Function

		''' <summary>
		''' Build an array of <see cref="RecruitingJobRecord"></see> objects
		''' using the filtering and sorting parameters supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder">
		''' SqlBuilderSortOrder</see>
		''' object specifying the sort order of the records returned by this method.
		''' May be <c>Nothing</c> or an empty SqlBuilderSortOrder reference.</param>
		''' <returns>An array of <see cref="RecruitingJobRecord"></see> objects.</returns>
		''' <remarks>A String parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  An array of
		''' <see cref="RecruitingJobRecord"></see> is returned.</remarks>

		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) _
			As RecruitingJobRecord()
		
			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, _
							BaseTable.MAX_BATCH_SIZE)
		
		End Function

		''' <summary>
		''' Build an array of <see cref="RecruitingJobRecord"></see> objects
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
		''' <returns>An array of <see cref="RecruitingJobRecord"></see> objects.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE
		''' clause to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  An array of 
		''' <see cref="RecruitingJobRecord"></see> objects is returned.</remarks>

		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, _
			ByVal pageIndex As Integer, ByVal pageSize As Integer) As RecruitingJobRecord()

			' Nothing or an empty string leaves the filter Nothing, so no WHERE condition is
			' applied. A string of only spaces is not treated as empty here, unlike DeleteRecords,
			' which trims.
			Dim sqlFilter As SqlFilter = Nothing
			If Not [where] Is Nothing AndAlso [where] <> "" Then
				sqlFilter = New SqlFilter([where])
			End If
		
			Dim recordList As ArrayList = RecruitingJobTable.Instance.GetRecordList(sqlFilter, orderBy, pageIndex, pageSize)
		
			' Type.GetType with a name that carries no assembly searches only the calling assembly
			' and mscorlib. If it returns Nothing, ToArray throws ArgumentNullException. An empty
			' list gives an empty array, not Nothing.
			Return CType(recordList.ToArray(Type.GetType("ZenvoVo.Business.RecruitingJobRecord")), RecruitingJobRecord())
		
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
		
			' The count ignores paging and ordering, so it can size a pager. For example, 45 rows
			' at page size 20 gives 3 pages.
			Return RecruitingJobTable.Instance.GetRecordListCount(sqlFilter, Nothing)
		
		End Function
		
		#End Region
		
		#Region "GetRecord"
		
		''' <summary>
		''' Return a single record <see cref="RecruitingJobRecord"></see> object
		''' using the filtering parameter supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE 
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <returns>A <see cref="RecruitingJobRecord"></see> object.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key. <c>Nothing</c> is returned if 
		''' no records match.</remarks>

		Public Shared Function GetRecord(ByVal [where] As String) _
			As RecruitingJobRecord
		
			Dim orderBy As SqlBuilderSortOrder = Nothing
			
			Return GetRecord([where], orderBy)
		
		End Function

		''' <summary>
		''' Return a single record <see cref="RecruitingJobRecord"></see> object
		''' using the filtering and sorting parameter supplied.
		''' </summary>
		''' <param name="where">The string value to be added to the WHERE
		''' clause of the SQL SELECT statement generated by this method.</param>
		''' <param name="orderBy">A <see cref="BaseClasses.Data.SqlBuilderSortOrder">
		''' SqlBuilderSortOrder</see>
		''' object specifying the sort order of the records returned by this method.
		''' May be <c>Nothing</c> or an empty SqlBuilderSortOrder reference.</param>
		''' <returns>A <see cref="RecruitingJobRecord"></see> object.</returns>
		''' <remarks>A string parameter may either contain the complete WHERE clause
		''' to be submitted to the database query or a single value to be matched
		''' against the table's primary key.  <c>Nothing</c> is returned if the
		''' result set is empty.</remarks>		

		Public Shared Function GetRecord(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) _
			As RecruitingJobRecord
		
			Dim sqlFilter As SqlFilter = Nothing
			If Not [where] Is Nothing AndAlso [where] <> "" Then
				sqlFilter = New SqlFilter([where])
			End If
		
			' Only the first page at BaseTable.MIN_BATCH_SIZE is fetched. With orderBy Nothing,
			' the database decides which matching row comes first.
			Dim recordList As ArrayList = RecruitingJobTable.Instance.GetRecordList(sqlFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, _
							BaseTable.MIN_BATCH_SIZE)
		
			Dim record As RecruitingJobRecord = Nothing
			' An empty result returns Nothing rather than raising.
			If recordList.Count > 0 Then
				record = CType(recordList(0), RecruitingJobRecord)
			End If
		  	
			Return record
		
		End Function

		#End Region
		

		#Region "GetDataSet methods"
		
		''' <summary>
		''' Constructs a new <see cref="System.Data.DataTable">Datatable</see>
		''' filled with RecruitingJobRecord 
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
		     
			' All matching records are loaded into an array before the table is built, with no
			' paging.

			Return RecruitingJobTable.Instance.CreateDataTable(GetRecords(where), Nothing)
		
		End Function

        ''' <summary>
        ''' Constructs a new <see cref="System.Data.DataTable">Datatable</see>
        ''' filled with RecruitingJobRecord 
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
        
            ' Same as the single-argument form, but sorted by orderBy before conversion.
        
            Return RecruitingJobTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
                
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
        
            ' Only the requested page is converted into the DataTable.
        
            Return RecruitingJobTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
                    
        End Function
		
		#End Region

		#Region "DeleteRecords"
	
		''' <summary>
		''' Delete records from the database that satisfy the where condition. In most cases, 
		''' it is preferable to delete individual records using the <see cref="RecruitingJobTable.DeleteRecord(PrimaryKey)">DeleteRecord</see> method.
		''' </summary>
		''' <param name="where">The where clause of the SQL Delete statement generated by this method.</param>

		Public Shared Sub DeleteRecords(ByVal where As String)
		
			' A Nothing, empty or all-whitespace where returns without deleting, so a missing
			' condition never reaches DeleteRecordList.
			If (where Is Nothing) OrElse (where.Trim() = "") Then
				Return
			End If
				
			' Every row that matches the condition is removed in this one call.
			RecruitingJobTable.Instance.DeleteRecordList(New SqlFilter(where))
		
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
			
			' With no where text, ExportRecordData receives a Nothing filter, the same way the
			' unfiltered reads above do.
			Dim sqlFilter As SqlFilter = Nothing
			If Not [where] Is Nothing AndAlso [where] <> "" Then
				sqlFilter = New SqlFilter([where])
			End If
			
			Return RecruitingJobTable.Instance.ExportRecordData(sqlFilter)
		
		End Function

		#End Region

    End Class
    
End Namespace
