#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports System
Imports System.Collections


Imports GalveTor.Business
Imports GalveTor.Data

#End Region

Namespace Business

#Region "BaseCorrectiveActionTable Class"

''' <summary>
''' The generated superclass for the <see cref="CorrectiveActionTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="CorrectiveActionTable"></see> class.
''' </remarks>
''' <seealso cref="CorrectiveActionTable"></seealso>

<Serializable()> _
Public Class BaseCorrectiveActionTable
    Inherits BaseClasses.Data.PrimaryKeyTable

#Region "TableDefinition Definitions"

    ''' <summary>
    ''' In VB, field initializers run after the base constructor and before the rest of this
    ''' constructor's body. That is why this string is already set when Initialize reads it.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = CorrectiveActionDefinition.GetXMLString()

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Constructs the object.  
    ''' </summary>
    Protected Sub New()
        ' Make sure Init gets called
        Initialize()
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Initializes the object.  
    ''' </summary>
    Protected Overridable Sub Initialize()


        ' The steps below depend on their order. TableDefinition must exist before the XML fills
        ' it. ConnectionName must be read before it is handed to the adapter. The adapter must be
        ' created before its metadata is copied into the definition.
        Dim xmlDef As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = New BaseClasses.Data.TableDefinition()
        ' CreateQualifiedName joins the assembly and type names, giving
        ' "GalveTor.Business.CorrectiveActionTable, App_Code". Renaming the class or namespace
        ' breaks this lookup at run time, not at compile time.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CorrectiveActionTable")
        xmlDef.InitializeTableDefinition(Me.TableDefinition)

        ' Set name of connection
        Me.ConnectionName = xmlDef.GetConnectionName()

        ' The same rule applies here. This qualified name must match the record class's full name,
        ' or resolving the record type fails at run time.
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CorrectiveActionRecord")

        Me.ApplicationName = "App_Code"

        Me.DataAdapter = New CorrectiveActionSqlTable()

        ' The adapter gets this table's connection name. It therefore uses the same connection
        ' that the XML definition names.
        CType(Me.DataAdapter, CorrectiveActionSqlTable).ConnectionName = Me.ConnectionName

        ' This runs only after the adapter exists, so the definition shares the adapter's metadata
        ' object.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

    End Sub

#End Region

#Region "Column Properties"

    ''' <summary>
    ''' Each column property reads a fixed position in ColumnList, numbered 0 through 23 in the
    ''' order below. If the definition XML reorders columns, every property after the change points
    ''' at the wrong column. If a column's kind changes, CType throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property CARNoColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CARNoName() As String
        Get
            ' The Name properties are Shared and go through Instance. Their first use therefore
            ' creates the singleton and runs Initialize.
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property
    Public ReadOnly Property CategoryIDColumn() As BaseClasses.Data.NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.NumberColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CategoryIDName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property
    Public ReadOnly Property TypeColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property TypeName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property
    Public ReadOnly Property ActionTypeColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ActionTypeName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property
    Public ReadOnly Property SubjectOfCARColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property SubjectOfCARName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property
    Public ReadOnly Property PriorityColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property PriorityName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property
    Public ReadOnly Property DepartmentNoColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property DepartmentNoName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property
    Public ReadOnly Property ActivatingDateColumn() As BaseClasses.Data.DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(7), BaseClasses.Data.DateColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ActivatingDateName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property
    Public ReadOnly Property ResponseRequiredDateColumn() As BaseClasses.Data.DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(8), BaseClasses.Data.DateColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ResponseRequiredDateName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(8).UniqueName
        End Get
    End Property
    Public ReadOnly Property ResponseDateColumn() As BaseClasses.Data.DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(9), BaseClasses.Data.DateColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ResponseDateName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(9).UniqueName
        End Get
    End Property
    Public ReadOnly Property ClosingDateColumn() As BaseClasses.Data.DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(10), BaseClasses.Data.DateColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ClosingDateName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(10).UniqueName
        End Get
    End Property
    Public ReadOnly Property PartNoColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(11), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property PartNoName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(11).UniqueName
        End Get
    End Property
    Public ReadOnly Property OriginatorColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(12), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property OriginatorName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(12).UniqueName
        End Get
    End Property
    Public ReadOnly Property OriginatorsCompanyColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(13), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property OriginatorsCompanyName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(13).UniqueName
        End Get
    End Property
    Public ReadOnly Property AssignedToColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(14), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property AssignedToName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(14).UniqueName
        End Get
    End Property
    Public ReadOnly Property ConcernDetailsColumn() As BaseClasses.Data.ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(15), BaseClasses.Data.ClobColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ConcernDetailsName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(15).UniqueName
        End Get
    End Property
    Public ReadOnly Property InspectionReportNoColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(16), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property InspectionReportNoName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(16).UniqueName
        End Get
    End Property
    Public ReadOnly Property RecipientNameColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(17), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property RecipientNameName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(17).UniqueName
        End Get
    End Property
    Public ReadOnly Property RootCauseColumn() As BaseClasses.Data.ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(18), BaseClasses.Data.ClobColumn)
        End Get
    End Property
    Public Shared ReadOnly Property RootCauseName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(18).UniqueName
        End Get
    End Property
    Public ReadOnly Property CorrectiveActionColumn() As BaseClasses.Data.ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(19), BaseClasses.Data.ClobColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CorrectiveActionName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(19).UniqueName
        End Get
    End Property
    Public ReadOnly Property ReviewColumn() As BaseClasses.Data.ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(20), BaseClasses.Data.ClobColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ReviewName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(20).UniqueName
        End Get
    End Property
    Public ReadOnly Property ResponsibleManagerColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(21), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ResponsibleManagerName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(21).UniqueName
        End Get
    End Property
    Public ReadOnly Property StatusColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(22), BaseClasses.Data.StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property StatusName() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(22).UniqueName
        End Get
    End Property
    ''' <summary>
    ''' ID0 is the last column, at index 23. NewRecord takes no value for it.
    ''' </summary>
    Public ReadOnly Property ID0Column() As BaseClasses.Data.NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(23), BaseClasses.Data.NumberColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ID0Name() As String
        Get
            Return CorrectiveActionTable.Instance.TableDefinition.ColumnList(23).UniqueName
        End Get
    End Property

