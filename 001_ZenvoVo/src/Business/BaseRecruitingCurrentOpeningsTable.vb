#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.Common
Imports System.Data.Odbc
Imports System.Reflection

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports ZenvoVo.Business
Imports ZenvoVo.Data

#End Region
 
Namespace Business


''' <summary>
''' The generated superclass for the <see cref="RecruitingCurrentOpeningsTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="RecruitingCurrentOpeningsTable"></see> class.
''' </remarks>
''' <seealso cref="RecruitingCurrentOpeningsTable"></seealso>

    <Serializable()> _
Public Class BaseRecruitingCurrentOpeningsTable
        Inherits PrimaryKeyTable

        ''' <summary>
        ''' Field initializers run before the constructor body, so this string is already set when
        ''' New calls Initialize.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = RecruitingCurrentOpeningsDefinition.GetXMLString()
    
        ''' <summary>
        ''' Not public: callers reach the shared instance through
        ''' RecruitingCurrentOpeningsTable.Instance, which the shared methods below use.
        ''' </summary>
        Protected Sub New()
            Initialize()
        End Sub 'New 
    
        ''' <summary>
        ''' The steps must run in this order. The definition fills TableDefinition, the connection
        ''' name comes from that definition, and AdapterMetaData can only be copied once the adapter
        ''' exists.
        ''' </summary>
        Protected Overridable Sub Initialize()
    	    ' Create the table definition 
            Dim definition As New XmlTableDefinition(TableDefinitionString)
            Me.TableDefinition = New TableDefinition()
            ' The name is qualified with the App_Code assembly, so it resolves to a class compiled
            ' into the site's App_Code code.
            Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingCurrentOpeningsTable")
            definition.InitializeTableDefinition(Me.TableDefinition)
            
	Me.ConnectionName = definition.GetConnectionName()
    
            Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingCurrentOpeningsRecord")
            Me.ApplicationName = "App_Code"
            Me.DataAdapter = New RecruitingCurrentOpeningsSqlTable()
            ' This gives the adapter the same connection name the table read from its definition.
            ' CType throws InvalidCastException if the adapter is not a
            ' MicrosoftDynamicSQLAdapter.
            CType(Me.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
            
            ' This reads DataAdapter, so it has to follow the adapter's creation above.
            Me.TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
            
    End Sub 

    
    ''' <summary>
    ''' The column properties look columns up by position: 0 ID, 1 Date, 2 Title, 3 Explantions. If
    ''' the XML definition is reordered, these casts throw or return the wrong column.
    ''' </summary>
    Public ReadOnly Property ID0Column() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property

    
    ''' <summary>
    ''' This shared accessor goes through RecruitingCurrentOpeningsTable.Instance, not this object,
    ''' so it always reads the singleton's definition.
    ''' </summary>
    <CLSCompliant(False)> _
    Public Shared ReadOnly Property ID0Name() As String
        Get
            Return RecruitingCurrentOpeningsTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property
    
    Public ReadOnly Property Date0Column() As DateColumn
        Get
            Return CType(TableDefinition.ColumnList(1), DateColumn)
        End Get
    End Property

    
    <CLSCompliant(False)> _
    Public Shared ReadOnly Property Date0Name() As String
        Get
            Return RecruitingCurrentOpeningsTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property
    
    Public ReadOnly Property TitleColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property

    
    <CLSCompliant(False)> _
    Public Shared ReadOnly Property TitleName() As String
        Get
            Return RecruitingCurrentOpeningsTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property
    
    Public ReadOnly Property ExplantionsColumn() As ClobColumn
        Get
            Return CType(TableDefinition.ColumnList(3), ClobColumn)
        End Get
    End Property

    
    <CLSCompliant(False)> _
    Public Shared ReadOnly Property ExplantionsName() As String
        Get
            Return RecruitingCurrentOpeningsTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property
    
    #Region "Shared convenience methods for the Table"

    ''' <summary>
    ''' Gets a record for this table from the record identifier.
    ''' </summary>
    ''' <param name="id">Unique identifier representing the record to fetch represented as a string.</param>
    ''' <param name="bMutable">True if the returned record should be mutable.</param>
    ''' <remarks>This method depends on the underlying database. For Microsoft SQL Server
    ''' and Desktop Edition (MSDE) the formatting is TABLENAME_COLUMNNAME(FIELDVALUE), for example, 
    ''' SUPPLIER_SUPPLIERID(6) since the SUPPLIERID field in the table SUPPLIERS is an integer.  For a Microsoft 
    ''' Access database the ID is column name without spaces, for example, SUPPLIERID(6).</remarks>
    ''' <returns>A record for this table from the identifier.</returns>
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As RecruitingCurrentOpeningsRecord
        Return CType(Me.GetRecordData(id, bMutable), RecruitingCurrentOpeningsRecord)
    End Function 'GetRecord

    ''' <summary>
    ''' Gets a record for this table from the record identifier.
    ''' </summary>
    ''' <param name="id">Unique identifier representing the record to fetch represented as a KeyValue.</param>
    ''' <param name="bMutable">True if the returned record should be mutable.</param>
    ''' <returns>A record for this table from the KeyValue.</returns>
    ''' <seealso cref="KeyValue"></seealso>
    ''' <seealso cref="BaseClasses.Data.BaseTable.GetKeyValue"></seealso>
    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As RecruitingCurrentOpeningsRecord
        Return CType(Me.GetRecordData(id, bMutable), RecruitingCurrentOpeningsRecord)
    End Function 'GetRecord

    ''' <summary>
    ''' Creates a new record for this table.
    ''' </summary>
    ''' <param name="ID0Value">This parameter's type is System.String.</param>
    ''' <param name="Date0Value">This parameter's type is System.String.</param>
    ''' <param name="TitleValue">This parameter's type is System.String.</param>
    ''' <param name="ExplantionsValue">This parameter's type is System.String.</param>
    ''' <returns>A mutable record for this table.</returns>
    Public Function NewRecord( _
                                ByVal ID0Value As String, _
                                ByVal Date0Value As String, _
                                ByVal TitleValue As String, _
                                ByVal ExplantionsValue As String) As KeyValue
                                
        ' Every value is passed as a string and converted by its column. ID is the primary key and
        ' is not an identity column, so the caller must supply it.
        Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
        
        newRec.SetString(ID0Value, ID0Column)
        newRec.SetString(Date0Value, Date0Column)
        newRec.SetString(TitleValue, TitleColumn)
        newRec.SetString(ExplantionsValue, ExplantionsColumn)


        ' The record is written first, and only then is its key read back and returned.
        newRec.Create()
        Return newRec.GetID()
        
    End Function 'NewRecord

        
    ''' <summary>
    ''' Gets an array of records from the database according to the specified filter criteria.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <remarks>This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the @where clause.</remarks>
    ''' <seealso cref="GetRecordListCount"></seealso>
    ''' <seealso cref="GetRecordList"></seealso>
    ''' <seealso cref="GetRecordListFromReader"></seealso>
    Public Shared Function GetRecords( _
                                ByVal where As String) As RecruitingCurrentOpeningsRecord()
    
            ' No ordering is applied; only the first page is returned, at most MAX_BATCH_SIZE
            ' rows.
            Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
                
    End Function 'GetRecords

        
    ''' <summary>
    ''' Gets an array of records from the database according to the specified filter criteria.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <param name="orderBy">An ORDER BY clause.</param>
    ''' <remarks>This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the @where clause.</remarks>
    ''' <seealso cref="GetRecordListCount"></seealso>
    ''' <seealso cref="GetRecordList"></seealso>
    ''' <seealso cref="GetRecordListFromReader"></seealso>
    Public Shared Function GetRecords( _
                                ByVal where As String, _
                                ByVal orderBy As SqlBuilderSortOrder) As RecruitingCurrentOpeningsRecord()
    
            Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
                
    End Function 'GetRecords

        
    ''' <summary>
    ''' Gets an array of records from the database according to the specified filter criteria.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <param name="orderBy">An ORDER BY clause.</param>
    ''' <param name="pageIndex">The page of records to in effect retrieve.</param>
    ''' <param name="pageSize">The number of records are on one page.</param>
    ''' <remarks>This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the @where clause.</remarks>
    ''' <seealso cref="GetRecordListCount"></seealso>
    ''' <seealso cref="GetRecordList"></seealso>
    ''' <seealso cref="GetRecordListFromReader"></seealso>
    Public Shared Function GetRecords( _
                                ByVal where As String, _
                                ByVal orderBy As SqlBuilderSortOrder, _
                                ByVal pageIndex As Integer, _
                                ByVal pageSize As Integer) As RecruitingCurrentOpeningsRecord()
    
        Dim whereFilter As SqlFilter = Nothing
        ' A Nothing, empty or whitespace-only clause leaves the filter at Nothing, which means no
        ' filtering: every row matches.
        If (Not where is Nothing) AndAlso (where.Trim() <> "") Then
            whereFilter = New SqlFilter(where)
        End If
        
    
        Dim recList As ArrayList = RecruitingCurrentOpeningsTable.Instance.GetRecordList( _
                                                                whereFilter, _
                                                                orderBy, _
                                                                pageIndex, _
                                                                pageSize)
                                                                
        
        ' The untyped list becomes a typed array; no matches gives an empty array, not Nothing.
        Return CType(recList.ToArray(GetType(RecruitingCurrentOpeningsRecord)), RecruitingCurrentOpeningsRecord())
                    
    End Function 'GetRecords

        
    ''' <summary>
    ''' Gets the number of records from the database according to the specified filter criteria.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <remarks>This method counts rows in the database in an efficient manner.</remarks>
    ''' <seealso cref="GetRecordList"></seealso>
    Public Shared Function GetRecordCount( _
                                ByVal where As String) As Long
    
        Dim whereFilter As SqlFilter = Nothing
        If (Not where is Nothing) AndAlso (where.Trim() <> "") Then
            whereFilter = New SqlFilter(where)
        End If
        ' No sort order is passed, because ordering does not change a count.
        Return RecruitingCurrentOpeningsTable.Instance.GetRecordListCount( _
                                                                whereFilter, _
                                                                Nothing)
                                                            
                        
    End Function 'GetRecordCount

        
    ''' <summary>
    ''' Gets a record from the database according to the specified filter criteria.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <remarks>This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the @where clause.</remarks>
    Public Shared Function GetRecord( _
                                ByVal where As String) As RecruitingCurrentOpeningsRecord
    
        Dim orderBy As SqlBuilderSortOrder = Nothing
        
        Return GetRecord(where, orderBy)
                
    End Function 'GetRecord


        
    ''' <summary>
    ''' Gets a record from the database according to the specified filter criteria.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <param name="orderBy">An ORDER BY clause.</param>
    ''' <remarks>This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the @where clause.</remarks>
    Public Shared Function GetRecord( _
                                ByVal where As String, _
                                ByVal orderBy As SqlBuilderSortOrder) As RecruitingCurrentOpeningsRecord
    
        Dim whereFilter As SqlFilter = Nothing
        If (Not where is Nothing) AndAlso (where.Trim() <> "") Then
            whereFilter = New SqlFilter(where)
        End If
        
    
        ' Only a minimal first batch is fetched, since just one record is kept. Without orderBy,
        ' which matching row comes first is up to the database.
        Dim recList As ArrayList = RecruitingCurrentOpeningsTable.Instance.GetRecordList( _
                                                                whereFilter, _
                                                                orderBy, _
                                                                BaseTable.MIN_PAGE_NUMBER, _
                                                                MIN_BATCH_SIZE)
                                                                
        
        Dim rec As RecruitingCurrentOpeningsRecord = Nothing
        ' This returns Nothing when no row matches.
        If recList.Count > 0 Then
            rec = CType(recList(0), RecruitingCurrentOpeningsRecord)
        End If
         
        Return rec 
                
    End Function 'GetRecord

    ''' <summary>
    ''' Gets the data for the records selected according to the specified criteria and 
    ''' returns the records in a DataTable.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <remarks>
    ''' The DataTable contains the table name as well as the column names as
    ''' the table and column code names of the table's definition.
    ''' The DataTable will contain the values as strings based on the format specified
    ''' in the table's definition.  It can optionally contain the BLOB columns (marked as not loaded
    ''' in the table schema).
    ''' 
    ''' This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the "where" parameter.
    ''' </remarks>
    ''' <seealso cref="GetRecordListCount"></seealso>
    ''' <seealso cref="GetRecordList"></seealso>
    ''' <seealso cref="GetRecordListFromReader"></seealso>
    Public Shared Function GetDataTable( _
                                ByVal where As String) as DataTable
    
        ' The array is passed as BaseRecord() through array covariance; its elements are not copied
        ' or converted.
        Return RecruitingCurrentOpeningsTable.Instance.CreateDataTable(GetRecords(where), Nothing)
        
    End Function 'GetDataTable

    ''' <summary>
    ''' Gets the data for the records selected according to the specified criteria and 
    ''' returns the records in a DataTable.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <param name="orderBy">An ORDER BY clause.</param>
    ''' <remarks>
    ''' The DataTable contains the table name as well as the column names as
    ''' the table and column code names of the table's definition.
    ''' The DataTable will contain the values as strings based on the format specified
    ''' in the table's definition.  It can optionally contain the BLOB columns (marked as not loaded
    ''' in the table schema).
    ''' 
    ''' This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the "where" parameter.
    ''' </remarks>
    ''' <seealso cref="GetRecordListCount"></seealso>
    ''' <seealso cref="GetRecordList"></seealso>
    ''' <seealso cref="GetRecordListFromReader"></seealso>
    Public Shared Function GetDataTable( _
                                ByVal where As String, _
                                ByVal orderBy As SqlBuilderSortOrder) as DataTable
    
        Return RecruitingCurrentOpeningsTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
        
    End Function 'GetDataTable

    ''' <summary>
    ''' Gets the data for the records selected according to the specified criteria and 
    ''' returns the records in a DataTable.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <param name="orderBy">An ORDER BY clause.</param>
    ''' <param name="pageIndex">The page of records to in effect retrieve.</param>
    ''' <param name="pageSize">The number of records are on one page.</param>
    ''' <remarks>
    ''' The DataTable contains the table name as well as the column names as
    ''' the table and column code names of the table's definition.
    ''' The DataTable will contain the values as strings based on the format specified
    ''' in the table's definition.  It can optionally contain the BLOB columns (marked as not loaded
    ''' in the table schema).
    ''' 
    ''' This method creates an array of <see cref="RecruitingCurrentOpeningsRecord"></see> objects
    ''' for each row returned from the database that satisfies the "where" parameter.
    ''' </remarks>
    ''' <seealso cref="GetRecordListCount"></seealso>
    ''' <seealso cref="GetRecordList"></seealso>
    ''' <seealso cref="GetRecordListFromReader"></seealso>
    Public Shared Function GetDataTable( _
                                ByVal where As String, _
                                ByVal orderBy As SqlBuilderSortOrder, _
                                ByVal pageIndex As Integer, _
                                ByVal pageSize As Integer) as DataTable
    
        Return RecruitingCurrentOpeningsTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
        
    End Function 'GetDataTable

    ''' <summary>
    ''' Deletes records from the database according to the specified filter criteria.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <remarks>For an overloaded version of this method
    ''' that takes <see cref="BaseFilter">BaseFilter</see> instances as parameters, and 
    ''' for more deletion options, see <see cref="BaseTable.DeleteRecordList"></see>.</remarks>
    ''' <seealso cref="BaseTable.DeleteRecordList"></seealso>
    Public Shared Sub DeleteRecords( _
                                ByVal where As String)
    
        ' Unlike the Get methods, a blank clause here deletes nothing, so an empty string can
        ' never clear the whole table.
        If (where is Nothing) OrElse (where.Trim() = "") Then
            Return
        End If
        
        
        RecruitingCurrentOpeningsTable.Instance.DeleteRecordList(New SqlFilter(where))
            
    End Sub 'DeleteRecords

    ''' <summary>
    ''' Gets the data from the records selected according to the specified criteria
    ''' as a single string according to the specified layout.
    ''' </summary>
    ''' <param name="where">A WHERE clause.</param>
    ''' <remarks>
    ''' This is an internal method for exporting from the page.
    ''' </remarks>
    Public Shared Function Export( _
                                ByVal where As String) As String
    
        Dim whereFilter As SqlFilter = Nothing
        ' A blank clause exports every row.
        If (Not where Is Nothing) AndAlso (where.Trim() <> "") Then
            whereFilter = New SqlFilter(where)
        End If
        
    
        Return RecruitingCurrentOpeningsTable.Instance.ExportRecordData(whereFilter)
        
    End Function 'Export

    
    #End Region



    End Class 'BaseRecruitingCurrentOpeningsTable

End Namespace
