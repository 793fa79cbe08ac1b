#Region "Imports statements"

Option Strict On

Imports System
Imports Microsoft.VisualBasic
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data

Imports GalveTor.Business

#End Region


Namespace Business


#Region "Base ProductionOrdersView Class"


''' <summary>
''' The generated superclass for the <see cref="ProductionOrdersView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="ProductionOrdersView"></see> class.
''' </remarks>
''' <seealso cref="ProductionOrdersView"></seealso>

<Serializable()> _
Public Class BaseProductionOrdersView
	Inherits KeylessTable
	
#Region "Shared declarations for active production pattern"

    ''' <summary>
    ''' This instance field is set after the base constructor returns but before the rest of New
    ''' runs, so Initialize sees it assigned when New calls it.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = ProductionOrdersDefinition.GetXMLString()

	Protected Sub New()
	
		Initialize()
		
	End Sub
	
	''' <summary>
	''' Overridable and called from the constructor. An override in a further subclass runs before
	''' that subclass's own field initializers, so it sees those fields unset.
	''' </summary>
	Protected Overridable Sub Initialize()
	
		Dim definition As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

        Me.TableDefinition = New TableDefinition()
		' CreateQualifiedName joins type and assembly names, e.g.
		' "GalveTor.Business.ProductionOrdersView, App_Code". The namespace and class names here
		' must match the real ones for the type to be found by name.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductionOrdersView")
		definition.InitializeTableDefinition(Me.TableDefinition)
		
		' Read before the adapter is built, because the adapter below is given this same
		' connection name.
		Me.ConnectionName = definition.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductionOrdersRecord")
	    
		Me.ApplicationName = "App_Code"

		' DataAdapter is held as its base type, so the cast is needed to reach ConnectionName. It
		' must follow the ConnectionName read above.
		DataAdapter = New GalveTor.Data.ProductionOrdersSqlView()
		DirectCast(DataAdapter, GalveTor.Data.ProductionOrdersSqlView).ConnectionName = Me.ConnectionName
		
		' Taken from the adapter just created, so this must stay after the adapter assignment.
		Me.TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
	
	End Sub
#End Region

	
#Region "Convenience methods to get/set values of fields"


    Public ReadOnly Property RecordIDColumn() As NumberColumn
        Get
            ' Columns are fetched by position in the definition's column list, and the cast is
            ' checked at run time. If the definition's column order or types change, these
            ' accessors return the wrong column or throw InvalidCastException.
            Return CType(TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field RecordID
    ''' </summary>
    ''' <returns>Name of the column RecordID</returns>

    Public Shared ReadOnly Property RecordIDName() As String
        Get
            ' The shared name accessors go through Instance, so the first call creates the
            ' singleton and loads its table definition.
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    Public ReadOnly Property WorkOrderNoColumn() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(1), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field WorkOrderNo
    ''' </summary>
    ''' <returns>Name of the column WorkOrderNo</returns>

    Public Shared ReadOnly Property WorkOrderNoName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    Public ReadOnly Property StockCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field StockCode
    ''' </summary>
    ''' <returns>Name of the column StockCode</returns>

    Public Shared ReadOnly Property StockCodeName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

    Public ReadOnly Property InventoryNameColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field InventoryName
    ''' </summary>
    ''' <returns>Name of the column InventoryName</returns>

    Public Shared ReadOnly Property InventoryNameName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

    Public ReadOnly Property PartCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(4), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field PartCode
    ''' </summary>
    ''' <returns>Name of the column PartCode</returns>

    Public Shared ReadOnly Property PartCodeName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

    Public ReadOnly Property UnitNameColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(5), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field UnitName
    ''' </summary>
    ''' <returns>Name of the column UnitName</returns>

    Public Shared ReadOnly Property UnitNameName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

    Public ReadOnly Property RoutingCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(6), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field RoutingCode
    ''' </summary>
    ''' <returns>Name of the column RoutingCode</returns>

    Public Shared ReadOnly Property RoutingCodeName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property

    Public ReadOnly Property RoutingDescriptionColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(7), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field RoutingDescription
    ''' </summary>
    ''' <returns>Name of the column RoutingDescription</returns>

    Public Shared ReadOnly Property RoutingDescriptionName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property

    Public ReadOnly Property SalesOrderIDColumn() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(8), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field SalesOrderID
    ''' </summary>
    ''' <returns>Name of the column SalesOrderID</returns>

    Public Shared ReadOnly Property SalesOrderIDName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(8).UniqueName
        End Get
    End Property

    Public ReadOnly Property LotNoColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(9), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field LotNo
    ''' </summary>
    ''' <returns>Name of the column LotNo</returns>

    Public Shared ReadOnly Property LotNoName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(9).UniqueName
        End Get
    End Property

    Public ReadOnly Property WorkOrderTypeIDColumn() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(10), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field WorkOrderTypeID
    ''' </summary>
    ''' <returns>Name of the column WorkOrderTypeID</returns>

    Public Shared ReadOnly Property WorkOrderTypeIDName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(10).UniqueName
        End Get
    End Property

    Public ReadOnly Property QuantityColumn() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(11), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field Quantity
    ''' </summary>
    ''' <returns>Name of the column Quantity</returns>

    Public Shared ReadOnly Property QuantityName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(11).UniqueName
        End Get
    End Property

    Public ReadOnly Property BOMCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(12), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field BOMCode
    ''' </summary>
    ''' <returns>Name of the column BOMCode</returns>

    Public Shared ReadOnly Property BOMCodeName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(12).UniqueName
        End Get
    End Property

    Public ReadOnly Property PriorityColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(13), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field Priority
    ''' </summary>
    ''' <returns>Name of the column Priority</returns>

    Public Shared ReadOnly Property PriorityName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(13).UniqueName
        End Get
    End Property

    Public ReadOnly Property StatusColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(14), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field Status
    ''' </summary>
    ''' <returns>Name of the column Status</returns>

    Public Shared ReadOnly Property StatusName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(14).UniqueName
        End Get
    End Property

    Public ReadOnly Property ScheduledDateColumn() As DateColumn
        Get
            Return CType(TableDefinition.ColumnList(15), DateColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field ScheduledDate
    ''' </summary>
    ''' <returns>Name of the column ScheduledDate</returns>

    Public Shared ReadOnly Property ScheduledDateName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(15).UniqueName
        End Get
    End Property

    Public ReadOnly Property DepartmentNoColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(16), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field DepartmentNo
    ''' </summary>
    ''' <returns>Name of the column DepartmentNo</returns>

    Public Shared ReadOnly Property DepartmentNoName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(16).UniqueName
        End Get
    End Property

    Public ReadOnly Property DepartmentNameColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(17), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field DepartmentName
    ''' </summary>
    ''' <returns>Name of the column DepartmentName</returns>

    Public Shared ReadOnly Property DepartmentNameName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(17).UniqueName
        End Get
    End Property

    Public ReadOnly Property StartDateColumn() As DateColumn
        Get
            Return CType(TableDefinition.ColumnList(18), DateColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field StartDate
    ''' </summary>
    ''' <returns>Name of the column StartDate</returns>

    Public Shared ReadOnly Property StartDateName() As String
        Get
            Return ProductionOrdersView.Instance.TableDefinition.ColumnList(18).UniqueName
        End Get
    End Property

#End Region	

#Region "Convenience methods to operate on all records"

     ''' <summary>
     ''' Starts at the first page with the largest batch size, so one call returns as many matching
     ''' rows as a single batch allows.
     ''' </summary>
     Public Overloads Shared Function GetRecords(ByVal where As String) As ProductionOrdersRecord()
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductionOrdersRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductionOrdersRecord()
        Dim whereFilter As SqlFilter = Nothing
        ' A Nothing, empty or whitespace-only where leaves the filter unset, so the query covers
        ' every row of the view. Otherwise the text is used as the filter condition as given.
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If
        Dim recordList As ArrayList = ProductionOrdersView.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' Type.GetType with a name lacking an assembly part searches only the calling assembly and
        ' mscorlib. ProductionOrdersRecord must therefore compile into this same assembly; if it
        ' returns Nothing, ToArray throws ArgumentNullException.
        Return CType(recordList.ToArray(Type.GetType("GalveTor.Business.ProductionOrdersRecord")), ProductionOrdersRecord())
    End Function

    Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If

        ' A blank where counts every row of the view. No sort order is applied to a count.
        Return ProductionOrdersView.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

    Public Overloads Shared Function GetRecord(ByVal where As String) As ProductionOrdersRecord
        ' The typed local fixes the call to the overload taking a sort order. Passing it Nothing
        ' leaves the rows unsorted.
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

	Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ProductionOrdersRecord

        Dim whereFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If
        ' Fetches only the first page at the smallest batch size and keeps its first row. Nothing
        ' is returned when no row matches, and without orderBy the database decides which matching
        ' row comes first.
        Dim recordList As ArrayList = ProductionOrdersView.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

        Dim record As ProductionOrdersRecord = Nothing
        If recordList.Count > 0 Then
            record = CType(recordList(0), ProductionOrdersRecord)
        End If

        Return record
    End Function

    Public Overloads Shared Function GetDataTable(ByVal where As String) As DataTable
        ' All matching records are loaded into an array first, then the table is built from that
        ' array.
        Return ProductionOrdersView.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Return ProductionOrdersView.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return ProductionOrdersView.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    ''' <summary>
    ''' Unlike the read, count and export methods, where a blank filter means every row, a blank or
    ''' whitespace-only filter here deletes nothing and returns at once.
    ''' </summary>
    Public Overloads Shared Sub DeleteRecords(ByVal where As String)

        If (where Is Nothing OrElse where.Trim() = "") Then
            Return
        End If


        ProductionOrdersView.Instance.DeleteRecordList(New SqlFilter(where))
    End Sub

    ''' <summary>
    ''' A blank where exports every row of the view, returned as one string.
    ''' </summary>
    Public Overloads Shared Function Export(ByVal where As String) As String
        Dim whereFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If
        Return ProductionOrdersView.Instance.ExportRecordData(whereFilter)
    End Function

