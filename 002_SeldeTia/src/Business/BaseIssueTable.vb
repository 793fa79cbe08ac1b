' Gives typed access to the Issue table: construction builds a table definition from an XML
' string, then attaches a SQL data adapter that shares its connection name, and sixteen properties
' expose the columns by position. Instance helpers fetch a record by key or insert one from string
' values. Shared helpers turn an optional text filter into a SqlFilter and pass it to
' IssueTable.Instance for record lists, counts, single records, DataTables, deletes and exports.
' The column properties depend on Initialize having filled the definition and on the column order
' it produces staying fixed.
Option Strict On
Imports System
Imports System.Collections
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Business


''' <summary>
''' The generated superclass for the <see cref="IssueTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="IssueTable"></see> class.
''' </remarks>
''' <seealso cref="IssueTable"></seealso>

<Serializable()> _
Public Class BaseIssueTable
    Inherits BaseClasses.Data.PrimaryKeyTable

    ''' <summary>
    ''' Shadows hides any same-named base member. The field initializer runs before the constructor
    ''' body, so the XML is already present when New calls Initialize.
    ''' </summary>
    Private Shadows ReadOnly TableDefinitionString As String = IssueDefinition.GetXmlString()


    ''' <summary>
    ''' Protected, so only subclasses such as IssueTable can construct the table; the definition,
    ''' connection and adapter are all in place once this returns.
    ''' </summary>
    Protected Sub New()

        Me.Initialize()
    End Sub


    ''' <summary>
    ''' The order matters: the definition object and its TableClassName exist before the XML fills
    ''' it, the connection name is read from that XML, and the adapter is created before its
    ''' metadata is copied back into the definition.
    ''' </summary>
    Protected Overridable Shadows Sub Initialize()
        Dim xtd As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = New BaseClasses.Data.TableDefinition()
        ' CreateQualifiedName puts the type name first, giving "SeldeTia.Business.IssueTable,
        ' App_Code".
        Me.TableDefinition.TableClassName = Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.IssueTable")
        xtd.InitializeTableDefinition(Me.TableDefinition)

        ' The same connection name is handed to the adapter below, so the table and adapter point
        ' at one connection.
        Me.ConnectionName = xtd.GetConnectionName()

        Me.RecordClassName = Reflection.Assembly.CreateQualifiedName("App_Code", "SeldeTia.Business.IssueRecord")

        Me.ApplicationName = "App_Code"


        Me.DataAdapter = New SeldeTia.Data.IssueSqlTable()

        ' If IssueSqlTable does not derive from MicrosoftDynamicSQLAdapter, this CType throws
        ' InvalidCastException at construction.
        CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
        ' This runs last because it reads metadata from the adapter created just above.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub


    '	The column definition(s) for this table definition
    Public ReadOnly Property IssueIDColumn() As BaseClasses.Data.NumberColumn
        Get
            ' Columns are found by index, not by name. If the XML column order changes, this
            ' returns a different column, or the cast throws when the type differs. For example,
            ' index 4 must be a ClobColumn.
            Return CType(TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
        End Get
    End Property
    ''' <summary>
    ''' The shared name properties read IssueTable.Instance rather than Me, so callers can get a
    ''' column's UniqueName without holding a table object.
    ''' </summary>
    Public Shared ReadOnly Property IssueIDName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property
    Public ReadOnly Property CustomerCodeColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CustomerCodeName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property
    Public ReadOnly Property IssueTitleColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property IssueTitleName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property
    Public ReadOnly Property IssueDateColumn() As BaseClasses.Data.DateColumn
        Get
            Return CType(TableDefinition.ColumnList(3), BaseClasses.Data.DateColumn)
        End Get
    End Property
    Public Shared ReadOnly Property IssueDateName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property
    Public ReadOnly Property ProblemColumn() As BaseClasses.Data.ClobColumn
        Get
            Return CType(TableDefinition.ColumnList(4), BaseClasses.Data.ClobColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ProblemName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property
    Public ReadOnly Property CustomerContactColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(5), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CustomerContactName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property
    Public ReadOnly Property SupportRepresentativeColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(6), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property SupportRepresentativeName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property
    Public ReadOnly Property CategoryIDColumn() As BaseClasses.Data.NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(7), BaseClasses.Data.NumberColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CategoryIDName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property
    Public ReadOnly Property ProductCodeColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(8), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ProductCodeName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(8).UniqueName
        End Get
    End Property
    Public ReadOnly Property SerialNoColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(9), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property SerialNoName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(9).UniqueName
        End Get
    End Property
    Public ReadOnly Property ProjectDocNoColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(10), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ProjectDocNoName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(10).UniqueName
        End Get
    End Property
    Public ReadOnly Property ResolutionColumn() As BaseClasses.Data.ClobColumn
        Get
            Return CType(TableDefinition.ColumnList(11), BaseClasses.Data.ClobColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ResolutionName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(11).UniqueName
        End Get
    End Property
    Public ReadOnly Property CloseDateColumn() As BaseClasses.Data.DateColumn
        Get
            Return CType(TableDefinition.ColumnList(12), BaseClasses.Data.DateColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CloseDateName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(12).UniqueName
        End Get
    End Property
    Public ReadOnly Property SatisfactionColumn() As BaseClasses.Data.NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(13), BaseClasses.Data.NumberColumn)
        End Get
    End Property
    Public Shared ReadOnly Property SatisfactionName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(13).UniqueName
        End Get
    End Property
    Public ReadOnly Property SeverityColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(14), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property SeverityName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(14).UniqueName
        End Get
    End Property
    Public ReadOnly Property StatusColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(TableDefinition.ColumnList(15), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property StatusName() As String
        Get
            Return IssueTable.Instance.TableDefinition.ColumnList(15).UniqueName
        End Get
    End Property

#Region "Helper Methods"
    ''' <summary>
    ''' Looks up by string key and casts the generic record to IssueRecord; bMutable is passed
    ''' straight through.
    ''' </summary>
    Public Shadows Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As IssueRecord
        Return CType(Me.GetRecordData(id, bMutable), IssueRecord)
    End Function

    ''' <summary>
    ''' Same as the string overload, but the key is already a KeyValue.
    ''' </summary>
    Public Shadows Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As IssueRecord
        Return CType(Me.GetRecordData(id, bMutable), IssueRecord)
    End Function


    ''' <summary>
    ''' IssueID is not set here; the key comes from GetID after Create. Date and number columns also
    ''' take strings, so any conversion is left to SetString for each column.
    ''' </summary>
    Public Function NewRecord(ByVal CustomerCodeValue As String, ByVal IssueTitleValue As String, ByVal IssueDateValue As String, ByVal ProblemValue As String, ByVal CustomerContactValue As String, ByVal SupportRepresentativeValue As String, ByVal CategoryIDValue As String, ByVal ProductCodeValue As String, ByVal SerialNoValue As String, ByVal ProjectDocNoValue As String, ByVal ResolutionValue As String, ByVal CloseDateValue As String, ByVal SatisfactionValue As String, ByVal SeverityValue As String, ByVal StatusValue As String) As BaseClasses.Data.KeyValue
        Dim newRec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)

        newRec.SetString(CustomerCodeValue, Me.CustomerCodeColumn)
        newRec.SetString(IssueTitleValue, Me.IssueTitleColumn)
        newRec.SetString(IssueDateValue, Me.IssueDateColumn)
        newRec.SetString(ProblemValue, Me.ProblemColumn)
        newRec.SetString(CustomerContactValue, Me.CustomerContactColumn)
        newRec.SetString(SupportRepresentativeValue, Me.SupportRepresentativeColumn)
        newRec.SetString(CategoryIDValue, Me.CategoryIDColumn)
        newRec.SetString(ProductCodeValue, Me.ProductCodeColumn)
        newRec.SetString(SerialNoValue, Me.SerialNoColumn)
        newRec.SetString(ProjectDocNoValue, Me.ProjectDocNoColumn)
        newRec.SetString(ResolutionValue, Me.ResolutionColumn)
        newRec.SetString(CloseDateValue, Me.CloseDateColumn)
        newRec.SetString(SatisfactionValue, Me.SatisfactionColumn)
        newRec.SetString(SeverityValue, Me.SeverityColumn)
        newRec.SetString(StatusValue, Me.StatusColumn)

        ' Create is called only after every field has been set, so the record is written with all
        ' fifteen values at once.
        newRec.Create()
        Return newRec.GetID()
    End Function

