#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Imports System

Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports GalveTor.Business
Imports GalveTor.Data


#End Region

Namespace Data
	''' <summary>
	''' Both constructors only forward to the adapter base. Initialize later sets ConnectionName on
	''' the ProductRevisionSqlTable it creates.
	''' </summary>
	Public Class BaseProductRevisionSqlTable 
    Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

#Region "Constructors"
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub
#End Region

  End Class
End Namespace 

Namespace Business
    
	
#Region "Class BaseProductRevisionTable"

<Serializable()> _
Public Class BaseProductRevisionTable
    Inherits BaseClasses.Data.PrimaryKeyTable
    ''' <summary>
    ''' VB runs instance field initializers after MyBase.New returns and before the rest of the
    ''' constructor body, so this string is set before Initialize reads it. Calling Initialize from
    ''' a base constructor would see Nothing here.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = ProductRevisionDefinition.GetXMLString()
#Region "Shared Fields"


#End Region

#Region "Class Constructor"

    '''<summary>
    ''' Initializes the ProductRevisionTable object.
    ''' </summary>
    Protected Sub New()
        MyBase.New()
        ' Initialize is Overridable. An override in a derived class runs here, before that derived
        ' class's own field initializers.
        Initialize()
    End Sub

#End Region

#Region "Initialize Method"

    '''<summary>
    ''' Initializes the Type and Fields of the ProductRevisionTable object.
    ''' </summary>
    Protected Overridable Sub Initialize()
        Dim tdef As New XmlTableDefinition(TableDefinitionString)

        ' Creating the TableDefinition object
        Me.TableDefinition = New TableDefinition()


        ' Class names are plain strings qualified against App_Code, so renaming
        ' ProductRevisionTable or ProductRevisionRecord, or moving them out of App_Code, is not
        ' caught at compile time.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductRevisionTable")

        ' This fills TableDefinition.ColumnList. The column properties below index it by position,
        ' so the XML column order fixes their meaning.
        tdef.InitializeTableDefinition(Me.TableDefinition)

        Me.ConnectionName = tdef.GetConnectionName()

        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductRevisionRecord")
        Me.ApplicationName = "App_Code"

		' Initializing the DataAdapter for the Table
		Me.DataAdapter = New GalveTor.Data.ProductRevisionSqlTable()
		' Copies Me.ConnectionName, so this must stay after the assignment from
		' tdef.GetConnectionName.
		CType(Me.DataAdapter, GalveTor.Data.ProductRevisionSqlTable).ConnectionName = Me.ConnectionName
		
		' Taken from the adapter only after its connection name is set.
		TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
		
       
    End Sub

#End Region

#Region "Shared Properties and Methods"
	
	
    ''' <summary>
    ''' The column properties use fixed positions 0 to 4 of ColumnList. The cast throws if the
    ''' column at a position has another type.
    ''' </summary>
    Public ReadOnly Property ProductCodeColumn as BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
        End Get
    End Property

    ' Shared property which returns columnname. This can be used in OrderBy parameter of GetRecords and DeleteRecords methods
    Public Shared ReadOnly Property ProductCodeName() As String
        Get
            ' The Shared name properties read ProductRevisionTable.Instance rather than Me, so
            ' they need no instance and always reflect the singleton's definition.
            Return ProductRevisionTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property
    Public ReadOnly Property RevisionNoColumn as BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
        End Get
    End Property

    ' Shared property which returns columnname. This can be used in OrderBy parameter of GetRecords and DeleteRecords methods
    Public Shared ReadOnly Property RevisionNoName() As String
        Get
            Return ProductRevisionTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property
    Public ReadOnly Property DateOfChangeColumn as BaseClasses.Data.DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.DateColumn)
        End Get
    End Property

    ' Shared property which returns columnname. This can be used in OrderBy parameter of GetRecords and DeleteRecords methods
    Public Shared ReadOnly Property DateOfChangeName() As String
        Get
            Return ProductRevisionTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property
    Public ReadOnly Property SummaryOfChangeColumn as BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
        End Get
    End Property

    ' Shared property which returns columnname. This can be used in OrderBy parameter of GetRecords and DeleteRecords methods
    Public Shared ReadOnly Property SummaryOfChangeName() As String
        Get
            Return ProductRevisionTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property
    Public ReadOnly Property RevisionDetailColumn as BaseClasses.Data.ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.ClobColumn)
        End Get
    End Property

    ' Shared property which returns columnname. This can be used in OrderBy parameter of GetRecords and DeleteRecords methods
    Public Shared ReadOnly Property RevisionDetailName() As String
        Get
            Return ProductRevisionTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

#End Region

