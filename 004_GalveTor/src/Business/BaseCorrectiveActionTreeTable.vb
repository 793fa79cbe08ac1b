Imports BaseClasses
Imports BaseClasses.Data

namespace Business

#Region "CorrectiveActionTreeTable Base Class"
  
  ' This class is not intended to be instantiated directly.  To obtain an instance of this class,
  ' use the methods of the <see cref="CorrectiveActionTreeTable"></see> singleton.
  <Serializable()> _
  Public class BaseCorrectiveActionTreeTable
          Inherits PrimaryKeyTable

    ''' <summary>
    ''' Field initializers run before the constructor body, so the XML definition is loaded before
    ''' Initialize reads it.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = CorrectiveActionTreeDefinition.GetXMLString()
  
    ' Constructor for the singleton
    Protected Sub New()
      ' Initialize is Overridable and is called from the constructor. An override therefore runs
      ' before the derived class's own field initializers.
      Initialize()
    End Sub

    ' Initializes the singleton instance.
    Protected Overridable Sub Initialize()
      Dim xtd As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
      ' The definition is created and named before the XML fills it. AdapterMetaData is copied
      ' only after the adapter exists and has its connection name.
      Me.TableDefinition = New TableDefinition()
      ' Record and table classes are resolved by name in the App_Code assembly, so they must stay
      ' in that assembly under these names.
      Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CorrectiveActionTreeTable")
      xtd.InitializeTableDefinition(Me.TableDefinition)

      ConnectionName = xtd.GetConnectionName()
      RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CorrectiveActionTreeRecord")
      ApplicationName = "App_Code"

      DataAdapter = New GalveTor.Data.CorrectiveActionTreeSqlTable
      
      CType(DataAdapter, GalveTor.Data.CorrectiveActionTreeSqlTable).ConnectionName = Me.ConnectionName
      Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

        Public ReadOnly Property ID0Column() As NumberColumn
                Get
                    ' Columns are addressed by position 0 to 5. That order must match the table
                    ' definition, and each cast throws if the column type differs.
                    Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
                End Get
    End Property

    Public Shared ReadOnly Property ID0Name() As String
      Get
        ' The shared Name properties read from CorrectiveActionTreeTable.Instance, not from Me.
        Return CorrectiveActionTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
      End Get
    End Property
        Public ReadOnly Property PARENT_IDColumn() As NumberColumn
                Get
                    Return CType(Me.TableDefinition.ColumnList(1), NumberColumn)
                End Get
    End Property

    Public Shared ReadOnly Property PARENT_IDName() As String
      Get
        Return CorrectiveActionTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
      End Get
    End Property
        Public ReadOnly Property CategoryColumn() As StringColumn
                Get
                    Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
                End Get
    End Property

    Public Shared ReadOnly Property CategoryName() As String
      Get
        Return CorrectiveActionTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
      End Get
    End Property
        Public ReadOnly Property OwnerColumn() As StringColumn
                Get
                    Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
                End Get
    End Property

    Public Shared ReadOnly Property OwnerName() As String
      Get
        Return CorrectiveActionTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
      End Get
    End Property
        Public ReadOnly Property CreatedColumn() As DateColumn
                Get
                    Return CType(Me.TableDefinition.ColumnList(4), DateColumn)
                End Get
    End Property

    Public Shared ReadOnly Property CreatedName() As String
      Get
        Return CorrectiveActionTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
      End Get
    End Property
        Public ReadOnly Property NoteColumn() As ClobColumn
                Get
                    Return CType(Me.TableDefinition.ColumnList(5), ClobColumn)
                End Get
    End Property

    Public Shared ReadOnly Property NoteName() As String
      Get
        Return CorrectiveActionTreeTable.Instance.TableDefinition.ColumnList(5).UniqueName
      End Get
    End Property

    ' Helper function for retrieving records.
    Shadows Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CorrectiveActionTreeRecord
      
      Return CType(Me.GetRecordData(id, bMutable), CorrectiveActionTreeRecord)
      
    End Function 
    
    ' Helper function for retrieving records.
    Shadows Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As CorrectiveActionTreeRecord
      
      Return CType(Me.GetRecordData(id, bMutable), CorrectiveActionTreeRecord)
      
    End Function
    
    ' Function to create a new record in the database.
        Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As KeyValue

        ' Every value arrives as text and is converted per column by SetString. ID0 is never set
        ' here; the new key is read back after Create.
        Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

        newRec.SetString(PARENT_IDValue, Me.PARENT_IDColumn)
        newRec.SetString(CategoryValue, Me.CategoryColumn)
        newRec.SetString(OwnerValue, Me.OwnerColumn)
        newRec.SetString(CreatedValue, Me.CreatedColumn)
        newRec.SetString(NoteValue, Me.NoteColumn)

        newRec.Create()

        Return newRec.GetID()
    End Function

        ' Static method to get a filtered list of records from the database.
    Public Shared Function GetRecords(ByVal where As String) As CorrectiveActionTreeRecord()

        ' Fetches the first page at the maximum batch size.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ' Static method to get a filtered list of records from the database.
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CorrectiveActionTreeRecord()

        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ' Static method to get a filtered list of records from the database.
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, _
        ByVal pageIndex As Integer, ByVal pageSize As Integer) As CorrectiveActionTreeRecord()

        Dim whereFilter As SqlFilter = Nothing
        ' A null, empty or whitespace-only where clause means no filter, so every row is read.
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

          Dim recList As ArrayList = CorrectiveActionTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)

            ' Type.GetType with a name that is not assembly-qualified only finds types in the
            ' calling assembly or mscorlib. If the lookup returns Nothing, ToArray throws.
            Return CType(recList.ToArray(Type.GetType("GalveTor.Business.CorrectiveActionTreeRecord")), CorrectiveActionTreeRecord())
    End Function

    ' Gets the number of records in the table that match the where clause.
    Public Shared Function GetRecordCount(ByVal where As String) As Long

        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        Return CorrectiveActionTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)              
    End Function

    ' Static method to get a single record from the database.
    Shadows Public Shared Function GetRecord(ByVal where As String) As CorrectiveActionTreeRecord
        Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        ' An explicit Nothing order is passed, so the row returned is whichever the database
        ' yields first.
        Return CorrectiveActionTreeTable.GetRecord(where, orderBy)
    End Function

    ' Static method to get a single record from the database.
    Shadows Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CorrectiveActionTreeRecord

        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        ' Reads one page at the minimum batch size and keeps only the first row. Returns Nothing
        ' when no row matches.
        Dim recList As ArrayList = CorrectiveActionTreeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim rec As CorrectiveActionTreeRecord = Nothing
        if recList.Count > 0 then
            rec = CType(recList(0), CorrectiveActionTreeRecord)
        End If
        
        Return rec
    End Function


    ' Static method to get a filtered list of records from the database.
   Public Shared Function GetDataTable(ByVal where As String) As DataTable

     Return CorrectiveActionTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)

   End Function

   ' Static method to get a filtered list of records from the database.
   Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable

     Return CorrectiveActionTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)

   End Function

   ' Static method to get a filtered list of records from the database.
   Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, _
        ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

     Return CorrectiveActionTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)

   End Function


  ' Static method to delete records from the database.
  Public Shared Sub DeleteRecords(ByVal where as string)

    ' A blank where clause deletes nothing, unlike the readers, which treat a blank clause as all
    ' rows.
    Dim whereFilter As SqlFilter
    If where IsNot Nothing AndAlso where.Trim() <> ""
      whereFilter = New SqlFilter(where)
      CorrectiveActionTreeTable.Instance.DeleteRecordList(whereFilter)
    End If

  End Sub

    ' Exports a filtered list of records from the database, suitable for spreadsheet applications.
    Public Shared Function Export(ByVal where as string) as String

        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        ' A blank where clause exports every row.
        Return CorrectiveActionTreeTable.Instance.ExportRecordData(whereFilter)

    End Function

End Class
#End Region


End Namespace
