' Wraps the supplier-tree table, with six columns (id, parent id, category, owner, created date
' and note), for reading, creating, deleting and exporting rows. Construction runs Initialize,
' which builds the table definition from the XML text, points the definition at this table and
' record class, and attaches a SQL adapter whose metadata feeds back into the definition. The
' column properties find each column by its position in that definition. The shared query helpers
' turn a where string into a SqlFilter, or into no filter when the string is blank. They then call
' the SupplierTreeTable singleton's Instance, so every shared member needs that instance to be
' constructed first.
Imports System
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Util

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Business

  ''' <summary>
  ''' The generated superclass for the <see cref="SupplierTreeTable"></see> class.
  ''' </summary>
  ''' <remarks>
  ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
  ''' use the methods of the <see cref="SupplierTreeTable"></see> class.
  ''' </remarks>
  ''' <seealso cref="SupplierTreeTable"></seealso>

  <Serializable()> _
  Public Class BaseSupplierTreeTable
    Inherits PrimaryKeyTable

#Region "Class Constants"
    ''' <summary>
    ''' Field initializers run before the constructor body, so this text is ready when New calls
    ''' Initialize.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = SupplierTreeDefinition.GetXMLString()

#End Region
  
#Region "Constructor"

    Protected Sub New()
      Initialize()
    End Sub

#End Region
  
#Region "Initialization"

    ''' <summary>
    ''' Each later step reads something an earlier one set, so the order matters: ConnectionName
    ''' comes from the XML definition, and the adapter's metadata exists only once the adapter has
    ''' been created.
    ''' </summary>
    Protected Overridable Sub Initialize()
    
      Dim definition As New XmlTableDefinition(TableDefinitionString)

      TableDefinition = New TableDefinition()
      ' CreateQualifiedName joins the two parts as "GalveTor.Business.SupplierTreeTable,
      ' App_Code", which is the type name followed by its assembly.
      TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierTreeTable")
      definition.InitializeTableDefinition(TableDefinition)
      
      '     Set the name of the connection string that this table uses.
      ConnectionName = definition.GetConnectionName()

      Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierTreeRecord")
      Me.ApplicationName = "App_Code"

      '     Create an instance of DataAdapter (from the Wizard Options)
      DataAdapter = New SupplierTreeSqlTable()
      ' The cast throws InvalidCastException unless SupplierTreeSqlTable derives from
      ' MicrosoftDynamicSQLAdapter; it is used here only to hand the adapter the same connection
      ' name as the table.
      CType(DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName

      '     Set the AdapterMetaData for the TableDefinition object (for the table or view this table wraps.)
      TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData

    End Sub

#End Region
  
#Region "Columns"
    
    ''' <summary>
    ''' Columns are found by fixed position (0 to 5) and then cast to a column type, so reordering
    ''' or retyping columns in the XML definition makes these casts fail or return the wrong column.
    ''' </summary>
    Public ReadOnly Property ID0Column() As NumberColumn
      Get
        Return CType(TableDefinition.ColumnList(0), NumberColumn)
      End Get
    End Property
        
    ''' <summary>
    ''' The shared name properties go through the singleton rather than Me, so they work without an
    ''' instance reference.
    ''' </summary>
    Public Shared ReadOnly Property ID0Name() As String
      Get
        Return SupplierTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
      End Get
    End Property
    
    Public ReadOnly Property PARENT_IDColumn() As NumberColumn
      Get
        Return CType(TableDefinition.ColumnList(1), NumberColumn)
      End Get
    End Property
        
    Public Shared ReadOnly Property PARENT_IDName() As String
      Get
        Return SupplierTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
      End Get
    End Property
    
    Public ReadOnly Property CategoryColumn() As StringColumn
      Get
        Return CType(TableDefinition.ColumnList(2), StringColumn)
      End Get
    End Property
        
    Public Shared ReadOnly Property CategoryName() As String
      Get
        Return SupplierTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
      End Get
    End Property
    
    Public ReadOnly Property OwnerColumn() As StringColumn
      Get
        Return CType(TableDefinition.ColumnList(3), StringColumn)
      End Get
    End Property
        
    Public Shared ReadOnly Property OwnerName() As String
      Get
        Return SupplierTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
      End Get
    End Property
    
    Public ReadOnly Property CreatedColumn() As DateColumn
      Get
        Return CType(TableDefinition.ColumnList(4), DateColumn)
      End Get
    End Property
        
    Public Shared ReadOnly Property CreatedName() As String
      Get
        Return SupplierTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
      End Get
    End Property
    
    Public ReadOnly Property NoteColumn() As ClobColumn
      Get
        Return CType(TableDefinition.ColumnList(5), ClobColumn)
      End Get
    End Property
        
    Public Shared ReadOnly Property NoteName() As String
      Get
        Return SupplierTreeTable.Instance.TableDefinition.ColumnList(5).UniqueName
      End Get
    End Property
    
#End Region
		
#Region "Where Clause"
    
    ''' <summary>
    ''' The id and the bMutable flag are passed unchanged to GetRecordData; the result is cast to
    ''' the record class named in Initialize.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As SupplierTreeRecord
      Return CType(GetRecordData(id, bMutable), SupplierTreeRecord)
    End Function

    
    Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As SupplierTreeRecord
      Return CType(GetRecordData(id, bMutable), SupplierTreeRecord)
    End Function

#End Region
	
