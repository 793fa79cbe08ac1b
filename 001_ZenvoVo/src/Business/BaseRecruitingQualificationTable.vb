Option Strict On

#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System
Imports System.Collections

Imports ZenvoVo.Business
Imports ZenvoVo.Data



#End Region

Namespace Business
#Region "BaseRecruitingQualificationTable"

    
    
    ''' <summary>
    ''' The generated superclass for the <see cref="RecruitingQualificationTable"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
    ''' use <see cref="RecruitingQualificationTable.Instance"></see>.
    ''' </remarks>
    ''' <seealso cref="RecruitingQualificationTable"></seealso>

    <Serializable()> _
    Public Class BaseRecruitingQualificationTable
        Inherits BaseClasses.Data.PrimaryKeyTable


        ''' <summary>
        ''' Instance field initializers run just after MyBase.New, so this string is set before the
        ''' constructor calls Initialize. Code running inside the base constructor would still see
        ''' Nothing here.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = RecruitingQualificationDefinition.GetXMLString()

#Region "Constructor"

        ''' <summary>
        ''' Protected, so instances come through the derived RecruitingQualificationTable. Each
        ''' instance builds its table metadata here.
        ''' </summary>
        Protected Sub New()
            MyBase.New()
            ' Initialize is overridable and runs from this constructor. An override in a derived
            ' class runs before that class's own field initializers, so it must not rely on them.
            Initialize()
        End Sub

        ''' <summary>
        ''' Initializes the table's meta data.
        ''' </summary>

        Protected Overridable Sub Initialize()

            Dim xmlTableDef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

            ' Specify table level meta data.

            TableDefinition = New TableDefinition()
            ' Class names are qualified with the App_Code assembly name. Renaming the namespace or
            ' the classes means updating these strings, which the compiler does not check.
            TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingQualificationTable")

            ' Fills the new TableDefinition from the XML. This must run before any column property
            ' below indexes into ColumnList.
            xmlTableDef.InitializeTableDefinition(TableDefinition)
            
            ConnectionName = xmlTableDef.GetConnectionName()
            RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingQualificationRecord")
            ApplicationName = "App_Code"

            ' The adapter gets the same connection name as the table. Its metadata is copied into
            ' the table definition only after it is created and configured.
            DataAdapter = New RecruitingQualificationSqlTable()
            DirectCast(DataAdapter, ZenvoVo.Data.RecruitingQualificationSqlTable).ConnectionName = ConnectionName
            TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData


        End Sub

#End Region

