' Provides data access for maintenance mandatory request rows.
' BaseMaintenanceMandatoryRequestTable builds its table definition from an XML string, wires up a
' SQL data adapter and exposes the fifteen columns by position. The derived
' MaintenanceMandatoryRequestTable holds the single shared Instance that every Shared helper goes
' through. The Shared query helpers turn a raw where string into a SqlFilter, or into no filter
' when it is blank, and pass it to the inherited list, count, delete and export calls. The column
' positions, the XML definition and the class names given as strings must stay in step, because
' lookups are by index and by qualified name.
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Namespace Business

''' <summary>
''' Holds all of the table logic. Its constructor is Protected, so the object is only created
''' through a subclass; the Shared members reference the singleton subclass below directly.
''' </summary>
<Serializable()> _
Public Class BaseMaintenanceMandatoryRequestTable
    Inherits PrimaryKeyTable
    

    ''' <summary>
    ''' Field initializers run before the constructor body, so this XML is already loaded when New
    ''' calls Initialize.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = MaintenanceMandatoryRequestDefinition.GetXMLString()

    Protected Sub New()
		 
        ' Initialize is Overridable and is called from this constructor. An override therefore
        ' runs before the field initializers of the overriding subclass have executed.
        Initialize ' Customizations go into this function.
    End Sub

    Protected Overridable Sub Initialize()

        ' def is used only within this method, to fill the definition and to supply the connection
        ' name.
        Dim def As New XmlTableDefinition(TableDefinitionString)
        ' A fresh TableDefinition must exist before InitializeTableDefinition fills it below.
        Me.TableDefinition = New TableDefinition
        ' Resolves to "CyveNia.Business.MaintenanceMandatoryRequestTable, App_Code". Moving or
        ' renaming the class breaks this lookup by name.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceMandatoryRequestTable")
        ' Populates the column list from the XML. The positional Column properties below depend on
        ' the order this produces.
        def.InitializeTableDefinition(Me.TableDefinition)
        ' ConnectionName must be set here, because it is copied onto the adapter a few lines
        ' later.
        Me.ConnectionName = def.GetConnectionName()


        ' The record class is also resolved by qualified name, so it has to match the record type
        ' that GetRecord casts to.
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceMandatoryRequestRecord")
        Me.ApplicationName = "App_Code"

        ' The adapter is created only after ConnectionName is known. The CType that follows
        ' exposes ConnectionName on the concrete SQL adapter type.
        Me.DataAdapter = New CyveNia.Data.MaintenanceMandatoryRequestSqlTable()
        CType(Me.DataAdapter, CyveNia.Data.MaintenanceMandatoryRequestSqlTable).ConnectionName = Me.ConnectionName
        ' Copying AdapterMetaData comes last, after the adapter exists and has its connection
        ' name.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

    End Sub

    Public ReadOnly Property RequestIDColumn() As NumberColumn
        Get
            ' Each Column property indexes ColumnList by position. Slot 0 is RequestID, and each
            ' following pair of properties moves one slot on, up to 14 for Status. Reordering the
            ' XML columns shifts every getter, and CType throws InvalidCastException if a slot
            ' holds a different column kind.
            Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property
    Public Shared ReadOnly Property RequestIDName() As String
        Get
            ' The Shared Name getters read UniqueName through the singleton Instance, so callers
            ' need no table object. The first such call constructs Instance, which runs
            ' Initialize.
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property
    Public ReadOnly Property RequestTitleColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property RequestTitleName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property
    Public ReadOnly Property TypeCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property TypeCodeName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property
    Public ReadOnly Property GroupCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property GroupCodeName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property
    Public ReadOnly Property EquipmentCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property EquipmentCodeName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property
    Public ReadOnly Property SerialNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property SerialNoName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property
    Public ReadOnly Property CustomerCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property CustomerCodeName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property
    Public ReadOnly Property ProductCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(7), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property ProductCodeName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property
    Public ReadOnly Property DepartmentCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(8), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property DepartmentCodeName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(8).UniqueName
        End Get
    End Property
    Public ReadOnly Property LocationCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(9), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property LocationCodeName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(9).UniqueName
        End Get
    End Property
    Public ReadOnly Property RequestDateColumn() As DateColumn
        Get
            ' Slot 10 is the only DateColumn, yet NewRecord still passes its value as a string.
            Return CType(Me.TableDefinition.ColumnList(10), DateColumn)
        End Get
    End Property
    Public Shared ReadOnly Property RequestDateName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(10).UniqueName
        End Get
    End Property
    Public ReadOnly Property RequestByColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(11), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property RequestByName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(11).UniqueName
        End Get
    End Property
    Public ReadOnly Property PriorityColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(12), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property PriorityName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(12).UniqueName
        End Get
    End Property
    Public ReadOnly Property RequestDetailColumn() As ClobColumn
        Get
            ' Slot 13 is a ClobColumn, unlike the StringColumn slots around it.
            Return CType(Me.TableDefinition.ColumnList(13), ClobColumn)
        End Get
    End Property
    Public Shared ReadOnly Property RequestDetailName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(13).UniqueName
        End Get
    End Property
    Public ReadOnly Property StatusColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(14), StringColumn)
        End Get
    End Property
    Public Shared ReadOnly Property StatusName() As String
        Get
            Return MaintenanceMandatoryRequestTable.Instance.TableDefinition.ColumnList(14).UniqueName
        End Get
    End Property

    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As MaintenanceMandatoryRequestRecord
        ' Casts whatever GetRecordData returns for this key string; bMutable is passed through
        ' unchanged.
        Return CType(Me.GetRecordData(id, bMutable), MaintenanceMandatoryRequestRecord)
    End Function

    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As MaintenanceMandatoryRequestRecord
        ' Same as the String overload, but takes an already built KeyValue.
        Return CType(Me.GetRecordData(id, bMutable), MaintenanceMandatoryRequestRecord)
    End Function


    ''' <summary>
    ''' Takes every column except RequestID, all as strings, including the date. Each value is set
    ''' with SetString, Create persists the record, and the key the record reports afterwards
    ''' through GetID is returned, so the caller never supplies RequestID.
    ''' </summary>
    Public Function NewRecord(ByVal RequestTitleValue as String, ByVal TypeCodeValue as String, ByVal GroupCodeValue as String, ByVal EquipmentCodeValue as String, ByVal SerialNoValue as String, ByVal CustomerCodeValue as String, ByVal ProductCodeValue as String, ByVal DepartmentCodeValue as String, ByVal LocationCodeValue as String, ByVal RequestDateValue as String, ByVal RequestByValue as String, ByVal PriorityValue as String, ByVal RequestDetailValue as String, ByVal StatusValue as String) As KeyValue

        ' The CType to IPrimaryKeyRecord gives access to SetString, Create and GetID below. It
        ' throws if the created record does not implement that interface.
        Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
           
        rec.SetString(RequestTitleValue, Me.RequestTitleColumn)
        rec.SetString(TypeCodeValue, Me.TypeCodeColumn)
        rec.SetString(GroupCodeValue, Me.GroupCodeColumn)
        rec.SetString(EquipmentCodeValue, Me.EquipmentCodeColumn)
        rec.SetString(SerialNoValue, Me.SerialNoColumn)
        rec.SetString(CustomerCodeValue, Me.CustomerCodeColumn)
        rec.SetString(ProductCodeValue, Me.ProductCodeColumn)
        rec.SetString(DepartmentCodeValue, Me.DepartmentCodeColumn)
        rec.SetString(LocationCodeValue, Me.LocationCodeColumn)
        rec.SetString(RequestDateValue, Me.RequestDateColumn)
        rec.SetString(RequestByValue, Me.RequestByColumn)
        rec.SetString(PriorityValue, Me.PriorityColumn)
        rec.SetString(RequestDetailValue, Me.RequestDetailColumn)
        rec.SetString(StatusValue, Me.StatusColumn)
        ' Create must come after all the SetString calls, and GetID is read only after Create.
        rec.Create()
        Return rec.GetID()

    End Function

    Public Shared Function GetRecords(ByVal where As String) As MaintenanceMandatoryRequestRecord()
        
        ' Shortcut that reads the first page at the largest batch size, with no sort order.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
	
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MaintenanceMandatoryRequestRecord()
	 
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
	
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As MaintenanceMandatoryRequestRecord()
	 
        Dim whereClause As SqlFilter = Nothing
        ' A where that is Nothing, empty or whitespace only (for example "  ") leaves whereClause
        ' as Nothing, so no filter is applied. Any other text goes to SqlFilter verbatim as the
        ' condition.
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereClause = New SqlFilter(where)
        End If

        Dim recList As ArrayList = MaintenanceMandatoryRequestTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)
        ' ToArray needs a Type to build a typed array. Type.GetType with an unqualified name
        ' searches only the calling assembly and mscorlib, so this string must match the record
        ' class name.
        Return CType(recList.ToArray(Type.GetType("CyveNia.Business.MaintenanceMandatoryRequestRecord")), MaintenanceMandatoryRequestRecord())
        
    End Function
	
	
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereClause As SqlFilter = Nothing
        ' Uses the same rule as GetRecords, where a blank where means no filter. The sort argument
        ' is Nothing because order does not change a count.
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereClause = New SqlFilter(where)
        End If

        Return MaintenanceMandatoryRequestTable.Instance.GetRecordListCount(whereClause, Nothing)

    End Function
	
	
    Public Shared Function GetRecord(ByVal where As String) As MaintenanceMandatoryRequestRecord
        ' A typed Nothing is required here. A bare Nothing would also fit the instance
        ' GetRecord(String, Boolean) overload, because Nothing converts to False, which would make
        ' the call ambiguous.
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function
	
    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MaintenanceMandatoryRequestRecord
	 
		
        Dim whereClause As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereClause = New SqlFilter(where)
        End If

        ' Reads only the first page at MIN_BATCH_SIZE and keeps its first element. When several
        ' rows match, orderBy decides which one is returned; when none match, the result is
        ' Nothing.
        Dim recList As ArrayList = MaintenanceMandatoryRequestTable.Instance.GetRecordList(whereClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim recTyped As MaintenanceMandatoryRequestRecord = Nothing
        If recList.Count > 0 Then
            recTyped = CType(recList(0), MaintenanceMandatoryRequestRecord)
        End If
        Return recTyped
        
    End Function
    

    'Get DataTable

    Public Shared Function GetDataTable(ByVal where As String) As DataTable
	   
        ' Each GetDataTable overload goes through GetRecords, so the same paging defaults and
        ' blank-where rule apply before the records become a DataTable.
        Return MaintenanceMandatoryRequestTable.Instance.CreateDataTable(GetRecords(where), Nothing)
        
    End Function
	
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
	   
        Return MaintenanceMandatoryRequestTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
        
    End Function
	
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
	   
  		
        Return MaintenanceMandatoryRequestTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
        
    End Function
	

    Public Shared Sub DeleteRecords(ByVal where As String)
	
        ' Unlike the query methods, a blank or Nothing where is a no-op here rather than meaning
        ' no filter, so an empty condition deletes nothing.
        If where Is Nothing OrElse where.Trim() = "" Then
            Return
        End If
			
        MaintenanceMandatoryRequestTable.Instance.DeleteRecordList(New SqlFilter(where))

    End Sub
	   
	
    Public Shared Function Export(ByVal where As String) As String
	
		Dim whereClause As SqlFilter = Nothing
        ' A blank where exports without a filter; otherwise the result is whatever
        ' ExportRecordData produces for the matching rows.
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereClause = New SqlFilter(where)
        End If
		
        Return MaintenanceMandatoryRequestTable.Instance.ExportRecordData(whereClause)
    End Function
	  
	
End Class

''' <summary>
''' Has a private constructor and exposes one shared Instance, so no other code can create a second
''' table object.
''' </summary>
<Serializable()> _
Public Class MaintenanceMandatoryRequestTable
    Inherits BaseMaintenanceMandatoryRequestTable
    Implements System.Runtime.Serialization.ISerializable, ISingleton
    
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Only the helper type is written and no table state is stored, so the receiving side
        ' rebuilds nothing from the stream.
        info.SetType(GetType(MaintenanceMandatoryRequestTable.MaintenanceMandatoryRequestTable_SerializationHelper))
    End Sub

    ''' <summary>
    ''' During deserialization the runtime calls GetRealObject and substitutes its result. A
    ''' deserialized table is therefore the process's existing Instance, never a copy.
    ''' </summary>
    <Serializable()> _
    Private Class MaintenanceMandatoryRequestTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference
        
        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return MaintenanceMandatoryRequestTable.Instance
        End Function
    End Class
	
	Private Sub New()
	End Sub

    ''' <summary>
    ''' Created once when the class is first used. This runs the base constructor and therefore
    ''' Initialize.
    ''' </summary>
    Public Shared ReadOnly Instance As MaintenanceMandatoryRequestTable = New MaintenanceMandatoryRequestTable()
	
End Class


End Namespace