#Region "Convenience methods to get a record"

    '	
    ' Overloaded GetRecord methods which will return one Record object
    ' (or null if no record is found).  
    ' The first method uses a string id which is the 
    ' concatenation of the ids of the individual fields that make up
    ' the primary key (in the order these fields are defined in the database.   
    ' The ids of the fields are separated by 
    ' a BaseClasses.Data.BaseTable.PrimaryKeyDelimiter.   For example,
    ' the delimited string returned by a table with two columns StaffID and
    ' LocationID would be 121:3 where 121 is the id of the StaffID column
    ' and 3 is the value of the LocationID column
    ' 
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean ) As ProductRevisionRecord 

        Dim key As BaseClasses.Data.PrimaryKey = BaseClasses.Data.PrimaryKey.GetPrimaryKeyFromString( id )
        Return CType(Me.GetRecordData(key, bMutable), ProductRevisionRecord)
    End Function

	' Variation of GetRecord method that returns one Record object
    ' based on the PrimaryKey object.
    '
    Public Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean ) As ProductRevisionRecord 
		' This overload builds a key from ProductCode alone; no other column is added to it.
		Dim key As New BaseClasses.Data.PrimaryKey(Me , True)
        key.Add(Me.ProductCodeColumn, id)
        Return CType(Me.GetRecordData(key, bMutable), ProductRevisionRecord)
    End Function

    ''' <summary>
    ''' Creates a new record and initializes the field values.
    ''' </summary>
    ''' <remarks>Existing values for record are overwritten with default values.</remarks>
	''' <param name="ProductCodeValue">Initialization value for the ProductCode field.</param>
	''' <param name="RevisionNoValue">Initialization value for the RevisionNo field.</param>
	''' <param name="DateOfChangeValue">Initialization value for the DateOfChange field.</param>
	''' <param name="SummaryOfChangeValue">Initialization value for the SummaryOfChange field.</param>
	''' <param name="RevisionDetailValue">Initialization value for the RevisionDetail field.</param>
    ''' <returns>The primarykey of the newly created record.</returns>
	Public Function NewRecord(ByVal ProductCodeValue As String, ByVal RevisionNoValue As String, ByVal DateOfChangeValue As String, ByVal SummaryOfChangeValue As String, ByVal RevisionDetailValue As String) As BaseClasses.Data.KeyValue
        Dim newRec As ProductRevisionRecord = CType(Me.CreateRecord(), ProductRevisionRecord)

		' Every value, including the date and the clob text, is set through SetString, so
		' DateOfChangeValue must be text the date column accepts.
		newRec.SetString(ProductCodeValue, Me.ProductCodeColumn)
		newRec.SetString(RevisionNoValue, Me.RevisionNoColumn)
		newRec.SetString(DateOfChangeValue, Me.DateOfChangeColumn)
		newRec.SetString(SummaryOfChangeValue, Me.SummaryOfChangeColumn)
		newRec.SetString(RevisionDetailValue, Me.RevisionDetailColumn)
        newRec.Create()
        ' The key is read only after Create, so it belongs to the record just created.
        Return newRec.GetID()
    End Function

#End Region

#Region "Convenience methods to get a list of Records"

