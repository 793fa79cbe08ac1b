' Describes a keyless table over quality inspection rows and provides shared helpers to query,
' count, delete and export those rows. Initialize builds the table definition from an XML string,
' names the view and record classes, and connects a SQL view adapter that uses the definition's
' connection name. Each column is read at a fixed position in the definition's column list. An
' instance accessor returns the typed column, and a shared accessor returns its unique name
' through QualityInspectionsView.Instance. The shared helpers turn a raw where string into a
' SqlFilter, or into no filter when the string is blank, and pass the work to that same instance.
Imports System
Imports System.Collections
Imports System.Configuration.ConfigurationManager
Imports System.Web
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls

Namespace Business
	
''' <summary>
''' The generated superclass for the <see cref="QualityInspectionsView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="QualityInspectionsView"></see> class.
''' </remarks>
''' <seealso cref="QualityInspectionsView"></seealso>

<Serializable()> _
Public Class BaseQualityInspectionsView
    Inherits KeylessTable

    ''' <summary>
    ''' Instance field initializers run before the constructor body, so this string is already set
    ''' when New calls Initialize.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = QualityInspectionsDefinition.GetXMLString()

    ''' <summary>
    ''' This constructor is protected, so instances come from the derived class, whose shared
    ''' Instance the shared helpers below use.
    ''' </summary>
    Protected Sub New()
        Initialize()
    End Sub

    ''' <summary>
    ''' This method is overridable. An override must still do these steps or call this method,
    ''' because the column accessors and helpers read TableDefinition and the adapter.
    ''' </summary>
    Protected Overridable Sub Initialize()
        ' Parses the XML definition once. The result fills the table definition and supplies the
        ' connection name below.
        Dim def As New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
        ' A new TableDefinition must exist before InitializeTableDefinition fills it two lines
        ' below.
        MyBase.TableDefinition = New BaseClasses.Data.TableDefinition()
        ' The class names are qualified with App_Code, which is the same name that ApplicationName
        ' gets below.
        MyBase.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.QualityInspectionsView")
        def.InitializeTableDefinition(MyBase.TableDefinition)
        ' The connection name comes from the XML definition and must be set before the adapter
        ' copies it.
        MyBase.ConnectionName = def.GetConnectionName()
        MyBase.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.QualityInspectionsRecord")
        MyBase.ApplicationName = "App_Code"
        MyBase.DataAdapter = New GalveTor.Data.QualityInspectionsSqlView()
        ' DataAdapter is held as the base type, so this cast is needed to reach ConnectionName on
        ' the SQL view adapter.
        DirectCast(MyBase.DataAdapter, GalveTor.Data.QualityInspectionsSqlView).ConnectionName = MyBase.ConnectionName
        ' This runs after the adapter is created because it copies that adapter's AdapterMetaData
        ' into the definition.
        MyBase.TableDefinition.AdapterMetaData = MyBase.DataAdapter.AdapterMetaData
    End Sub

    ''' <summary>
    ''' Columns are found by position, from index 0 here to index 30 for DepartmentName, and the
    ''' positions must match the column order in the XML definition. CType throws
    ''' InvalidCastException if the column at an index has a different type.
    ''' </summary>
    Public ReadOnly Property TypeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' This property is Shared, so it reads the definition of the QualityInspectionsView singleton
    ''' rather than Me, and it returns the column's UniqueName instead of the typed column.
    ''' </summary>
    Public Shared ReadOnly Property TypeName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    Public ReadOnly Property OrderNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property OrderNoName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    Public ReadOnly Property ArrivingDateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), DateColumn)
        End Get
    End Property

    Public Shared ReadOnly Property ArrivingDateName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

    Public ReadOnly Property PartNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property PartNoName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

    Public ReadOnly Property DocumentDateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), DateColumn)
        End Get
    End Property

    Public Shared ReadOnly Property DocumentDateName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

    Public ReadOnly Property CustomerSupplierCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property CustomerSupplierCodeName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

    Public ReadOnly Property LotNumberColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property LotNumberName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property

    Public ReadOnly Property InspectionAreaColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(7), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property InspectionAreaName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' This is a NumberColumn, unlike the string columns around it. The cast type must change if
    ''' the definition changes the column's type.
    ''' </summary>
    Public ReadOnly Property AmountColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(8), NumberColumn)
        End Get
    End Property

    Public Shared ReadOnly Property AmountName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(8).UniqueName
        End Get
    End Property

    Public ReadOnly Property DepartmentNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(9), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property DepartmentNoName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(9).UniqueName
        End Get
    End Property

    Public ReadOnly Property RecordedByColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(10), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property RecordedByName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(10).UniqueName
        End Get
    End Property

    Public ReadOnly Property InspectionPlanColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(11), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property InspectionPlanName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(11).UniqueName
        End Get
    End Property

    Public ReadOnly Property K1Column() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(12), NumberColumn)
        End Get
    End Property

    Public Shared ReadOnly Property K1Name() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(12).UniqueName
        End Get
    End Property

    Public ReadOnly Property K2Column() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(13), NumberColumn)
        End Get
    End Property

    Public Shared ReadOnly Property K2Name() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(13).UniqueName
        End Get
    End Property

    Public ReadOnly Property K3Column() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(14), NumberColumn)
        End Get
    End Property

    Public Shared ReadOnly Property K3Name() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(14).UniqueName
        End Get
    End Property

    Public ReadOnly Property PriorityColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(15), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property PriorityName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(15).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' This is the only BooleanColumn here, so index 16 must hold a boolean column in the
    ''' definition.
    ''' </summary>
    Public ReadOnly Property InspectedColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(16), BooleanColumn)
        End Get
    End Property

    Public Shared ReadOnly Property InspectedName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(16).UniqueName
        End Get
    End Property

    Public ReadOnly Property EntryNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(17), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property EntryNoName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(17).UniqueName
        End Get
    End Property

    Public ReadOnly Property ReportNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(18), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property ReportNoName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(18).UniqueName
        End Get
    End Property

    Public ReadOnly Property StartingDateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(19), DateColumn)
        End Get
    End Property

    Public Shared ReadOnly Property StartingDateName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(19).UniqueName
        End Get
    End Property

    Public ReadOnly Property EndingDateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(20), DateColumn)
        End Get
    End Property

    Public Shared ReadOnly Property EndingDateName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(20).UniqueName
        End Get
    End Property

    Public ReadOnly Property RejectedAmountColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(21), NumberColumn)
        End Get
    End Property

    Public Shared ReadOnly Property RejectedAmountName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(21).UniqueName
        End Get
    End Property

    Public ReadOnly Property ResultColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(22), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property ResultName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(22).UniqueName
        End Get
    End Property

    Public ReadOnly Property InspectedByColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(23), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property InspectedByName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(23).UniqueName
        End Get
    End Property

    Public ReadOnly Property ResponsibilityColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(24), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property ResponsibilityName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(24).UniqueName
        End Get
    End Property

    Public ReadOnly Property CustomersPartCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(25), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property CustomersPartCodeName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(25).UniqueName
        End Get
    End Property

    Public ReadOnly Property PartNameColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(26), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property PartNameName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(26).UniqueName
        End Get
    End Property

    Public ReadOnly Property UnitColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(27), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property UnitName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(27).UniqueName
        End Get
    End Property

    Public ReadOnly Property BusinessTitleColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(28), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property BusinessTitleName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(28).UniqueName
        End Get
    End Property

    Public ReadOnly Property Expr1Column() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(29), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property Expr1Name() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(29).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' Index 30 is the highest position used, so the definition must have at least 31 columns. With
    ''' a shorter list, these accessors fail.
    ''' </summary>
    Public ReadOnly Property DepartmentNameColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(30), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property DepartmentNameName() As String
        Get
            Return QualityInspectionsView.Instance.TableDefinition.ColumnList(30).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' With no sort order, this returns the page at MIN_PAGE_NUMBER with a page size of
    ''' MAX_BATCH_SIZE.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String) As QualityInspectionsRecord()
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As QualityInspectionsRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' A where string that is Nothing, empty or only whitespace gives no filter, so every row can
    ''' match. For example, "  " behaves like Nothing. The records come back as an ArrayList and are
    ''' then converted to a typed array.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As QualityInspectionsRecord()
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        Dim recList As ArrayList = QualityInspectionsView.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' Type.GetType with a name that has no assembly looks only in the calling assembly and
        ' mscorlib. So QualityInspectionsRecord must be in the same assembly as this code for the
        ' conversion to find it.
        Return CType(recList.ToArray(Type.GetType("GalveTor.Business.QualityInspectionsRecord")), QualityInspectionsRecord())
    End Function

    ''' <summary>
    ''' Counts rows under the same rule, where a blank where means no filter, and passes Nothing as
    ''' the second argument.
    ''' </summary>
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        Return QualityInspectionsView.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

    ''' <summary>
    ''' Calls the two-argument overload with no sort order.
    ''' </summary>
    Public Shared Function GetRecord(ByVal where As String) As QualityInspectionsRecord
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As QualityInspectionsRecord
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        ' Asks for only the first page, with MIN_BATCH_SIZE rows, and then keeps at most its first
        ' record.
        Dim recList As ArrayList = QualityInspectionsView.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim rec As QualityInspectionsRecord = Nothing
        ' When nothing matches, this returns Nothing instead of throwing, so callers must check
        ' for it.
        If recList.Count > 0 Then
            rec = CType(recList(0), QualityInspectionsRecord)
        End If
        Return rec
    End Function

    ''' <summary>
    ''' Builds the table from GetRecords, so the same defaults apply. For example, GetDataTable("")
    ''' covers one page of at most MAX_BATCH_SIZE rows.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable
        Return QualityInspectionsView.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As System.Data.DataTable
        Return QualityInspectionsView.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    ''' <summary>
    ''' The paging arguments go straight to GetRecords, and the second argument to CreateDataTable
    ''' stays Nothing.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
        Return QualityInspectionsView.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    ''' <summary>
    ''' Unlike the query helpers, this method rejects a blank where. For Nothing, "" or whitespace
    ''' it returns without deleting anything, so leaving out the where never reaches
    ''' DeleteRecordList.
    ''' </summary>
    Public Shared Sub DeleteRecords(ByVal where As String)
        If where Is Nothing OrElse where.Trim() = "" Then
            Return
        End If
        Dim whereFilter As New SqlFilter(where)
        QualityInspectionsView.Instance.DeleteRecordList(whereFilter)
    End Sub

    ''' <summary>
    ''' A blank where gives no filter here, so unlike DeleteRecords, the call still goes through
    ''' with no filter.
    ''' </summary>
    Public Shared Function Export(ByVal where As String) As String
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        Return QualityInspectionsView.Instance.ExportRecordData(whereFilter)
    End Function

End Class
End Namespace