#End Region
	
End Class
#End Region
	
#Region "ProductionOrdersView Class"


''' <summary>
''' Represents ProductionOrdersView record
''' </summary>
<Serializable()> _
Public Class ProductionOrdersView
	Inherits BaseProductionOrdersView
	Implements ISingleton, System.Runtime.Serialization.ISerializable
	
#Region "Constructor"

	''' <summary>
	''' Only the shared Instance field below calls this constructor.
	''' </summary>
	Private Sub New()
		' This class is implemented as a singleton - using a shared readonly instance of 
		' a class introduces some interesting versioning scenerios.  For example, private
		' constructors can not be changed to protected or public.  Also, adding a non-private
		' constructor introduces an ambiquity with the default constructor - which if called
		' results in a runtime MissingMethodException in the DbObjectFactory.
		
	End Sub
	
#End Region
	
#Region "Singleton Instance"

    ''' <summary>
    ''' Created once per application domain when the class is first used. All requests share it, so
    ''' state changed on it is seen by every caller.
    ''' </summary>
    Public Shared ReadOnly Instance As ProductionOrdersView = new ProductionOrdersView()
	
#End Region	

#Region "Serialization"
	
	''' <summary>
	''' Serialization writes only the helper type, not this object's state. Deserializing yields the
	''' helper, whose GetRealObject hands back the existing Instance, so there is still one instance
	''' per application domain.
	''' </summary>
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(ProductionOrdersView.ProductionOrdersView_SerializationHelper))
	End Sub
	
	<System.Serializable()> _
	Private Class ProductionOrdersView_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference
		
		''' <summary>
		''' Returns the live shared instance, not a copy, so a reference restored by deserialization
		''' is the same object as Instance.
		''' </summary>
		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			Return ProductionOrdersView.Instance
		End Function
	End Class
	
#End Region

End Class
#End Region

End Namespace