#Region "Public Properties"

        Public ReadOnly Property QualificationCodeColumn() As BaseClasses.Data.StringColumn
            Get
                ' Columns are read by position: 0 is the code, 1 the name and 2 the notes. The
                ' order must match the definition XML, or DirectCast throws InvalidCastException
                ' when the column type differs.
                Return DirectCast(TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ''' <summary>
        ''' Returns the unique name of the column.
        ''' </summary>

        Public Shared ReadOnly Property QualificationCodeName() As String
            Get
                ' Shared, so it reads the column through RecruitingQualificationTable.Instance
                ' rather than Me.
                Return DirectCast(RecruitingQualificationTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        Public ReadOnly Property QualificationNameColumn() As BaseClasses.Data.StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ''' <summary>
        ''' Returns the unique name of the column.
        ''' </summary>

        Public Shared ReadOnly Property QualificationNameName() As String
            Get
                Return DirectCast(RecruitingQualificationTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        Public ReadOnly Property NotesColumn() As BaseClasses.Data.ClobColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(2), BaseClasses.Data.ClobColumn)
            End Get
        End Property

        ''' <summary>
        ''' Returns the unique name of the column.
        ''' </summary>

        Public Shared ReadOnly Property NotesName() As String
            Get
                Return DirectCast(RecruitingQualificationTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

#End Region

#Region "Public Methods"

        ''' <summary>
        ''' Returns a typed record object.
        ''' </summary>
        ''' <seealso cref="GetRecord(string, bool)"></seealso>
        ''' <seealso cref="GetRecordData(BaseClasses.Data.KeyValue, bool)"></seealso>

        Public Overloads Function GetRecord( ByVal id As String, ByVal bMutable As Boolean) As RecruitingQualificationRecord

            Return CType(GetRecordData(id, bMutable), RecruitingQualificationRecord)

        End Function

        ''' <summary>
        ''' Returns a typed record object.
        ''' </summary>
        ''' <seealso cref="GetRecord(string, bool)"></seealso>
        ''' <seealso cref="GetRecordData(BaseClasses.Data.KeyValue, bool)"></seealso>

        Public Overloads Function GetRecord( ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As RecruitingQualificationRecord
            
            Return CType(GetRecordData(id, bMutable), RecruitingQualificationRecord)

        End Function

        ''' <summary>
        ''' Creates a new record and marks for insertion into the database.  Need to call Save to
        ''' actually save to the database.
        ''' </summary>

        Public Function NewRecord( ByVal QualificationCodeValue As String,  ByVal QualificationNameValue As String,  ByVal NotesValue As String) As BaseClasses.Data.KeyValue

            Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
            rec.SetString(QualificationCodeValue, QualificationCodeColumn)
            rec.SetString(QualificationNameValue, QualificationNameColumn)
            rec.SetString(NotesValue, NotesColumn)
            rec.Create()

            Return rec.GetID()
        End Function

        ''' <summary>
        ''' Return an array of typed RecruitingQualificationRecord objects.  The objects can have been
        ''' loaded with different sets of columns, so check the column list before accessing
        ''' the values in case they are not available.
        ''' </summary>

        Public Overloads Shared Function GetRecords(ByVal where As String) As RecruitingQualificationRecord()
            ' Takes the first page at MAX_BATCH_SIZE with no ordering, so the result holds at most
            ' that many records.
            Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        ''' <summary>
        ''' Return an array of typed RecruitingQualificationRecord objects.  The objects can have been
        ''' loaded with different sets of columns, so check the column list when the values
        ''' are accessed in case they are not available.  The records will
        ''' be sorted by the column list passed in.
        ''' </summary>

        Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As RecruitingQualificationRecord()
            Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        ''' <summary>
        ''' Return an array of typed RecruitingQualificationRecord objects.  The objects can have been
        ''' loaded with different sets of columns, so check the column list when the values
        ''' are accessed in case they are not available.  The records will
        ''' be sorted by the column list passed in.
        ''' </summary>

        Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, _
          ByVal pageIndex As Integer, ByVal pageSize As Integer) As RecruitingQualificationRecord()

            Dim whereFilter As SqlFilter = Nothing
            ' A Nothing, empty or whitespace-only where leaves the filter as Nothing, so no
            ' condition is applied.
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            ' The where text goes to SqlFilter as given. It is not parsed or escaped here.
            Dim recList As ArrayList = RecruitingQualificationTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
            ' Type.GetType with a name lacking an assembly looks only in the calling assembly and
            ' mscorlib. If the record class lives elsewhere, it returns Nothing and ToArray
            ' throws.
            Return DirectCast(recList.ToArray(Type.GetType("ZenvoVo.Business.RecruitingQualificationRecord")), RecruitingQualificationRecord())
        End Function

        ''' <summary>
        ''' Gets the number of records returned given some conditions.
        ''' </summary>

        Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
            
            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If
            ' Counts using the same empty-where rule as GetRecords, with no ordering.
            Return RecruitingQualificationTable.Instance.GetRecordListCount(whereFilter, Nothing)
        End Function

        ''' <summary>
        ''' Returns the first record that match the given filters.  If a record was not
        ''' found returns null.
        ''' </summary>

        Public Overloads Shared Function GetRecord(ByVal where As String) As ZenvoVo.Business.RecruitingQualificationRecord
            ' A typed local is passed because a bare Nothing also converts to Boolean and could
            ' bind to the GetRecord(String, Boolean) overload.
            Dim orderBy As SqlBuilderSortOrder = Nothing
            Return GetRecord(where, orderBy)
        End Function

        ''' <summary>
        ''' Returns the first record that match the given filters.  If a record was not
        ''' found returns null.  The filter is sorted using the given column list.
        ''' </summary>

        Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder ) As ZenvoVo.Business.RecruitingQualificationRecord
            
            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If
            ' Fetches only the first page at MIN_BATCH_SIZE. With no orderBy, which matching row
            ' comes first is left to the database.
            Dim recList As ArrayList = RecruitingQualificationTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
            Dim rec As RecruitingQualificationRecord = Nothing
            ' An empty result returns Nothing rather than throwing.
            If recList.Count > 0 Then
                rec = CType(recList(0), RecruitingQualificationRecord)
            End If

            Return rec
        End Function

        ''' <summary>
        ''' Returns a DataTable of the records that match the given filter.
        ''' </summary>
        Public Overloads Shared Function GetDataTable(ByVal where As String) As DataTable
            
            ' Uses GetRecords, so the table is limited to the same first batch of MAX_BATCH_SIZE
            ' records.
            Return RecruitingQualificationTable.Instance.CreateDataTable(GetRecords(where), Nothing)
        End Function

        ''' <summary>
        ''' Returns a DataTable of the records that match the given filter, sorted by the given order.
        ''' </summary>
        Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
            
            Return RecruitingQualificationTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
        End Function

        ''' <summary>
        ''' Returns a DataTable with one page of the records that match the given filter, sorted by the given order.
        ''' </summary>
        Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
           
            Return RecruitingQualificationTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
        End Function

        ''' <summary>
        ''' Deletes records from the database that satisfy a given condition.  BE VERY CAREFUL WITH THIS METHOD.
        ''' </summary>

        Public Overloads Shared Sub DeleteRecords(ByVal where As String) 

            ' Unlike the other methods, an empty or whitespace where returns without deleting, so
            ' a missing condition never deletes every row.
            If where Is Nothing OrElse where.Trim = "" Then
                Return
            End If

            Dim whereFilter As New SqlFilter(where)

            RecruitingQualificationTable.Instance.DeleteRecordList(whereFilter)
        End Sub

        ''' <summary>
        ''' Export records to CSV given some conditions.
        ''' </summary>

        Public Overloads Shared Function Export(ByVal where As String) As String
            
            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If
            ' An empty where passes no filter, so the export is not restricted by any condition.
            Return RecruitingQualificationTable.Instance.ExportRecordData(whereFilter)
        End Function

#End Region


    End Class

#End Region
End Namespace