''' <summary>
    ''' Creates an array of ProductRevisionRecord records based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <example>
    ''' <code>
    ''' ProductRevisionRecord[] recs = ProductRevisionTable.GetRecords("ProductCode = 'CAM'");
    ''' </code>
    '''	</example>
    ''' <returns>An Array of ProductRevisionRecord records</returns>
    Public Shared Function GetRecords(ByVal Where As String) As ProductRevisionRecord()
        ' Defaults: no sort, first page, maximum batch size.
        Return GetRecords(Where, Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Creates an array of ProductRevisionRecord records based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <param name="orderBy">
    ''' <i>OrderBy</i> is an object which indicates how the resulting record list should be sorted.
    ''' </param>
    ''' <example>
    ''' <code>
    ''' SqlBuilderColumnSelection colsel = new SqlBuilderColumnSelection(false, true);
    ''' colsel.AddColumn(ProductRevisionTable.ProductCodeName);
    ''' colsel.AddColumn(ProductRevisionTable.RevisionNoName);
    ''' colsel.AddColumn(ProductRevisionTable.DateOfChangeName);
    ''' ProductRevisionRecord[] recs = ProductRevisionTable.GetRecords("ProductCode = 'CAM'", colsel);
    ''' </code>
    '''	</example> 
    ''' <remarks>Using this function, you can retrieve a list of all
    ''' records which match the specified criteria.
    '''  The records are sorted as specified by the <i>orderBy</i> parameter.</remarks>
    ''' <returns>An Array of ProductRevisionRecord records</returns>
    Public Shared Function GetRecords(ByVal Where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ProductRevisionRecord()
        Return GetRecords(Where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Creates an array of ProductRevisionRecord records based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <param name="orderBy">
    ''' <i>OrderBy</i> is an object which indicates how the resulting record list should be sorted.
    ''' </param>
    ''' <param name="pageIndex">
    ''' <i>PageIndex</i> is the index of the page that you want. This allows you to retrieve records bit by bit.  
    ''' </param>
    ''' <param name="pageSize">
    ''' <i>PageSize</i> specifies how many records constitute a page. 
    ''' </param>
    ''' <example>
    ''' <code>
    ''' ProductRevisionRecord[] recs = ProductRevisionTable.GetRecords("ProductCode = 'CAM'", null, 0, 5);
    ''' </code>
    ''' </example> 
    ''' <remarks>Using this function, you can retrieve a list of all
    ''' records which match the specified criteria.
    '''  The records are sorted as specified by the <i>orderBy</i> parameter.</remarks>
    ''' <returns>An Array of ProductRevisionRecord records</returns>
    Public Shared Function GetRecords(ByVal Where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductRevisionRecord()
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        ' A Nothing or whitespace-only Where leaves the filter as Nothing. Otherwise the text is
        ' used verbatim, so any values in it must already be quoted for SQL Server.
        If Where IsNot Nothing AndAlso Where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(Where)
        End If

        Dim recList As ArrayList = ProductRevisionTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)
        ' Type.GetType is given a name without an assembly, so ProductRevisionRecord must live in
        ' the same assembly as this code or in mscorlib. Otherwise GetType returns Nothing and
        ' ToArray throws ArgumentNullException.
        Return CType(recList.ToArray(Type.GetType("GalveTor.Business.ProductRevisionRecord")), ProductRevisionRecord())
    End Function

    Public Shared Function GetRecordCount(ByVal Where As String) as Long
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If Where IsNot Nothing AndAlso Where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(Where)
        End If

        ' The count takes no paging or sort, so it covers every row the filter matches.
        Return ProductRevisionTable.Instance.GetRecordListCount(whereClause, Nothing)
    End Function

    ''' <summary>
    ''' Creates an array of ProductRevisionRecord records based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <example>
    ''' <code>
    ''' ProductRevisionRecord rec = ProductRevisionTable.GetRecord("ProductCode = 'CAM'", null);
    ''' </code>
    '''	</example> 
    ''' <remarks>Using this function, you can retrieve a the first
    ''' records which match the specified criteria.
    '''  The records are sorted as specified by the <i>orderBy</i> parameter.</remarks>
    ''' <returns>An ProductRevisionRecord record.  Returns null If no record matches the criteria.</returns>
    Public Shared Function GetRecord(ByVal Where As String) As ProductRevisionRecord
        Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        Return GetRecord(Where, orderBy)
    End Function

    ''' <summary>
    ''' Creates an array of ProductRevisionRecord records based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <param name="orderBy">
    ''' <i>OrderBy</i> is an object which indicates how the resulting record list should be sorted.
    ''' </param>
    ''' <example>
    ''' <code>
    ''' SqlBuilderColumnSelection colsel = new SqlBuilderColumnSelection(false, true);
    ''' colsel.AddColumn(ProductRevisionTable.ProductCodeName);
    ''' colsel.AddColumn(ProductRevisionTable.RevisionNoName);
    ''' colsel.AddColumn(ProductRevisionTable.DateOfChangeName);
    ''' ProductRevisionRecord[] recs = ProductRevisionTable.GetRecords("ProductCode = 'CAM'", colsel);
    ''' </code>
    '''	</example> 
    ''' <remarks>Using this function, you can retrieve a the first
    ''' records which match the specified criteria.
    '''  The records are sorted as specified by the <i>orderBy</i> parameter.</remarks>
    ''' <returns>An ProductRevisionRecord record.  Returns null If no record matches the criteria.</returns>
    Public Shared Function GetRecord(ByVal Where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ProductRevisionRecord


        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If Where IsNot Nothing AndAlso Where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(Where)
        End If

        ' Fetches only the first page of MIN_BATCH_SIZE rows. With orderBy Nothing, which matching
        ' row comes back first is not fixed.
        Dim recList As ArrayList = ProductRevisionTable.Instance.GetRecordList(whereClause, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)

        Dim rec As ProductRevisionRecord = Nothing
        If recList.Count > 0 Then
            rec = CType(recList(0), ProductRevisionRecord)
        End If

        Return rec
    End Function

	''' <summary>
    ''' Returns a DataTable for ProductRevision based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <example>
    ''' <code>
    ''' DataTable dt = ProductRevisionTable.GetDataTable("ProductCode = 'CAM'");
    ''' </code>
    '''	</example> 
    ''' <remarks>Using this function, you can retrieve a the first
    ''' records which match the specified criteria.
    '''  The records are sorted as specified by the <i>orderBy</i> parameter.</remarks>
    ''' <returns>A DataTable.  The table will be empty If no records match the criteria.</returns>
    Public Shared Function GetDataTable(ByVal Where As String) As DataTable
        ' The record array is built in full before conversion, so this overload can hold up to
        ' MAX_BATCH_SIZE records in memory.
        Return ProductRevisionTable.Instance.CreateDataTable(GetRecords(Where), Nothing)
    End Function

	''' <summary>
    ''' Returns a DataTable for ProductRevision based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <param name="orderBy">Describes how the resulting records are to be sorted.</param>
    ''' <example>
    ''' <code>
    ''' SqlBuilderColumnSelection colsel = new SqlBuilderColumnSelection(false, true);
    ''' colsel.AddColumn(ProductRevisionTable.ProductCodeName);
    ''' colsel.AddColumn(ProductRevisionTable.RevisionNoName);
    ''' colsel.AddColumn(ProductRevisionTable.DateOfChangeName);
    ''' DataTable dt = ProductRevisionTable.GetDataTable("ProductCode = 'CAM'");
    ''' </code>
    '''	</example> 
    ''' <remarks>Using this function, you can retrieve a list of all
    ''' records which match the specified criteria.
    '''  The records are sorted as specified by the <i>orderBy</i> parameter.</remarks>
    ''' <returns>A DataTable.  The table will be empty If no records match the criteria.</returns>
    Public Shared Function GetDataTable(ByVal Where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
        Return ProductRevisionTable.Instance.CreateDataTable(GetRecords(Where, orderBy), Nothing)
    End Function
  
    ''' <summary>
    ''' Returns a DataTable for ProductRevision based on the specified criteria.
    ''' </summary>
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <param name="orderBy">
    ''' <i>OrderBy</i> is an object which indicates how the resulting record list should be sorted.
    ''' </param>
    ''' <param name="pageIndex">
    ''' <i>PageIndex</i> is the index of the page that you want. This allows you to retrieve records bit by bit.  
    ''' </param>
    ''' <param name="pageSize">
    ''' <i>PageSize</i> specifies how many records constitute a page. 
    ''' </param>
    ''' <example>
    ''' <code>
    ''' DataTable dt = ProductRevisionTable.GetDataTable("ProductCode = 'CAM'", 0, 5);
    ''' </code>
    ''' </example> 
    ''' <remarks>Using this function, you can retrieve a list of all
    ''' records which match the specified criteria.
    '''  The records are sorted as specified by the <i>orderBy</i> parameter.</remarks>
    ''' <returns>A DataTable.  The table will be empty If no records match the criteria.</returns>
    Public Shared Function GetDataTable(ByVal Where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return ProductRevisionTable.Instance.CreateDataTable(GetRecords(Where, orderBy, pageIndex, pageSize), Nothing)
    End Function

#End Region

#Region "Convenience methods to delete records"

	''' Deletes records from the ProductRevision table based on the specified criteria.
    ''' <param name="where">
    ''' A string containing the where clause for the SQL SElECT statement used to fetch the records. 
    ''' This string should be database ready with values included in the string.
    ''' </param>
    ''' <example>
    ''' <code>
    ''' ProductRevisionTable.DeleteRecords("ProductCode = 'CAM'");
    ''' </code>
    '''	</example> 
    ''' <remarks>Using this function, you can delete
    ''' records which match the specified criteria. 
	''' </remarks>
    Public Shared Sub DeleteRecords(ByVal Where As String)
        ' A blank Where deletes nothing and returns at once. In the read methods a blank Where
        ' instead means no filter.
        If Where Is Nothing OrElse Where.Trim = "" Then
            Return
        End If

        Dim whereClause As BaseClasses.Data.SqlFilter
        whereClause = New BaseClasses.Data.SqlFilter(Where)

        ProductRevisionTable.Instance.DeleteRecordList(whereClause)
    End Sub

#End Region

#Region "Various other convenience methods"


    Public Shared Function Export(ByVal where As String) As String


        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing

        ' VB identifiers are case-insensitive, so Where here is the where parameter. Unlike
        ' DeleteRecords, a blank value passes no filter and does not stop the export.
        If Where IsNot Nothing AndAlso Where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(Where)
        End If

        Return ProductRevisionTable.Instance.ExportRecordData(whereClause)

    End Function
#End Region

#Region "Convenience methods to get field names"


#End Region
   
End Class


#End Region
  
End Namespace