#Region "Create Methods"
    
    ''' <summary>
    ''' Every value arrives as a string, including the numeric parent id and the date, and SetString
    ''' converts each one for its column. The id column is not set here; the key is read back from
    ''' the record after Create.
    ''' </summary>
    Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As KeyValue
    
      Dim rec As IPrimaryKeyRecord = CType(CreateRecord(), IPrimaryKeyRecord)
      
      
      rec.SetString(PARENT_IDValue, PARENT_IDColumn)
      rec.SetString(CategoryValue, CategoryColumn)
      rec.SetString(OwnerValue, OwnerColumn)
      rec.SetString(CreatedValue, CreatedColumn)
      rec.SetString(NoteValue, NoteColumn)
      
      rec.Create()
      Return rec.GetID()
      
    End Function
    


#End Region
  
#Region "GetRecord Methods"

    Overloads Public Shared Function GetRecords(ByVal where As String) As SupplierTreeRecord()
      ' With no order, the query starts at the first page and uses the largest batch size.
      return GetRecords(where, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
    End Function

    Overloads Public Shared Function GetRecords(ByVal where As String, 		ByVal orderBy As SqlBuilderSortOrder) As SupplierTreeRecord()
      return GetRecords(where, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
    End Function
    

    Overloads Public Shared Function GetRecords(ByVal where As String, 		ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As SupplierTreeRecord()
    
      Dim whereFilter As SqlFilter = Nothing
      ' A Nothing, empty or whitespace-only where string leaves the filter as Nothing instead of
      ' building an empty SqlFilter.
      If Not where Is Nothing AndAlso where.Trim() <> "" Then
        whereFilter = New SqlFilter(where)
      End If
      
      Dim records As ArrayList = SupplierTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
      ' ToArray with the record type builds a typed array, so the CType to SupplierTreeRecord() is
      ' valid.
      Return CType(records.ToArray(Type.GetType("GalveTor.Business.SupplierTreeRecord")), SupplierTreeRecord())
    End Function
    
    Overloads Public Shared Function GetRecordCount(ByVal where As String) As long
    
      Dim whereFilter As SqlFilter = Nothing
      If Not where Is Nothing AndAlso where.Trim() <> "" Then
        whereFilter = New SqlFilter(where)
      End If
      
      ' The count takes no page arguments, so it covers every row the filter matches.
      Return SupplierTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

	Public Overloads Shared Function GetRecord(ByVal where As String) As SupplierTreeRecord
	  ' A typed Nothing picks the SqlBuilderSortOrder overload. A bare Nothing could also convert
	  ' to Boolean and match GetRecord(String, Boolean).
	  Dim orderBy As SqlBuilderSortOrder = Nothing
	  Return GetRecord(where, orderBy)
	End Function
	
	Public Overloads Shared Function GetRecord(ByVal where As String, 	  ByVal orderBy As SqlBuilderSortOrder) As SupplierTreeRecord
	
	  Dim whereFilter As SqlFilter = Nothing
      If Not where Is Nothing AndAlso where.Trim() <> "" Then
        whereFilter = New SqlFilter(where)
      End If
      
      ' Only the smallest batch is fetched and only its first row is used; with no match the
      ' method returns Nothing.
      Dim records As ArrayList = SupplierTreeTable.Instance.GetRecordList(whereFilter, orderBy, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)

      Dim record As SupplierTreeRecord = Nothing
      If records.Count > 0 Then
        record = CType(records(0), SupplierTreeRecord)
      End If

      Return record

    End Function

#End Region

#Region "GetDataTable Methods"
	
	''' <summary>
	''' Each GetDataTable overload fetches records through the matching GetRecords overload and
	''' converts the array, so paging and ordering work the same as there.
	''' </summary>
	Public Overloads Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable
	
		Dim recArray As SupplierTreeRecord()    
		recArray = GetRecords(where)
		Return SupplierTreeTable.Instance.CreateDataTable(recArray, Nothing)
		
	End Function
	
	Public Overloads Shared Function GetDataTable(ByVal where As String, 	  ByVal orderBy As SqlBuilderSortOrder) As System.Data.DataTable

		Dim recArray As SupplierTreeRecord()    
		recArray = GetRecords(where, orderBy)
		Return SupplierTreeTable.Instance.CreateDataTable(recArray, Nothing)

	End Function
	
	Public Overloads Shared Function GetDataTable(ByVal where As String, 	  ByVal orderBy As SqlBuilderSortOrder, 	ByVal pageIndex As Integer, 	ByVal pageSize As Integer) As System.Data.DataTable

		Dim recArray As SupplierTreeRecord()    
		recArray = GetRecords(where, orderBy, pageIndex, pageSize)
		Return SupplierTreeTable.Instance.CreateDataTable(recArray, Nothing)

	End Function

#End Region

#Region "Delete Records"

    Public Overloads Shared Sub DeleteRecords(ByVal where As String)

      ' A blank where string makes the method return without deleting anything, so this call never
      ' runs an unfiltered delete.
      If where Is Nothing OrElse where.Trim() = "" Then
        Return 
      End If
      
      Dim whereFilter As New SqlFilter(where)
      SupplierTreeTable.Instance.DeleteRecordList(whereFilter)
      
    End Sub
    
#End Region

#Region "Export Methods"

    Public Overloads Shared Function Export(ByVal where As String) As String
    
      Dim whereFilter As SqlFilter = Nothing
      If Not where Is Nothing AndAlso where.Trim() <> "" Then
        whereFilter = New SqlFilter(where)
      End If
      
      ' As with the queries, a blank where string passes a Nothing filter to the export.
      Return SupplierTreeTable.Instance.ExportRecordData(whereFilter)
    End Function

#End Region
  
End Class
End Namespace
