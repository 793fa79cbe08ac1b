' Sets up the customer contact table's schema, data adapter and typed helpers on top of
' PrimaryKeyTable. The constructor runs Initialize, which parses the XML definition into a new
' TableDefinition and reads the connection name from it. Initialize then hands that name to a new
' CustomerContactSqlTable adapter and copies the adapter's metadata back into the definition.
' Instance column properties read ColumnList by fixed position. The Shared name properties and the
' Shared query methods reach the table through CustomerContactTable.Instance, directly or through
' another overload. Every Shared query treats a blank where string as no filter, except
' DeleteRecords, which then does nothing.
Imports System.Data
Imports BaseClasses.Data

Namespace Business

  ''' <summary>
  ''' The constructor is Protected, so instances come only from derived types. The Shared members
  ''' below never touch Me and work through CustomerContactTable.Instance instead.
  ''' </summary>
  <Serializable()> _
  Public Class BaseCustomerContactTable
    Inherits PrimaryKeyTable

#Region "Class Constants"

    ''' <summary>
    ''' This instance field holds the XML schema text. VB runs instance field initializers right
    ''' after MyBase.New, so the text is already set when Initialize parses it.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = _
        CustomerContactDefinition.GetXMLString()
#End Region

#Region "Constructors"

    Protected Sub New()
      MyBase.New()
      
      ' This call must stay after MyBase.New. Only from that point is the base construction
      ' finished and the TableDefinitionString initializer run.
      Initialize()

    End Sub

    ''' <summary>
    ''' Initialize is Overridable, so a derived type can replace this setup. An override still has
    ''' to assign TableDefinition, because every column property below indexes its ColumnList.
    ''' </summary>
    Protected Overridable Sub Initialize()

      Dim definition As New XmlTableDefinition(TableDefinitionString)

      ' The empty TableDefinition must exist before it is handed to InitializeTableDefinition two
      ' lines below.
      Me.TableDefinition = New TableDefinition

      ' The qualified names pair each type name with "App_Code" as the assembly part, the same
      ' value later assigned to ApplicationName.
      Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerContactTable")

      definition.InitializeTableDefinition(Me.TableDefinition)

      ' The connection name is read from the definition before the adapter is built, because the
      ' adapter receives this same name right after it is created.
      Me.ConnectionName = definition.GetConnectionName()

      Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerContactRecord")

      Me.ApplicationName = "App_Code"
      Me.DataAdapter = New GalveTor.Data.CustomerContactSqlTable
      ' The cast reaches ConnectionName through the DataAdapter property. After this line the
      ' table and its adapter hold the same connection name.
      CType(Me.DataAdapter, GalveTor.Data.CustomerContactSqlTable).ConnectionName = Me.ConnectionName
      ' This step must come after the adapter is created and configured, since the definition
      ' takes its AdapterMetaData from that adapter instance.
      Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData


    End Sub
#End Region

#Region "Convenience methods to get field names"

    ''' <summary>
    ''' The column properties index ColumnList by position, 0 to 7, in this order: CustomerCode,
    ''' ContactName, Position, Department, Telephone, Fax, Email, Notes. The XML definition must
    ''' list the columns in that order. Otherwise a cast throws InvalidCastException, or a column of
    ''' the same type is silently the wrong one.
    ''' </summary>
    Public ReadOnly Property CustomerCodeColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
      End Get
    End Property
    ''' <summary>
    ''' Because this property is Shared, it reads the definition through
    ''' CustomerContactTable.Instance instead of Me. It casts only to BaseColumn, which is enough to
    ''' read UniqueName. Each later name property repeats this with its own index.
    ''' </summary>
    Public Shared ReadOnly Property CustomerCodeName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property
    Public ReadOnly Property ContactNameColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
      End Get
    End Property
    Public Shared ReadOnly Property ContactNameName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property
    Public ReadOnly Property PositionColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
      End Get
    End Property
    Public Shared ReadOnly Property PositionName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property
    Public ReadOnly Property DepartmentColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
      End Get
    End Property
    Public Shared ReadOnly Property DepartmentName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property
    Public ReadOnly Property TelephoneColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.StringColumn)
      End Get
    End Property
    Public Shared ReadOnly Property TelephoneName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property
    Public ReadOnly Property FaxColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(5), BaseClasses.Data.StringColumn)
      End Get
    End Property
    Public Shared ReadOnly Property FaxName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property
    ''' <summary>
    ''' Index 6 is cast to EmailColumn rather than StringColumn, so the seventh column in the
    ''' definition must have that type.
    ''' </summary>
    Public ReadOnly Property EmailColumn() As BaseClasses.Data.EmailColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(6), BaseClasses.Data.EmailColumn)
      End Get
    End Property
    Public Shared ReadOnly Property EmailName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(6), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property
    ''' <summary>
    ''' Index 7 is a ClobColumn, yet NewRecord still writes it with SetString, the same as the
    ''' string columns.
    ''' </summary>
    Public ReadOnly Property NotesColumn() As BaseClasses.Data.ClobColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(7), BaseClasses.Data.ClobColumn)
      End Get
    End Property
    Public Shared ReadOnly Property NotesName() As String

      Get
        Return CType(CustomerContactTable.Instance.TableDefinition.ColumnList(7), BaseClasses.Data.BaseColumn).UniqueName
      End Get

    End Property

#End Region

