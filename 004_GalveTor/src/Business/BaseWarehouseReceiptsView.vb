Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System.Reflection


Namespace Business
''' <summary>
''' Inherits KeylessTable, so rows carry no primary key. Every read, count, export and delete below
''' picks rows only through a WHERE filter string.
''' </summary>
<Serializable()> _
Public Class BaseWarehouseReceiptsView
	Inherits KeylessTable

	''' <summary>
	''' Field initializers run after MyBase.New() and before the rest of the constructor, so this
	''' string is already set when Initialize runs.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = WarehouseReceiptsDefinition.GetXMLString()


#Region " Class Constructor "

	''' <summary>
	''' Initializes a new instance of the BaseWarehouseReceiptsView class.
	''' </summary>
	Protected Sub New()
		' The base must be built first, and Initialize needs TableDefinitionString, which is
		' assigned between these two lines.
		MyBase.New()
		' Initialize is overridable and called from the constructor. An override runs before its
		' own class's field initializers, so it must not read them.
		Me.Initialize()
	End Sub

	Protected Overridable Sub Initialize()
		' The steps below depend on their order. The definition fills a fresh TableDefinition, the
		' connection name comes from that definition, the adapter takes that name, and only then
		' is the adapter's metadata attached.
		Dim def As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New BaseClasses.Data.TableDefinition()
		' Yields "GalveTor.Business.WarehouseReceiptsView, App_Code". It is plain text, so the
		' compiler does not catch a rename of the class or namespace.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.WarehouseReceiptsView")
		def.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = def.GetConnectionName()
		' Same form for the record class: "GalveTor.Business.WarehouseReceiptsRecord, App_Code".
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.WarehouseReceiptsRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New GalveTor.Data.WarehouseReceiptsSqlView()
		' Points the adapter at the same connection the definition names for the table.
		CType(Me.DataAdapter, GalveTor.Data.WarehouseReceiptsSqlView).ConnectionName = Me.ConnectionName
		' Must follow the adapter assignment above. Before it, DataAdapter is not this view's
		' adapter.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

#End Region