#Region "Shared Convenience Methods"

    Public Shared Function GetRecords(ByVal where As String) As IssueRecord()
        ' Has no sort order and uses the library's minimum page number and maximum batch size.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As IssueRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As IssueRecord()
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        ' A null, empty or whitespace-only filter leaves whereClause as Nothing, so no condition
        ' is applied. For example, "   " trims to "" and selects all records.
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If

        Dim recList As ArrayList = IssueTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)
        ' ToArray with an element type returns an IssueRecord array, so the CType succeeds; a
        ' plain Object array would fail the cast. Type.GetType resolves this unqualified name only
        ' in the calling assembly or mscorlib.
        Return CType(recList.ToArray(Type.GetType("SeldeTia.Business.IssueRecord")), SeldeTia.Business.IssueRecord())
    End Function

    ''' <summary>
    ''' Counts every record that matches the filter. Paging does not apply, and the sort order is
    ''' Nothing.
    ''' </summary>
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If
        ' Returns a Long count of the records that match.
        Return IssueTable.Instance.GetRecordListCount(whereClause, Nothing)
    End Function

    
    ''' <summary>
    ''' The typed local makes overload resolution pick the sort-order overload rather than the
    ''' instance GetRecord(String, Boolean).
    ''' </summary>
    Public Shared Shadows Function GetRecord(ByVal where As String) As IssueRecord
        Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

    Public Shared Shadows Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As IssueRecord
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If

        ' Asks for one page of MIN_BATCH_SIZE starting at MIN_PAGE_NUMBER and keeps only the first
        ' row. It returns Nothing when no record matches.
        Dim recList As ArrayList = IssueTable.Instance.GetRecordList(whereClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim rec As IssueRecord = Nothing
        If recList.Count > 0 Then
            rec = CType(recList(0), IssueRecord)
        End If
        Return rec
    End Function
    ''' <summary>
    ''' Loads IssueRecord objects through GetRecords, then converts them, so a blank filter converts
    ''' the whole table up to MAX_BATCH_SIZE rows.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable
        Return IssueTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    ''' <summary>
    ''' Same conversion, with the rows in the given sort order.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As System.Data.DataTable
        Return IssueTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    ''' <summary>
    ''' Converts just the requested page of records.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex as Integer, ByVal pageSize as Integer) As System.Data.DataTable
        Return IssueTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    ''' <summary>
    ''' Unlike the query helpers, a blank filter exits without deleting instead of being treated as
    ''' no filter, so a delete always carries a non-empty condition.
    ''' </summary>
    Public Shared Sub DeleteRecords(ByVal where As String)
        If where Is Nothing OrElse where.Trim() = "" Then
            Exit Sub
        End If

        IssueTable.Instance.DeleteRecordList(New BaseClasses.Data.SqlFilter(where))
    End Sub

    ''' <summary>
    ''' A blank filter is passed as Nothing, so the export covers every record; the result is the
    ''' string that ExportRecordData returns.
    ''' </summary>
    Public Shared Function [Export](ByVal where As String) As String
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If
        Return IssueTable.Instance.ExportRecordData(whereClause)
    End Function

#End Region
#End Region

End Class


End Namespace
