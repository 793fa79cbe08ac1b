' Wraps a primary-key table over project rows. Initialize builds the column layout from the XML
' text of ProjectDefinition and connects a ProjectSqlTable adapter to the same connection. The
' typed properties then read columns from that layout by fixed position. The shared helpers turn a
' where string into an SqlFilter, or into no filter when the string is blank. They pass it to the
' shared ProjectTable.Instance for listing, counting, single-record lookup, DataTable building,
' export and deletion. Instance members such as NewRecord and the column properties act on
' whichever table object they are called on.
Imports System.Data
Imports SeldeTia.Business
Imports SeldeTia.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

    <Serializable()> _
    Public Class BaseProjectTable
        Inherits BaseClasses.Data.PrimaryKeyTable

        ''' <summary>
        ''' Field initializers run before the constructor body, so this text is already loaded when
        ''' New calls Initialize.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = ProjectDefinition.GetXMLString()

        ''' <summary>
        ''' Because this constructor is Protected, callers get a table through a derived type such
        ''' as ProjectTable. Initialize is overridable and is called from here, so an override in a
        ''' derived class runs before that class's own constructor body and cannot rely on fields
        ''' that body sets.
        ''' </summary>
        Protected Sub New()
            Initialize()
        End Sub

        ''' <summary>
        ''' The order of steps matters. The TableDefinition object must exist and carry its class
        ''' name before InitializeTableDefinition fills it. The connection name must be read from
        ''' the definition before it is copied to the adapter. AdapterMetaData can only be read
        ''' after DataAdapter is assigned, otherwise the last line would dereference Nothing.
        ''' </summary>
        Protected Overridable Sub Initialize()
            Dim definition As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
            TableDefinition = New BaseClasses.Data.TableDefinition()
            TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.ProjectTable")
            definition.InitializeTableDefinition(TableDefinition)
            MyBase.ConnectionName = definition.GetConnectionName()
            MyBase.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.ProjectRecord")
            MyBase.ApplicationName = "App_Code"
            MyBase.DataAdapter = New ProjectSqlTable()
            ' The cast assumes ProjectSqlTable derives from MicrosoftDynamicSQLAdapter; if it does
            ' not, CType throws InvalidCastException during construction. Copying the connection
            ' name gives the adapter and the table the same connection.
            CType(MyBase.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = MyBase.ConnectionName
            MyBase.TableDefinition.AdapterMetaData = MyBase.DataAdapter.AdapterMetaData
        End Sub

        ''' <summary>
        ''' Each column property indexes ColumnList by a fixed position, 0 through 9, so the column
        ''' order in the XML definition must match. For example, if the definition put a date column
        ''' at position 0, this CType would throw InvalidCastException.
        ''' </summary>
        Public ReadOnly Property DocumentNoColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ''' <summary>
        ''' The shared Name properties read from ProjectTable.Instance rather than Me, so they
        ''' return the unique name known to the shared table even when called from another table
        ''' object.
        ''' </summary>
        Public Shared ReadOnly Property DocumentNoName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(0).UniqueName
            End Get
        End Property

        Public ReadOnly Property ProjectCodeColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ProjectCodeName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(1).UniqueName
            End Get
        End Property

        Public ReadOnly Property ProjectTitleColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ProjectTitleName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(2).UniqueName
            End Get
        End Property

        Public ReadOnly Property ProjectManagerColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ProjectManagerName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(3).UniqueName
            End Get
        End Property

        Public ReadOnly Property ProjectAssistantColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ProjectAssistantName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(4).UniqueName
            End Get
        End Property

        Public ReadOnly Property DepartmentNoColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(5), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property DepartmentNoName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(5).UniqueName
            End Get
        End Property

        Public ReadOnly Property ProductCodeColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(6), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ProductCodeName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(6).UniqueName
            End Get
        End Property

        Public ReadOnly Property CustomerCodeColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(7), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property CustomerCodeName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(7).UniqueName
            End Get
        End Property

        Public ReadOnly Property StartDateColumn() As BaseClasses.Data.DateColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(8), BaseClasses.Data.DateColumn)
            End Get
        End Property

        Public Shared ReadOnly Property StartDateName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(8).UniqueName
            End Get
        End Property

        Public ReadOnly Property EndDateColumn() As BaseClasses.Data.DateColumn
            Get
                Return CType(Me.TableDefinition.ColumnList(9), BaseClasses.Data.DateColumn)
            End Get
        End Property

        Public Shared ReadOnly Property EndDateName() As String
            Get
                Return ProjectTable.Instance.TableDefinition.ColumnList(9).UniqueName
            End Get
        End Property

        ''' <summary>
        ''' Both GetRecord instance overloads pass the key and bMutable straight to GetRecordData
        ''' and cast the result, so any record other than a ProjectRecord raises
        ''' InvalidCastException.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProjectRecord
            Return CType(MyBase.GetRecordData(id, bMutable), ProjectRecord)
        End Function

        Public Overloads Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As ProjectRecord
            Return CType(MyBase.GetRecordData(id, bMutable), ProjectRecord)
        End Function

        ''' <summary>
        ''' Every value, including the two dates, is supplied as text and set through SetString on
        ''' its column. The record is then created, and the key returned is what GetID reports after
        ''' Create.
        ''' </summary>
        Public Function NewRecord(ByVal DocumentNoValue As String, ByVal ProjectCodeValue As String, ByVal ProjectTitleValue As String, ByVal ProjectManagerValue As String, ByVal ProjectAssistantValue As String, ByVal DepartmentNoValue As String, ByVal ProductCodeValue As String, ByVal CustomerCodeValue As String, ByVal StartDateValue As String, ByVal EndDateValue As String) As BaseClasses.Data.KeyValue
            Dim newRec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)

            newRec.SetString(DocumentNoValue, DocumentNoColumn)
            newRec.SetString(ProjectCodeValue, ProjectCodeColumn)
            newRec.SetString(ProjectTitleValue, ProjectTitleColumn)
            newRec.SetString(ProjectManagerValue, ProjectManagerColumn)
            newRec.SetString(ProjectAssistantValue, ProjectAssistantColumn)
            newRec.SetString(DepartmentNoValue, DepartmentNoColumn)
            newRec.SetString(ProductCodeValue, ProductCodeColumn)
            newRec.SetString(CustomerCodeValue, CustomerCodeColumn)
            newRec.SetString(StartDateValue, StartDateColumn)
            newRec.SetString(EndDateValue, EndDateColumn)
            newRec.Create()
            Return newRec.GetID()

        End Function

        ''' <summary>
        ''' The one- and two-argument forms fill in MIN_PAGE_NUMBER and MAX_BATCH_SIZE, so they
        ''' request the first page at the largest batch size the base table defines.
        ''' </summary>
        Public Shared Function GetRecords(ByVal where As String) As ProjectRecord()
            Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ProjectRecord()
            Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProjectRecord()

            Dim whereFilter As SqlFilter = Nothing
            ' A where of Nothing, "" or only spaces such as "   " trims to "" and leaves
            ' whereFilter as Nothing. Any other text is passed to SqlFilter unchanged.
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            Dim recList As ArrayList = ProjectTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
            ' ArrayList.ToArray with a Type builds an array of that element type, which is what
            ' lets the result be cast to ProjectRecord(); every item in the list must be a
            ' ProjectRecord.
            Return CType(recList.ToArray(Global.System.Type.GetType("SeldeTia.Business.ProjectRecord")), ProjectRecord())
        End Function

        Public Shared Function GetRecordCount(ByVal where As String) As Long
            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            ' This uses the same blank-where rule as GetRecords, so GetRecordCount(x) counts under
            ' the filter that GetRecords(x) lists with.
            Return ProjectTable.Instance.GetRecordListCount(whereFilter, Nothing)
        End Function

        Public Shared Overloads Function GetRecord(ByVal where As String) As ProjectRecord
            Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
            ' Passing orderBy as a typed variable rather than a bare Nothing selects the String
            ' and SqlBuilderSortOrder overload, not the instance overload whose second parameter
            ' is Boolean.
            Return GetRecord(where, orderBy)
        End Function

        ''' <summary>
        ''' This requests only MIN_BATCH_SIZE rows of the first page and returns the first of them,
        ''' or Nothing when the list is empty. When several rows match, orderBy decides which one
        ''' comes first.
        ''' </summary>
        Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ProjectRecord

            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            Dim recList As ArrayList = ProjectTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
            Dim rec As ProjectRecord = Nothing
            If recList.Count > 0 Then
                rec = CType(recList(0), ProjectRecord)
            End If

            Return rec

        End Function

        ''' <summary>
        ''' The DataTable forms reuse GetRecords, so they follow the same paging defaults and
        ''' blank-where rule. CreateDataTable receives Nothing as its second argument.
        ''' </summary>
        Public Shared Function GetDataTable(ByVal where As String) As DataTable
            Return ProjectTable.Instance.CreateDataTable(GetRecords(where), Nothing)
        End Function

        Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
            Return ProjectTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
        End Function

        Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
            Return ProjectTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
        End Function

        Public Shared Sub DeleteRecords(ByVal where As String)

            ' A where that is Nothing or blank returns at once, so an empty condition never
            ' reaches DeleteRecordList.
            If where Is Nothing OrElse where.Trim = "" Then
                Exit Sub
            End If

            ProjectTable.Instance.DeleteRecordList(New SqlFilter(where))

        End Sub

        ''' <summary>
        ''' Unlike DeleteRecords, a blank where is not rejected here: ExportRecordData is called
        ''' with a Nothing filter and its result is returned as a String.
        ''' </summary>
        Public Shared Function Export(ByVal where As String) As String
            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            Return ProjectTable.Instance.ExportRecordData(whereFilter)
        End Function

    End Class
End Namespace