#Region " Properties for columns "

	''' <summary>
	''' Each column property reads ColumnList by position, 0 to 28, so positions must match the
	''' column order in the definition. A shifted column maps to the wrong name, or makes CType
	''' throw InvalidCastException if its type differs.
	''' </summary>
	Public ReadOnly Property ReceiptNoColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(0), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' The shared name reads the same position through WarehouseReceiptsView.Instance rather than
	''' Me, so each Column and Name pair must keep one index.
	''' </summary>
	Public Shared ReadOnly Property ReceiptNoName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(0), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property WaybillNoColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(1), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property WaybillNoName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(1), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property WarehouseCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(2), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property WarehouseCodeName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(2), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property TransactionTypeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(3), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property TransactionTypeName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(3), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property ReceiptDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(4), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ReceiptDateName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(4), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property ReceiptDescriptionColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(5), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ReceiptDescriptionName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(5), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property ShipDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(6), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ShipDateName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(6), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property ShipToColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(7), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ShipToName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(7), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property DeliveryDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(8), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property DeliveryDateName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(8), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property DelayColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(9), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property DelayName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(9), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property LotNoColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(10), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property LotNoName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(10), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property CompanyCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(11), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CompanyCodeName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(11), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property ID0Column() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(12), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ID0Name() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(12), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property StockCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(13), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property StockCodeName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(13), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property VariantNoColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(14), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property VariantNoName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(14), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property PackageCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(15), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PackageCodeName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(15), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property PartListIDColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(16), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PartListIDName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(16), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property QuantityColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(17), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property QuantityName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(17), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property LocationColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(18), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property LocationName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(18), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property UnitCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(19), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property UnitCodeName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(19), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property UnitPriceColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(20), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property UnitPriceName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(20), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property InventoryNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(21), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property InventoryNameName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(21), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property PackageNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(22), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PackageNameName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(22), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property UnitNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(23), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property UnitNameName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(23), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property SupplierTitleColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(24), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property SupplierTitleName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(24), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property CustomerTitleColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(25), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CustomerTitleName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(25), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property TypeNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(26), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property TypeNameName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(26), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property VariantDescriptionColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(27), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property VariantDescriptionName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(27), BaseColumn).UniqueName
		End Get
	End Property

	Public ReadOnly Property WarehouseNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList.Item(28), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property WarehouseNameName() As String
		Get
			Return CType(WarehouseReceiptsView.Instance.TableDefinition.ColumnList.Item(28), BaseColumn).UniqueName
		End Get
	End Property

#End Region

#Region " Shared Result Set Methods "
	
	''' <summary>
	''' Gets a filtered record list based on the current filter.
	''' </summary>	
	''' <returns> Returns an array of WarehouseReceiptsRecord objects. </returns>
	Public Overloads Shared Function GetRecords(ByVal [where] As String) As WarehouseReceiptsRecord()
		' Asks for page MIN_PAGE_NUMBER with MAX_BATCH_SIZE rows and no sort order. The two
		' shorter overloads use the same defaults.
		Return GetRecords([where], Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
	End Function
	
	''' <summary>
	''' Gets a filtered record list based on the current filter.
	''' </summary>
	''' <param name="orderBy">Specifies the sort criteria for the rows in the result set.</param>	
	''' <returns> Returns an array of WarehouseReceiptsRecord objects. </returns>
	Public Overloads Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As WarehouseReceiptsRecord()
		Return GetRecords([where], orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
	End Function
	
	''' <summary>
	''' Gets a filtered record list based on the current filter.
	''' </summary>
	''' <param name="orderBy">Specifies the sort criteria for the rows in the result set.</param>
	''' <param name="pageIndex">Specifies the page number of the result set that must be returned.</param>
	''' <param name="pageSize">Specifies the number of rows to return in the result set.</param>
	''' <returns> Returns an array of WarehouseReceiptsRecord objects. </returns>
	Public Overloads Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As WarehouseReceiptsRecord()
		Dim wc As SqlFilter = Nothing
		' Nothing, "" and whitespace-only text all leave wc as Nothing, meaning no filter.
		If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
			' The untrimmed text is passed on. Trim only serves the blank check.
			wc = New SqlFilter([where])
		End If
		Dim _table As ArrayList = WarehouseReceiptsView.Instance.GetRecordList(wc, orderBy, pageIndex, pageSize)
		' ArrayList.ToArray throws InvalidCastException if any item is not a
		' WarehouseReceiptsRecord. The type name string must follow any rename of that class.
		Return CType(_table.ToArray(Type.GetType("GalveTor.Business.WarehouseReceiptsRecord")), WarehouseReceiptsRecord())
	End Function
	
	''' <summary>
	''' Returns the number of records that match the filter.
	''' </summary>
	Public Overloads Shared Function GetRecordCount(ByVal [where] As String) As Long
		Dim wc As SqlFilter = Nothing
		If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
			wc = New SqlFilter([where])
		End If
		' Counts every matching row regardless of paging. A blank filter counts the whole view.
		Return WarehouseReceiptsView.Instance.GetRecordListCount(wc, Nothing)
	End Function

	''' <summary>
	''' Gets the record based on the current filter.
	''' </summary>
	''' <returns> Returns WarehouseReceiptsRecord object. </returns>
	Public Overloads Shared Function GetRecord(ByVal [where] As String) As WarehouseReceiptsRecord
		' With no sort order, the database decides which matching row comes first.
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord([where], orderBy)
	End Function
	
	''' <summary>
	''' Gets a filtered record list based on the current filter.
	''' </summary>
	''' <param name="orderBy">Specifies the sort criteria for the rows in the result set.</param>
	''' <returns> Returns WarehouseReceiptsRecord object. </returns>
	Public Overloads Shared Function GetRecord([where] As String, ByVal orderBy As SqlBuilderSortOrder) As WarehouseReceiptsRecord
		Dim wc As SqlFilter = Nothing
		If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
			wc = New SqlFilter([where])
		End If
		' Only the first MIN_BATCH_SIZE rows of the first page are fetched. When several rows
		' match, all but the first are dropped.
		Dim _table As ArrayList = WarehouseReceiptsView.Instance.GetRecordList(wc, orderBy, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)
		Dim _record As WarehouseReceiptsRecord = Nothing
		' An empty result returns Nothing rather than raising an error.
		If _table.Count > 0 Then
			_record = CType(_table.Item(0), WarehouseReceiptsRecord)
		End If
		Return _record
	End Function
	
	''' <summary>
	''' Gets a filtered record list based on the current filter.
	''' </summary>    
	''' <returns> Returns a data set object consisting of WarehouseReceiptsRecord objects. </returns>
	Public Overloads Shared Function GetDataTable(ByVal [where] As String) As System.Data.DataTable
		' Goes through GetRecords, so the same page and batch defaults limit the table's rows.
		Return WarehouseReceiptsView.Instance.CreateDataTable(GetRecords([where]), Nothing)
	End Function
	
	''' <summary>
	''' Gets a filtered record list based on the current filter.
	''' </summary>
	''' <param name="orderBy">Specifies the sort criteria for the rows in the result set.</param>	
	''' <returns> Returns a data set object consisting of WarehouseReceiptsRecord objects. </returns>
	Public Overloads Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As System.Data.DataTable
		Return WarehouseReceiptsView.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
	End Function
	
	''' <summary>
	''' Gets a filtered record list based on the current filter.
	''' </summary>
	''' <param name="orderBy">Specifies the sort criteria for the rows in the result set.</param>
	''' <param name="pageIndex">Specifies the page number of the result set that must be returned.</param>
	''' <param name="pageSize">Specifies the number of rows to return in the result set.</param>
	''' <returns> Returns a data set object consisting of WarehouseReceiptsRecord objects. </returns>
	Public Overloads Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
		Return WarehouseReceiptsView.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
	End Function
	
	''' <summary>
	''' Delete a record from the WarehouseReceipts_ based on the current filter.
	''' </summary>
	Public Overloads Shared Sub DeleteRecords([where] As String)
		' A blank filter would match every row, so the call returns without deleting anything and
		' without telling the caller.
		If [where] Is Nothing OrElse [where].Trim() = "" Then
			Exit Sub 'Can't delete all rows
		End If
		WarehouseReceiptsView.Instance.DeleteRecordList(New SqlFilter([where]))
	End Sub

	'Shared methods Export 
	Public Overloads Shared Function [Export]([where] As String) As String
	
		' Unlike DeleteRecords, a blank filter is allowed here and exports every row.
		Dim wc As SqlFilter = Nothing
		If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
			wc = New SqlFilter([where])
		End If

		Return WarehouseReceiptsView.Instance.ExportRecordData(wc)
	End Function

#End Region

End Class ' Class
End Namespace