#End Region

#Region "Convenience methods to get/set values of fields"

    ''' <summary>
    ''' Return a CorrectiveActionRecord object for the given id.
    ''' </summary>
    ''' <param name="id">The CorrectiveAction ID</param>
    '''<returns></returns>
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CorrectiveActionRecord
        ' GetRecordData returns the base record type. The cast throws InvalidCastException if that
        ' record is not a CorrectiveActionRecord.
        Return CType(Me.GetRecordData(id, bMutable), CorrectiveActionRecord)
    End Function

    ''' <summary>
    ''' Return a CorrectiveActionRecord object for the given id.
    ''' </summary>
    ''' <param name="id">The CorrectiveAction ID</param>
    '''<returns></returns>
    Public Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As CorrectiveActionRecord

        ' This is the same as the string overload, but the key is already a KeyValue. bMutable is
        ' passed through unchanged.
        Return CType(Me.GetRecordData(id, bMutable), CorrectiveActionRecord)
    End Function

    ''' <summary>
    ''' Creates a new record and assigns values for its fields.
    ''' </summary>
    Public Function NewRecord(ByVal CARNoValue As String, ByVal CategoryIDValue As String, ByVal TypeValue As String, ByVal ActionTypeValue As String, ByVal SubjectOfCARValue As String, ByVal PriorityValue As String, ByVal DepartmentNoValue As String, ByVal ActivatingDateValue As String, ByVal ResponseRequiredDateValue As String, ByVal ResponseDateValue As String, ByVal ClosingDateValue As String, ByVal PartNoValue As String, ByVal OriginatorValue As String, ByVal OriginatorsCompanyValue As String, ByVal AssignedToValue As String, ByVal ConcernDetailsValue As String, ByVal InspectionReportNoValue As String, ByVal RecipientNameValue As String, ByVal RootCauseValue As String, ByVal CorrectiveActionValue As String, ByVal ReviewValue As String, ByVal ResponsibleManagerValue As String, ByVal StatusValue As String) As BaseClasses.Data.KeyValue

        ' The cast to IPrimaryKeyRecord exposes SetString, Create and GetID.
        Dim rec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)

        ' Every value arrives as a string, and SetString converts it for its column. CategoryID is
        ' a number, the four dates are dates, and ConcernDetails, RootCause, CorrectiveAction and
        ' Review are long-text columns. Twenty-three values cover columns 0 to 22; ID0 is never
        ' set here.
        rec.SetString(CARNoValue, Me.CARNoColumn)
        rec.SetString(CategoryIDValue, Me.CategoryIDColumn)
        rec.SetString(TypeValue, Me.TypeColumn)
        rec.SetString(ActionTypeValue, Me.ActionTypeColumn)
        rec.SetString(SubjectOfCARValue, Me.SubjectOfCARColumn)
        rec.SetString(PriorityValue, Me.PriorityColumn)
        rec.SetString(DepartmentNoValue, Me.DepartmentNoColumn)
        rec.SetString(ActivatingDateValue, Me.ActivatingDateColumn)
        rec.SetString(ResponseRequiredDateValue, Me.ResponseRequiredDateColumn)
        rec.SetString(ResponseDateValue, Me.ResponseDateColumn)
        rec.SetString(ClosingDateValue, Me.ClosingDateColumn)
        rec.SetString(PartNoValue, Me.PartNoColumn)
        rec.SetString(OriginatorValue, Me.OriginatorColumn)
        rec.SetString(OriginatorsCompanyValue, Me.OriginatorsCompanyColumn)
        rec.SetString(AssignedToValue, Me.AssignedToColumn)
        rec.SetString(ConcernDetailsValue, Me.ConcernDetailsColumn)
        rec.SetString(InspectionReportNoValue, Me.InspectionReportNoColumn)
        rec.SetString(RecipientNameValue, Me.RecipientNameColumn)
        rec.SetString(RootCauseValue, Me.RootCauseColumn)
        rec.SetString(CorrectiveActionValue, Me.CorrectiveActionColumn)
        rec.SetString(ReviewValue, Me.ReviewColumn)
        rec.SetString(ResponsibleManagerValue, Me.ResponsibleManagerColumn)
        rec.SetString(StatusValue, Me.StatusColumn)
        ' All fields are set before Create. The key is read only after Create, and that key is
        ' what the caller receives.
        rec.Create()
        Return rec.GetID()
    End Function

#End Region

#Region "Finder Methods"

    ''' <summary>
    ''' Gets a list of CorrectiveActionRecord items.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <returns>An array of CorrectiveActionRecord objects.</returns>
    ''' <remarks>
    ''' This method executed SQL similar to <BR></BR>
    ''' <c> SELECT * FROM CorrectiveAction WHERE (where-clause) </c>
    ''' </remarks>
    Public Shared Function GetRecords(ByVal where As String) As CorrectiveActionRecord()

        ' Defaults to the first page with MAX_BATCH_SIZE rows. The result is capped at that many
        ' records, not at the table's full row count.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Gets a list of CorrectiveActionRecord items.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <param name="orderBy">The order in which matching items are returned.</param>
    ''' <returns>An array of matching CorrectiveActionRecord objects.</returns>
    ''' <remarks>
    ''' This method executed SQL similar to <BR></BR>
    ''' <c> SELECT * FROM CorrectiveAction WHERE (where-clause) </c>
    ''' </remarks>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As CorrectiveActionRecord()

        ' Same paging defaults as above, with only the sort order added.
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Gets an array of CorrectiveActionRecord items.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <param name="orderBy">The order in which matching items are returned.</param>
    ''' <param name="pageIndex">The index of the page of items to return.</param>
    ''' <param name="pageSize">The number of items in a page.  This is an upper bound on the length of the returned array; there may be fewer
    ''' than <paramref name="pageSize" /> items returned.</param>
    ''' <returns>An array of matching CorrectiveActionRecord objects.</returns>
    ''' <remarks>This method executed SQL similar to <BR></BR>
    '''    <c> SELECT * FROM CorrectiveAction WHERE (where-clause) </c>
    ''' </remarks>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As CorrectiveActionRecord()
        Dim whereFilter As SqlFilter

        ' A null, empty or whitespace-only where string becomes no filter, not an empty SqlFilter.
        If where Is Nothing OrElse where.Trim() = "" Then
            whereFilter = Nothing
        Else
            whereFilter = New SqlFilter(where)
        End If
        ' All finders go through the shared Instance, so they use the definition and connection
        ' set up in Initialize.
        Dim recordList As ArrayList = CorrectiveActionTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)

        ' ToArray(Type) builds a CorrectiveActionRecord() array, which is why the CType to that
        ' array type succeeds. Type.GetType with a name lacking an assembly searches the calling
        ' assembly and mscorlib. If it returns Nothing, ToArray throws ArgumentNullException. With
        ' no matches, this returns an empty array, not Nothing.
        Return CType(recordList.ToArray(Type.GetType("GalveTor.Business.CorrectiveActionRecord")), CorrectiveActionRecord())
    End Function

    ''' <summary>
    '''   Gets the number of CorrectiveActionRecord items with the specified SQL WHERE clause.  Using <b>GetRecordCount</b> is much faster
    ''' than retrieving an array of items using GetRecords and taking the length of the returned array.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <returns>The number of items.</returns>
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter
        ' A blank filter is treated as no filter, as in GetRecords.
        If where Is Nothing OrElse where.Trim() = "" Then
            whereFilter = Nothing
        Else
            whereFilter = New SqlFilter(where)
        End If

        ' No sort order is passed, because ordering cannot change a count.
        Return CorrectiveActionTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

    ''' <summary>
    ''' Gets a CorrectiveActionRecord based on the given input.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <returns>A CorrectiveActionRecord object.</returns>
    Public Shared Function GetRecord(ByVal where As String) As CorrectiveActionRecord
        ' The typed local picks the (String, SqlBuilderSortOrder) overload. A bare Nothing would
        ' also fit GetRecord(String, Boolean), because Nothing converts to False, so the call
        ' would be ambiguous.
        Dim sortBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, sortBy)
    End Function

    ''' <summary>
    ''' Gets a CorrectiveActionRecord based on the given input.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <param name="orderBy">The order in which matching items are returned.</param>
    ''' <returns>A CorrectiveActionRecord object.</returns>
    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As CorrectiveActionRecord
        Dim whereFilter As SqlFilter

        If where Is Nothing OrElse where.Trim() = "" Then
            whereFilter = Nothing
        Else
            whereFilter = New SqlFilter(where)
        End If
        ' Fetches only the first page at MIN_BATCH_SIZE, because only the first match is used.
        ' With no orderBy, which matching row comes first is left to the database.
        Dim recordArray As ArrayList = CorrectiveActionTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim record As CorrectiveActionRecord = Nothing
        ' Returns Nothing when nothing matches. Callers must check for it.
        If recordArray.Count > 0 Then
            record = CType(recordArray(0), CorrectiveActionRecord)
        End If
        Return record

    End Function

#End Region

#Region "DataTable Methods"

    ''' <summary>
    ''' Gets a typed DataTable of CorrectiveActionRecord items.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <returns>A DataTable of matching CorrectiveActionRecord objects.</returns>
    ''' <remarks>
    ''' This method executed SQL similar to <BR></BR>
    ''' <c> SELECT * FROM CorrectiveAction WHERE (where-clause) </c>
    ''' </remarks>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        ' The DataTable holds the same records GetRecords returns, so it carries the same
        ' MAX_BATCH_SIZE cap.
        Return CorrectiveActionTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    ''' <summary>
    ''' Gets a typed DataTable of CorrectiveActionRecord items.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <param name="orderBy">The order in which matching items are returned.</param>
    ''' <returns>A DataTable of matching CorrectiveActionRecord objects.</returns>
    ''' <remarks>
    ''' This method executed SQL similar to <BR></BR>
    ''' <c> SELECT * FROM CorrectiveAction WHERE (where-clause) </c>
    ''' </remarks>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        ' Same as above with a sort order. The cap still applies.
        Return CorrectiveActionTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    ''' <summary>
    ''' Gets a typed DataTable of CorrectiveActionRecord items.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <param name="orderBy">The order in which matching items are returned.</param>
    ''' <param name="pageIndex">The index of the page of items to return.</param>
    ''' <param name="pageSize">The number of items in a page.  This is an upper bound on the number of returned rows; there may be fewer
    ''' than <paramref name="pageSize" /> items returned.</param>
    ''' <returns>A DataTable of matching CorrectiveActionRecord objects.</returns>
    ''' <remarks>This method executed SQL similar to <BR></BR>
    '''    <c> SELECT * FROM CorrectiveAction WHERE (where-clause) </c>
    ''' </remarks>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        ' The DataTable holds exactly one page, built from the paged GetRecords call.
        Return CorrectiveActionTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

#End Region

#Region "Delete Records"

    ''' <summary>
    ''' Deletes a list of CorrectiveActionRecord items.
    ''' </summary>
    ''' <param name="where">A <see cref="SqlFilter"></see> containing an SQL WHERE clause.</param>
    ''' <remarks>
    ''' This method executed SQL similar to <BR></BR>
    ''' <c> DELETE FROM CorrectiveAction WHERE (where-clause) </c>
    ''' </remarks>
    Public Shared Sub DeleteRecords(ByVal where As String)
        ' A null, empty or whitespace-only filter deletes nothing and returns quietly. The finders
        ' and Export do the opposite: for them a blank filter means no filter at all.
        If where Is Nothing OrElse where.Trim() = "" Then
            Return
        End If
        ' This point is reached only with a non-blank filter, so the filter is always built here.

        CorrectiveActionTable.Instance.DeleteRecordList(New SqlFilter(where))

    End Sub

#End Region

#Region "Export Methods"

    ''' <summary>
    ''' Exports a list of records to XML format
    ''' </summary>
    ''' <returns>The XML string.</returns>
    Public Shared Function [Export](ByVal where As String) As String

        Dim whereFilter As SqlFilter
        ' A blank filter is treated as no filter, as in the finders.
        If where Is Nothing OrElse where.Trim() = "" Then
            whereFilter = Nothing
        Else
            whereFilter = New SqlFilter(where)
        End If
        ' The export goes through the shared Instance with the filter built above.
        Return CorrectiveActionTable.Instance.ExportRecordData(whereFilter)

    End Function

#End Region

End Class

#End Region

#Region "CorrectiveActionTable Class"

''' <summary>
''' The CorrectiveActionTable is the singleton class used to access all of the table and record methods that are unique to the
''' CorrectiveAction table. 
'''  The singleton instance is obtained through the shared field:<br></br>
'''  <code>CorrectiveActionTable.Instance</code><br></br>
''' </summary>
''' <seealso cref="CorrectiveActionRecord"></seealso>
''' <seealso cref="BaseCorrectiveActionTable"></seealso>
<Serializable()> _
Public Class CorrectiveActionTable
    Inherits BaseCorrectiveActionTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "ISerializable Members"

    ''' <summary>
    ''' Serializes a GalveTor.Business.CorrectiveActionTable object.
    ''' </summary>
    ''' <param name="info">The SerializationInfo in which to store the serialized data.</param>
    ''' <param name="context">The StreamingContext of the serialized data.</param>
    Private Shadows Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Serialization writes only the helper type and no table state. When read back, the helper
        ' hands back the existing singleton, so every serialized reference to this table resolves
        ' to CorrectiveActionTable.Instance rather than to a copy.
        info.SetType(GetType(CorrectiveActionTable.CorrectiveActionTable_SerializationHelper))
    End Sub

#End Region

    ''' <summary>
    ''' The constructor is private, so Instance is the only CorrectiveActionTable ever constructed.
    ''' The base constructor still runs Initialize for it.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns a reference to the singleton instance of CorrectiveActionTable.
    ''' </summary>
    Public Shared Shadows ReadOnly Instance As CorrectiveActionTable = New CorrectiveActionTable()

    ''' <summary>
    '''  A helper object to serialize all references to the CorrectiveActionTable
    ''' object as simple references to the CorrectiveActionTable singleton.
    ''' Any class which contains references to this table should use the
    ''' CorrectiveActionTable object as a "proxy" object (just a marker object that does not contain
    ''' actual data) for serialization. 
    ''' </summary>
    <Serializable()> _
    Private Class CorrectiveActionTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference

        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            ' Deserialization never builds a second table. Whatever was in the stream, the live
            ' shared instance is what the reader gets.
            Return CorrectiveActionTable.Instance
        End Function
    End Class

End Class
#End Region

End Namespace
