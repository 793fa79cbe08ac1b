' Maps a product tree table onto typed columns and record operations, built on the PrimaryKeyTable
' base. Construction runs Initialize, which builds the table definition from an XML string, names
' the table and record classes, and attaches a SQL data adapter that uses the definition's
' connection name. Instance column properties read the column list by fixed position. The shared
' name properties and the shared find, count, export and delete helpers go through the
' ProductTreeTable singleton instance. Each shared helper turns a where string into a SqlFilter,
' or into Nothing when the string is null or blank.
Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

    <Serializable()> _
    Public Class BaseProductTreeTable
        Inherits PrimaryKeyTable

#Region "Member Variables"
        ''' <summary>
        ''' The XML definition text, read at field initialization, which runs before the constructor
        ''' body calls Initialize.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = ProductTreeDefinition.GetXMLString()
#End Region

#Region "Constructors"
        ''' <summary>
        ''' Protected, so instances come only from derived classes. Initialize must run here before
        ''' any column property is used, because they all index into the table definition it builds.
        ''' </summary>
        Protected Sub New()
            Initialize()
        End Sub
#End Region

#Region "Public Static Initialize Methods"
        ''' <summary>
        ''' Order matters: the definition is filled from XML before its connection name is read and
        ''' handed to the adapter, and the adapter must exist before its metadata is copied onto the
        ''' definition. An override that skips the base call leaves TableDefinition and DataAdapter
        ''' unset.
        ''' </summary>
        Protected Overridable Sub Initialize()
            Dim xmlTD As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
            MyBase.TableDefinition = New TableDefinition()
            MyBase.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.ProductTreeTable")
            xmlTD.InitializeTableDefinition(MyBase.TableDefinition)
            MyBase.ConnectionName = xmlTD.GetConnectionName()
            MyBase.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductTreeRecord")
            MyBase.ApplicationName = "App_Code"

            MyBase.DataAdapter = New GalveTor.Data.ProductTreeSqlTable()
            ' The cast assumes the adapter derives from MicrosoftDynamicSQLAdapter, and it throws
            ' InvalidCastException otherwise.
            CType(MyBase.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = MyBase.ConnectionName
            MyBase.TableDefinition.AdapterMetaData = MyBase.DataAdapter.AdapterMetaData
        End Sub
#End Region


#Region "Public Properties"

        ''' <summary>
        ''' Column positions 0 to 5 must match the order in which the XML definition lists its
        ''' columns. If that order changes without updating these indexes, a property returns the
        ''' wrong column or fails the cast.
        ''' </summary>
        Public ReadOnly Property ID0Column() As NumberColumn
            Get
                Return CType(MyBase.TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ''' <summary>
        ''' Shared, so it reads from the singleton instance rather than from this object.
        ''' </summary>
        Public Shared ReadOnly Property ID0Name() As String
            Get
                Return ProductTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
            End Get
        End Property

        Public ReadOnly Property PARENT_IDColumn() As NumberColumn
            Get
                Return CType(MyBase.TableDefinition.ColumnList(1), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property PARENT_IDName() As String
            Get
                Return ProductTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
            End Get
        End Property

        Public ReadOnly Property CategoryColumn() As StringColumn
            Get
                Return CType(MyBase.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property CategoryName() As String
            Get
                Return ProductTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
            End Get
        End Property

        Public ReadOnly Property OwnerColumn() As StringColumn
            Get
                Return CType(MyBase.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property OwnerName() As String
            Get
                Return ProductTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
            End Get
        End Property

        Public ReadOnly Property CreatedColumn() As DateColumn
            Get
                Return CType(MyBase.TableDefinition.ColumnList(4), BaseClasses.Data.DateColumn)
            End Get
        End Property

        Public Shared ReadOnly Property CreatedName() As String
            Get
                Return ProductTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
            End Get
        End Property

        Public ReadOnly Property NoteColumn() As ClobColumn
            Get
                Return CType(MyBase.TableDefinition.ColumnList(5), BaseClasses.Data.ClobColumn)
            End Get
        End Property

        Public Shared ReadOnly Property NoteName() As String
            Get
                Return ProductTreeTable.Instance.TableDefinition.ColumnList(5).UniqueName
            End Get
        End Property

#End Region

#Region "Shared Get Methods"
        ''' <summary>
        ''' Both overloads defer to GetRecordData, passing bMutable through to ask for an editable
        ''' or a read-only record.
        ''' </summary>
        Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductTreeRecord
            Return CType(MyBase.GetRecordData(id, bMutable), ProductTreeRecord)
        End Function

        Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductTreeRecord
            Return CType(MyBase.GetRecordData(id, bMutable), ProductTreeRecord)
        End Function

        ''' <summary>
        ''' Every value arrives as a string, including CreatedValue for the date column, and is
        ''' handed to SetString along with its target column. No value is taken for column 0. GetID
        ''' is called only after Create has run on the new record.
        ''' </summary>
        Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As BaseClasses.Data.KeyValue
            Dim newRec As IPrimaryKeyRecord
            newRec = CType(CreateRecord(), IPrimaryKeyRecord)

            newRec.SetString(PARENT_IDValue, PARENT_IDColumn)
            newRec.SetString(CategoryValue, CategoryColumn)
            newRec.SetString(OwnerValue, OwnerColumn)
            newRec.SetString(CreatedValue, CreatedColumn)
            newRec.SetString(NoteValue, NoteColumn)
            newRec.Create()

            Return newRec.GetID()
        End Function
#End Region

#Region "Shared Find Methods"

        ''' <summary>
        ''' The short overloads fill in MIN_PAGE_NUMBER and MAX_BATCH_SIZE, so they return only the
        ''' first page, capped at the maximum batch size.
        ''' </summary>
        Public Shared Function GetRecords(ByVal where As String) As ProductTreeRecord()
            Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductTreeRecord()
            Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        ''' <summary>
        ''' A null or whitespace-only where leaves the filter as Nothing, and Nothing is then passed
        ''' to GetRecordList. For example, "  " trims to empty, so no SqlFilter is built.
        ''' </summary>
        Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductTreeRecord()

            Dim whereFilter As SqlFilter = Nothing
            If Not where Is Nothing AndAlso where.Trim <> String.Empty Then
                whereFilter = New SqlFilter(where)
            End If

            Dim arList As ArrayList = ProductTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
            ' The ArrayList becomes a typed array by resolving the record type from its
            ' assembly-qualified name. If Type.GetType cannot resolve that name, it returns
            ' Nothing and ToArray throws ArgumentNullException.
            Return CType(arList.ToArray(Type.GetType("GalveTor.Business.ProductTreeRecord, GalveTor")), ProductTreeRecord())
        End Function

        ''' <summary>
        ''' Uses the same filter rules as GetRecords but takes no page index or size, so the count
        ''' can exceed the length of a single GetRecords page.
        ''' </summary>
        Public Shared Function GetRecordCount(ByVal where As String) As Long

            Dim whereFilter As SqlFilter = Nothing
            If Not where Is Nothing AndAlso where.Trim <> String.Empty Then
                whereFilter = New SqlFilter(where)
            End If

            ' Call GetRecordListCount
            Return ProductTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)
        End Function

        Public Shared Function GetRecord(ByVal where As String) As ProductTreeRecord
            Dim orderBy As SqlBuilderSortOrder = Nothing
            Return GetRecord(where, orderBy)
        End Function

        ''' <summary>
        ''' Fetches only the first page at MIN_BATCH_SIZE and returns its first element, or Nothing
        ''' when no row matches. When orderBy is Nothing, the data source decides which row comes
        ''' first.
        ''' </summary>
        Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductTreeRecord
            Dim whereFilter As SqlFilter = Nothing
            If Not where Is Nothing AndAlso where.Trim <> String.Empty Then
                whereFilter = New SqlFilter(where)
            End If

            Dim arList As ArrayList = ProductTreeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

            Dim record As ProductTreeRecord = Nothing
            If arList.Count > 0 Then
                record = CType(arList(0), ProductTreeRecord)
            End If

            Return record
        End Function


        ''' <summary>
        ''' Each overload gets its records from the matching GetRecords overload before converting
        ''' them, so the same paging limits apply.
        ''' </summary>
        Public Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable


            Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)
        End Function
        Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As System.Data.DataTable


            Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
        End Function
        Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable


            Return ProductTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
        End Function

        ''' <summary>
        ''' A null or blank condition returns before any filter is built, so an empty filter never
        ''' reaches DeleteRecordList.
        ''' </summary>
        Public Shared Sub DeleteRecords(ByVal where As String)

            If where Is Nothing OrElse where.Trim = String.Empty Then
                Return
            End If

            Dim whereFilter As New SqlFilter(where)

            ProductTreeTable.Instance.DeleteRecordList(whereFilter)

        End Sub

        ''' <summary>
        ''' Unlike DeleteRecords, this method accepts a null or blank where and passes it on as a
        ''' Nothing filter.
        ''' </summary>
        Public Shared Function Export(ByVal where As String) As String

            Dim whereFilter As SqlFilter = Nothing
            If Not where Is Nothing AndAlso where.Trim <> String.Empty Then
                whereFilter = New SqlFilter(where)
            End If

            Return ProductTreeTable.Instance.ExportRecordData(whereFilter)
        End Function
#End Region
    End Class
End Namespace
