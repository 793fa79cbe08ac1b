' Gives shared and instance access to equipment maintenance plan rows on top of PrimaryKeyTable.
' The constructor runs Initialize, which builds the table definition from an XML string and then
' sets the connection, the record class and a SQL adapter. The column properties read five fixed
' positions in that definition, and the shared name properties read the same positions through
' EquipmentMaintenancePlanTable.Instance. The shared query, count, DataTable, delete and export
' helpers turn a where string into a SqlFilter and pass it to that instance. Initialize must
' finish before any column property is read, because they all index TableDefinition.ColumnList.
#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlTypes

Imports GalveTor.Business
Imports GalveTor.Data

#End Region


Namespace Business


''' <summary>
''' The generated superclass for the <see cref="EquipmentMaintenancePlanTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="EquipmentMaintenancePlanTable"></see> class.
''' </remarks>
''' <seealso cref="EquipmentMaintenancePlanTable"></seealso>

<Serializable()> _
Public class BaseEquipmentMaintenancePlanTable
    Inherits PrimaryKeyTable

#Region "Private Members"

    ''' <summary>
    ''' In VB this initializer runs after MyBase.New() and before the rest of the constructor body,
    ''' so the string is already set when Initialize parses it.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = EquipmentMaintenancePlanDefinition.GetXMLString()

#End Region

#Region "Constructors"

    Protected Sub New()
        MyBase.New()
        Initialize()
    End Sub

#End Region

#Region "Initialization"

    
    ''' <summary>
    ''' The order matters: TableDefinition must exist before the XML fills it, ConnectionName must
    ''' be read before the adapter receives it, and AdapterMetaData can only be copied after the
    ''' adapter is created.
    ''' </summary>
    Protected Overridable Sub Initialize()
    
        Dim xmlDef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
		
        TableDefinition = New TableDefinition()
        TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EquipmentMaintenancePlanTable")
			
        xmlDef.InitializeTableDefinition(TableDefinition)
			
        ConnectionName = xmlDef.GetConnectionName()
			
        RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EquipmentMaintenancePlanRecord")
			
			
			
        ApplicationName = "App_Code"
			
			
			
		
        DataAdapter = New EquipmentMaintenancePlanSqlTable()
        ' The cast needs the adapter to derive from MicrosoftDynamicSQLAdapter, otherwise an
        ' InvalidCastException is thrown here.
        CType(DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName
			
        TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
    End Sub

#End Region

#Region "Columns"


    ''' <summary>
    ''' Positions 0 to 4 must match the column order in the XML definition. If that order changes,
    ''' these properties return the wrong column or fail the cast.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(0), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' A Shared property has no Me, so it reaches the definition through the singleton Instance. It
    ''' returns the column's UniqueName, which differs from the property name.
    ''' </summary>
    Public Shared ReadOnly Property EquipmentCodeName() As String
        Get
            Return EquipmentMaintenancePlanTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    Public ReadOnly Property PlanCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property PlanCodeName() As String
        Get
            Return EquipmentMaintenancePlanTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    Public ReadOnly Property PeriodColumn() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(2), NumberColumn)
        End Get
    End Property

    Public Shared ReadOnly Property PeriodName() As String
        Get
            Return EquipmentMaintenancePlanTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

    Public ReadOnly Property LastMaintenanceDateColumn() As DateColumn
        Get
            Return CType(TableDefinition.ColumnList(3), DateColumn)
        End Get
    End Property

    Public Shared ReadOnly Property LastMaintenanceDateName() As String
        Get
            Return EquipmentMaintenancePlanTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

    Public ReadOnly Property NextMaintenanceDateColumn() As DateColumn
        Get
            Return CType(TableDefinition.ColumnList(4), DateColumn)
        End Get
    End Property

    Public Shared ReadOnly Property NextMaintenanceDateName() As String
        Get
            Return EquipmentMaintenancePlanTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

#End Region

#Region "Convenience methods to get/set values of fields"


    ''' <summary>
    ''' Creates a record instance from the given value and returns it to the caller.
    ''' </summary>
    '''
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As EquipmentMaintenancePlanRecord

        ' Both overloads delegate to GetRecordData and pass bMutable through unchanged, then cast
        ' the result to the typed record.
        Return CType(GetRecordData(id, bMutable), EquipmentMaintenancePlanRecord)
    End Function

    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As EquipmentMaintenancePlanRecord

        Return CType(GetRecordData(id, bMutable), EquipmentMaintenancePlanRecord)
    End Function

    ''' <summary>
    ''' Creates a new record instance using the given values for each field
    ''' </summary>
    '''
    Public Function NewRecord(ByVal EquipmentCodeValue As String, ByVal PlanCodeValue As String, ByVal PeriodValue As String, ByVal LastMaintenanceDateValue As String, ByVal NextMaintenanceDateValue As String) As KeyValue

        ' Every field is set with SetString, including the numeric Period and the two dates, so
        ' converting the text to each column's type is left to the record. Create() stores the
        ' row, and GetID() then returns its key.
        Dim newRec As IPrimaryKeyRecord = CType(CreateRecord(), IPrimaryKeyRecord)

        newRec.SetString(EquipmentCodeValue, Me.EquipmentCodeColumn)
        newRec.SetString(PlanCodeValue, Me.PlanCodeColumn)
        newRec.SetString(PeriodValue, Me.PeriodColumn)
        newRec.SetString(LastMaintenanceDateValue, Me.LastMaintenanceDateColumn)
        newRec.SetString(NextMaintenanceDateValue, Me.NextMaintenanceDateColumn)
        newRec.Create()
		
        return newRec.GetID()
    End Function

#End Region

#Region "Convenience methods to get the data (as records) and corresponding total count of records"

    Public Shared Function GetRecords(ByVal where As String) As EquipmentMaintenancePlanRecord()

        ' These overloads ask for the first page with the largest batch size, so in effect they
        ' return as many matches as one batch allows.
        Return GetRecords(where, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EquipmentMaintenancePlanRecord()

        Return GetRecords(where, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
    End Function

    public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EquipmentMaintenancePlanRecord()

        Dim whereFilter As SqlFilter = Nothing
        ' A where that is Nothing or exactly "" leaves the filter Nothing, which selects all rows.
        ' A string of spaces is not trimmed here and becomes a filter.
        If (where IsNot Nothing AndAlso (where <> "")) Then
            whereFilter = new SqlFilter(where)
        End If

        Dim recList As ArrayList = EquipmentMaintenancePlanTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)

        
        ' The untyped ArrayList is turned into a strongly typed array by resolving the record type
        ' from its full name.
        Return CType(recList.ToArray(Type.GetType("GalveTor.Business.EquipmentMaintenancePlanRecord")), EquipmentMaintenancePlanRecord())
    End Function

    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter = Nothing
        If (where IsNot Nothing AndAlso (where <> "")) Then
            whereFilter = new SqlFilter(where)
        End If

        ' The count uses the same filter rule as GetRecords but passes no sort order, since
        ' ordering does not affect a count.
        Return EquipmentMaintenancePlanTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

#End Region

#Region "Convenience methods to get a single record"

    Public Shared Function GetRecord(ByVal where As String) As EquipmentMaintenancePlanRecord

        Dim orderBy As SqlBuilderSortOrder = Nothing

        ' Passing Nothing for orderBy leaves the choice of first row to the database's default
        ' ordering.
        Return GetRecord(where, orderBy)
    End Function

    public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EquipmentMaintenancePlanRecord

        Dim whereFilter As SqlFilter = Nothing
        If (where IsNot Nothing AndAlso (where <> "")) Then
            whereFilter = new SqlFilter(where)
        End If

        ' Only the first page with the minimum batch size is fetched, and the first element is
        ' returned. If no row matches, the result is Nothing.
        Dim recList As ArrayList = EquipmentMaintenancePlanTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim rec As EquipmentMaintenancePlanRecord = Nothing

        if recList.Count > 0 Then
            rec = CType(recList(0), EquipmentMaintenancePlanRecord)
        End If

        Return rec
    End Function

#End Region

#Region "Convenience methods to get data as a DataTable"

    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        ' The DataTable is built from the records returned by GetRecords, so the same filter and
        ' batch rules apply to all three overloads.
        Return EquipmentMaintenancePlanTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Return EquipmentMaintenancePlanTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return EquipmentMaintenancePlanTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

#End Region

	
#Region "Convenience methods to delete data as strongly-typed records"

    Public Shared Sub DeleteRecords(ByVal where As String)

        ' A where that is Nothing, empty or only spaces returns without deleting anything, so this
        ' method never runs DeleteRecordList without a filter.
        If (where Is Nothing OrElse (where.Trim() = "")) Then
            Return
        End If


        EquipmentMaintenancePlanTable.Instance.DeleteRecordList(new SqlFilter(where))
    End Sub

#End Region

   
#Region "Convenience method to export data as XML"


    Public Shared Function Export(ByVal where as String) As String
	
        Dim whereFilter As SqlFilter = Nothing
        If (where IsNot Nothing AndAlso (where <> "")) Then
            whereFilter = new SqlFilter(where)
        End If


        ' An empty or Nothing where exports all rows, following the same filter rule as
        ' GetRecords. The result is the string produced by ExportRecordData.
        Return EquipmentMaintenancePlanTable.Instance.ExportRecordData(whereFilter)
    End Function
#End Region

End Class

End Namespace