#Region "Convenience methods to create a record"

    ''' <summary>
    ''' Both GetRecord overloads cast the base GetRecordData result, so the record class named by
    ''' RecordClassName must produce CustomerContactRecord objects. bMutable is passed through
    ''' unchanged.
    ''' </summary>
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CustomerContactRecord

      Return CType(GetRecordData(id, bMutable), CustomerContactRecord)

    End Function
    Public Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As CustomerContactRecord

      Return CType(GetRecordData(id, bMutable), CustomerContactRecord)

    End Function

    ''' <summary>
    ''' Builds a record, writes all eight values in column order, saves it with Create and returns
    ''' the key reported by GetID, which is read only after Create has run.
    ''' </summary>
    Public Function NewRecord( _
                ByVal CustomerCodeValue As String _
                , ByVal ContactNameValue As String _
                , ByVal PositionValue As String _
                , ByVal DepartmentValue As String _
                , ByVal TelephoneValue As String _
                , ByVal FaxValue As String _
                , ByVal EmailValue As String _
                , ByVal NotesValue As String _
                ) As BaseClasses.Data.KeyValue

      ' CreateRecord comes from the base table and supplies the empty primary-key record that the
      ' SetString calls fill.
      Dim rec As BaseClasses.IPrimaryKeyRecord = Me.CreateRecord

      rec.SetString(CustomerCodeValue, Me.CustomerCodeColumn)
      rec.SetString(ContactNameValue, Me.ContactNameColumn)
      rec.SetString(PositionValue, Me.PositionColumn)
      rec.SetString(DepartmentValue, Me.DepartmentColumn)
      rec.SetString(TelephoneValue, Me.TelephoneColumn)
      rec.SetString(FaxValue, Me.FaxColumn)
      rec.SetString(EmailValue, Me.EmailColumn)
      rec.SetString(NotesValue, Me.NotesColumn)
      rec.Create()
      Return rec.GetID()

    End Function

#End Region

#Region "Convenience methods to get a record"

    ''' <summary>
    ''' Uses the first page, BaseTable.MIN_PAGE_NUMBER, with BaseTable.MAX_BATCH_SIZE records and no
    ''' sort order. The two-argument overload uses the same page defaults.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String) As CustomerContactRecord()

      Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)


    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CustomerContactRecord()

      Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)

    End Function


    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As CustomerContactRecord()

      Dim whereFilter As SqlFilter
      ' OrElse keeps Trim from being called on Nothing. A Nothing, empty or all-space where such
      ' as "   " becomes a Nothing filter, so no SqlFilter is built from blank text.
      If where Is Nothing OrElse where.Trim() = "" Then
        whereFilter = Nothing
      Else
        whereFilter = New SqlFilter(where)
      End If
      ' pageIndex and pageSize go straight to GetRecordList with no range check here.
      Dim recList As ArrayList = CustomerContactTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
      ' ToArray with the record type produces a typed array. Any list element of another type
      ' makes ToArray throw InvalidCastException.
      Return CType(recList.ToArray(GetType(CustomerContactRecord)), CustomerContactRecord())


    End Function

    Public Shared Function GetRecordCount(ByVal where As String) As Long

      Dim whereFilter As SqlFilter
      If where Is Nothing OrElse where.Trim() = "" Then
        whereFilter = Nothing
      Else
        whereFilter = New SqlFilter(where)
      End If
      ' Applies the same rule that a blank where means no filter, and always passes Nothing as the
      ' second argument of GetRecordListCount.
      Return CustomerContactTable.Instance.GetRecordListCount(whereFilter, Nothing)


    End Function

    ''' <summary>
    ''' Declaring orderBy as a typed variable makes the call bind to the Shared (String,
    ''' SqlBuilderSortOrder) overload. A bare Nothing literal would also convert to the Boolean of
    ''' the (String, Boolean) overload.
    ''' </summary>
    Public Shared Function GetRecord(ByVal where As String) As CustomerContactRecord

      Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
      Return GetRecord(where, orderBy)

    End Function

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CustomerContactRecord

      Dim whereFilter As SqlFilter
      If where Is Nothing OrElse where.Trim() = "" Then
        whereFilter = Nothing
      Else
        whereFilter = New SqlFilter(where)
      End If
      ' Only the first page is fetched, at MIN_BATCH_SIZE, and only its first record is kept. When
      ' several rows match, orderBy decides which one comes back.
      Dim recList As ArrayList = CustomerContactTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
      Dim rec As CustomerContactRecord = Nothing
      ' No match yields Nothing rather than an exception.
      If recList.Count > 0 Then
        rec = CType(recList(0), CustomerContactRecord)
      End If

      Return rec


    End Function

    ''' <summary>
    ''' Each GetDataTable overload first loads records through the matching GetRecords overload. It
    ''' then builds the DataTable from that typed array, passing Nothing as the second argument.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable

      Return CustomerContactTable.Instance.CreateDataTable(GetRecords(where), Nothing)

    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable

      Return CustomerContactTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)

    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

      Return CustomerContactTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)

    End Function

    ''' <summary>
    ''' A blank where returns without deleting anything. The query methods treat blank as "no
    ''' filter", but here a blank string never reaches DeleteRecordList.
    ''' </summary>
    Public Shared Sub DeleteRecords(ByVal where As String)

      If where Is Nothing OrElse where.Trim() = "" Then
        Return
      End If
      Dim whereFilter As New SqlFilter(where)
      CustomerContactTable.Instance.DeleteRecordList(whereFilter)

    End Sub

    ''' <summary>
    ''' Follows the same blank-where rule as GetRecords and returns the whole export as the single
    ''' string produced by ExportRecordData.
    ''' </summary>
    Public Shared Function [Export](ByVal where As String) As String

      Dim whereFilter As SqlFilter
      If where Is Nothing OrElse where.Trim() = "" Then
        whereFilter = Nothing
      Else
        whereFilter = New SqlFilter(where)
      End If

      Return CustomerContactTable.Instance.ExportRecordData(whereFilter)

    End Function
#End Region

  End Class

End Namespace
