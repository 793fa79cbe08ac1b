' Defines the base table object for inventory data on top of PrimaryKeyTable, with shared helpers
' that query, count, delete and export inventory records. Initialize reads an XML table
' definition, then connects that definition, the record class name and an InventorySqlTable data
' adapter under one connection name. Each column property casts a fixed position in the
' definition's column list to a typed column object, and each shared name property reads that
' column's UniqueName through InventoryTable.Instance. The shared query helpers turn a where
' string into a SqlFilter, or into no filter when it is blank, and pass it to the list, count,
' delete or export method on InventoryTable.Instance; the DataTable helpers load records through
' GetRecords first. NewRecord sets every column from a string value, creates the record and
' returns its key.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Data
Imports System.Collections
Imports System.Data
Imports System.Xml.XPath

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

#End Region

Namespace Business


#Region "BaseInventoryTable Class"

''' <summary>
''' Serializable so that table instances can be serialized by the .NET formatters; the shared
''' helpers below work through InventoryTable.Instance rather than through an instance the caller
''' builds.
''' </summary>
<Serializable()> _
Public Class BaseInventoryTable
	Inherits PrimaryKeyTable

	''' <summary>
	''' Filled by a field initializer, which VB runs before the constructor body, so the XML text is
	''' already present when New calls Initialize.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = InventoryDefinition.GetXMLString()


	''' <summary>
	''' Protected, so instances come only from derived classes such as the InventoryTable used by
	''' the shared members below.
	''' </summary>
	Protected Sub New() 
		' Shield from public instantiation
		Initialize()
	End Sub

	''' <summary>
	''' The order of steps matters. The table class name is set on the fresh TableDefinition before
	''' InitializeTableDefinition fills it from the XML. The connection name read from the XML is
	''' then given to both the table and the adapter. The adapter's metadata is copied into the
	''' definition last, because the adapter must exist first. Overridable so a derived class can
	''' replace or extend this setup.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim tableDef As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		' CreateQualifiedName("App_Code", "GalveTor.Business.InventoryTable") yields the
		' assembly-qualified string "GalveTor.Business.InventoryTable, App_Code", naming the class
		' and the assembly it lives in.
		Me.TableDefinition.TableClassName = Global.System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.InventoryTable")
		tableDef.InitializeTableDefinition(TableDefinition)
		
		Me.ConnectionName = tableDef.GetConnectionName()
		' Built the same way as TableClassName above, giving "GalveTor.Business.InventoryRecord,
		' App_Code" as the type of record this table produces.
		Me.RecordClassName = Global.System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.InventoryRecord")

		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New GalveTor.Data.InventorySqlTable()
		' The cast reaches ConnectionName on the concrete adapter type; setting it to the table's
		' own connection name keeps the adapter and the table on the same connection.
		CType(Me.DataAdapter, GalveTor.Data.InventorySqlTable).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

	#Region "Column Properties"

		''' <summary>
		''' Each column property returns the column at a fixed index in TableDefinition.ColumnList,
		''' so these indexes must follow the column order in the XML definition. For example, index
		''' 2 must be the Onhand NumberColumn; if the order changed, CType would throw
		''' InvalidCastException for a column of another kind, or silently return the wrong column
		''' of the same kind.
		''' </summary>
		Public ReadOnly Property StockCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
			End Get
		End Property

		''' <summary>
		''' Shared members have no Me, so each name property reads the same indexed column through
		''' InventoryTable.Instance and returns its UniqueName, for use in filters and sort orders
		''' built by callers.
		''' </summary>
		Public Shared ReadOnly Property StockCodeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property

		Public ReadOnly Property InventoryNameColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property InventoryNameName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property

		Public ReadOnly Property OnhandColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(2), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property OnhandName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property

		Public ReadOnly Property UnitCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property UnitCodeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(3).UniqueName
			End Get
		End Property

		Public ReadOnly Property InventoryTypeIDColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(4), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property InventoryTypeIDName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(4).UniqueName
			End Get
		End Property

		Public ReadOnly Property PartCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property PartCodeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(5).UniqueName
			End Get
		End Property

		Public ReadOnly Property UPCCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property UPCCodeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(6).UniqueName
			End Get
		End Property

		Public ReadOnly Property EANCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(7), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property EANCodeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(7).UniqueName
			End Get
		End Property

		Public ReadOnly Property PrimaryLocationColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(8), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property PrimaryLocationName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(8).UniqueName
			End Get
		End Property

		Public ReadOnly Property ManufacturerCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(9), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ManufacturerCodeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(9).UniqueName
			End Get
		End Property

		Public ReadOnly Property DepartmentCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(10), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property DepartmentCodeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(10).UniqueName
			End Get
		End Property

		Public ReadOnly Property EconomicOrderQuantityColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(11), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property EconomicOrderQuantityName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(11).UniqueName
			End Get
		End Property

		Public ReadOnly Property LeadTimeColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(12), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property LeadTimeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(12).UniqueName
			End Get
		End Property

		Public ReadOnly Property WeightPerUnitColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(13), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property WeightPerUnitName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(13).UniqueName
			End Get
		End Property

		Public ReadOnly Property DimentionsColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(14), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property DimentionsName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(14).UniqueName
			End Get
		End Property

		Public ReadOnly Property AverageCostColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(15), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property AverageCostName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(15).UniqueName
			End Get
		End Property

		Public ReadOnly Property FIFOCostColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(16), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property FIFOCostName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(16).UniqueName
			End Get
		End Property

		Public ReadOnly Property LIFOCostColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(17), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property LIFOCostName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(17).UniqueName
			End Get
		End Property

		Public ReadOnly Property SetupTimeColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(18), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property SetupTimeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(18).UniqueName
			End Get
		End Property

		Public ReadOnly Property StandardTimeColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(19), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property StandardTimeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(19).UniqueName
			End Get
		End Property

		Public ReadOnly Property CycleTimeColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(20), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property CycleTimeName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(20).UniqueName
			End Get
		End Property

		Public ReadOnly Property SafetyStockColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(21), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property SafetyStockName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(21).UniqueName
			End Get
		End Property

		Public ReadOnly Property ManufacturingCapacityColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(22), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ManufacturingCapacityName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(22).UniqueName
			End Get
		End Property

		Public ReadOnly Property StatusColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(23), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property StatusName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(23).UniqueName
			End Get
		End Property

		Public ReadOnly Property ABCColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(24), StringColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ABCName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(24).UniqueName
			End Get
		End Property

		Public ReadOnly Property FinishedProductColumn() As BooleanColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(25), BooleanColumn)
			End Get
		End Property

		Public Shared ReadOnly Property FinishedProductName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(25).UniqueName
			End Get
		End Property

		Public ReadOnly Property PurchasedMaterialColumn() As BooleanColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(26), BooleanColumn)
			End Get
		End Property

		Public Shared ReadOnly Property PurchasedMaterialName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(26).UniqueName
			End Get
		End Property

		Public ReadOnly Property NotesColumn() As ClobColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(27), ClobColumn)
			End Get
		End Property

		Public Shared ReadOnly Property NotesName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(27).UniqueName
			End Get
		End Property

		Public ReadOnly Property ActiveColumn() As BooleanColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(28), BooleanColumn)
			End Get
		End Property

		Public Shared ReadOnly Property ActiveName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(28).UniqueName
			End Get
		End Property

		Public ReadOnly Property BOMTypeIDColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(29), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property BOMTypeIDName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(29).UniqueName
			End Get
		End Property

		Public ReadOnly Property BOMNotesColumn() As ClobColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(30), ClobColumn)
			End Get
		End Property

		Public Shared ReadOnly Property BOMNotesName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(30).UniqueName
			End Get
		End Property

		Public ReadOnly Property GLIncomeAccountIDColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(31), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property GLIncomeAccountIDName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(31).UniqueName
			End Get
		End Property

		Public ReadOnly Property GLCostOfSoldAccountIDColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(32), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property GLCostOfSoldAccountIDName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(32).UniqueName
			End Get
		End Property

		Public ReadOnly Property GLInventoryAccountIDColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(33), NumberColumn)
			End Get
		End Property

		Public Shared ReadOnly Property GLInventoryAccountIDName() As String
			Get
				Return InventoryTable.Instance.TableDefinition.ColumnList(33).UniqueName
			End Get
		End Property

	#End Region

	#Region "Shared Get Record Methods"

		''' <summary>
		''' Loads one record by its key given as a string; bMutable is passed straight to
		''' GetRecordData, and the result is cast to InventoryRecord, the record class named in
		''' Initialize.
		''' </summary>
		Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As InventoryRecord
			Return CType(Me.GetRecordData(id, bMutable), InventoryRecord)
		End Function

		''' <summary>
		''' Same as the string overload, but takes an already built KeyValue.
		''' </summary>
		Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As InventoryRecord
			Return CType(Me.GetRecordData(id, bMutable), InventoryRecord)
		End Function

	#End Region

	#Region "Add Record Method"
	
		''' <summary>
		''' Takes one string per column, in the same order as ColumnList (index 0 through 33). Each
		''' value is handed to SetString together with its column object, so one call shape covers
		''' string, number, boolean and clob columns. Returns the key of the new record.
		''' </summary>
		Public Function NewRecord(ByVal StockCodeValue As String, ByVal InventoryNameValue As String, ByVal OnhandValue As String, ByVal UnitCodeValue As String, ByVal InventoryTypeIDValue As String, ByVal PartCodeValue As String, ByVal UPCCodeValue As String, ByVal EANCodeValue As String, ByVal PrimaryLocationValue As String, ByVal ManufacturerCodeValue As String, ByVal DepartmentCodeValue As String, ByVal EconomicOrderQuantityValue As String, ByVal LeadTimeValue As String, ByVal WeightPerUnitValue As String, ByVal DimentionsValue As String, ByVal AverageCostValue As String, ByVal FIFOCostValue As String, ByVal LIFOCostValue As String, ByVal SetupTimeValue As String, ByVal StandardTimeValue As String, ByVal CycleTimeValue As String, ByVal SafetyStockValue As String, ByVal ManufacturingCapacityValue As String, ByVal StatusValue As String, ByVal ABCValue As String, ByVal FinishedProductValue As String, ByVal PurchasedMaterialValue As String, ByVal NotesValue As String, ByVal ActiveValue As String, ByVal BOMTypeIDValue As String, ByVal BOMNotesValue As String, ByVal GLIncomeAccountIDValue As String, ByVal GLCostOfSoldAccountIDValue As String, ByVal GLInventoryAccountIDValue As String) As KeyValue

			' CreateRecord's result is cast to IPrimaryKeyRecord, the interface that supplies
			' SetString, Create and GetID used below.
			Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

				rec.SetString(StockCodeValue, Me.StockCodeColumn)
				rec.SetString(InventoryNameValue, Me.InventoryNameColumn)
				rec.SetString(OnhandValue, Me.OnhandColumn)
				rec.SetString(UnitCodeValue, Me.UnitCodeColumn)
				rec.SetString(InventoryTypeIDValue, Me.InventoryTypeIDColumn)
				rec.SetString(PartCodeValue, Me.PartCodeColumn)
				rec.SetString(UPCCodeValue, Me.UPCCodeColumn)
				rec.SetString(EANCodeValue, Me.EANCodeColumn)
				rec.SetString(PrimaryLocationValue, Me.PrimaryLocationColumn)
				rec.SetString(ManufacturerCodeValue, Me.ManufacturerCodeColumn)
				rec.SetString(DepartmentCodeValue, Me.DepartmentCodeColumn)
				rec.SetString(EconomicOrderQuantityValue, Me.EconomicOrderQuantityColumn)
				rec.SetString(LeadTimeValue, Me.LeadTimeColumn)
				rec.SetString(WeightPerUnitValue, Me.WeightPerUnitColumn)
				rec.SetString(DimentionsValue, Me.DimentionsColumn)
				rec.SetString(AverageCostValue, Me.AverageCostColumn)
				rec.SetString(FIFOCostValue, Me.FIFOCostColumn)
				rec.SetString(LIFOCostValue, Me.LIFOCostColumn)
				rec.SetString(SetupTimeValue, Me.SetupTimeColumn)
				rec.SetString(StandardTimeValue, Me.StandardTimeColumn)
				rec.SetString(CycleTimeValue, Me.CycleTimeColumn)
				rec.SetString(SafetyStockValue, Me.SafetyStockColumn)
				rec.SetString(ManufacturingCapacityValue, Me.ManufacturingCapacityColumn)
				rec.SetString(StatusValue, Me.StatusColumn)
				rec.SetString(ABCValue, Me.ABCColumn)
				rec.SetString(FinishedProductValue, Me.FinishedProductColumn)
				rec.SetString(PurchasedMaterialValue, Me.PurchasedMaterialColumn)
				rec.SetString(NotesValue, Me.NotesColumn)
				rec.SetString(ActiveValue, Me.ActiveColumn)
				rec.SetString(BOMTypeIDValue, Me.BOMTypeIDColumn)
				rec.SetString(BOMNotesValue, Me.BOMNotesColumn)
				rec.SetString(GLIncomeAccountIDValue, Me.GLIncomeAccountIDColumn)
				rec.SetString(GLCostOfSoldAccountIDValue, Me.GLCostOfSoldAccountIDColumn)
				rec.SetString(GLInventoryAccountIDValue, Me.GLInventoryAccountIDColumn)

			' Create runs only after every column has been set, and GetID is read after Create, so
			' the returned key comes from the record once it has been created.
			rec.Create()
			Return rec.GetID()
	
		End Function
	
	#End Region

	#Region "Get Records Methods"

		''' <summary>
		''' Shorter overloads fill in defaults: no sort order, page BaseTable.MIN_PAGE_NUMBER and
		''' page size BaseTable.MAX_BATCH_SIZE.
		''' </summary>
		Public Shared Function GetRecords(ByVal where As String) As InventoryRecord()
			Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function

		Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As InventoryRecord()
			Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function

		''' <summary>
		''' A where string that is Nothing, empty or only spaces yields no filter, so GetRecordList
		''' gets Nothing for the filter; for example "  " trims to "" and leaves f as Nothing.
		''' </summary>
		Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As InventoryRecord()
			Dim f As SqlFilter = Nothing
			If where IsNot Nothing AndAlso where.Trim() <> "" Then f = New SqlFilter(where)
			Dim recList As ArrayList = InventoryTable.Instance.GetRecordList(f, orderBy, pageIndex, pageSize)
			' ArrayList.ToArray with an element type builds a typed array, which the CType to
			' InventoryRecord() requires; the type is looked up by name with Type.GetType.
			Return CType(recList.ToArray(Type.GetType("GalveTor.Business.InventoryRecord")), InventoryRecord())
		End Function	

		''' <summary>
		''' Counts the records matching where, with a blank where treated as no filter as in
		''' GetRecords; Nothing is passed for the second argument of GetRecordListCount.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal where As String) As Long
			Dim f As SqlFilter = Nothing
			If where IsNot Nothing AndAlso where.Trim() <> "" Then f = New SqlFilter(where)
			Return InventoryTable.Instance.GetRecordListCount(f, Nothing)
		End Function

		Public Shared Function GetRecord(ByVal where As String) As InventoryRecord
			' A typed local, not a bare Nothing, makes the call bind to GetRecord(String,
			' SqlBuilderSortOrder), since GetRecord(String, Boolean) also accepts two arguments
			' with a String first.
			Dim orderBy As SqlBuilderSortOrder = Nothing	 
			Return GetRecord(where, orderBy)		
		End Function

		''' <summary>
		''' Returns the first record matching where in orderBy's order, or Nothing when none match.
		''' Only one page of BaseTable.MIN_BATCH_SIZE rows starting at MIN_PAGE_NUMBER is requested,
		''' since only the first row is used.
		''' </summary>
		Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As InventoryRecord
			Dim f As SqlFilter = Nothing
			If where IsNot Nothing AndAlso where.Trim() <> "" Then f = New SqlFilter(where)
			Dim recList As ArrayList = InventoryTable.Instance.GetRecordList(f, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
			Dim rec As InventoryRecord = Nothing
			If recList.Count > 0 Then
				rec = CType(recList(0), InventoryRecord)
			End If
			Return rec
		End Function

	#End Region

	#Region "Get Data Table Methods"

		''' <summary>
		''' Each GetDataTable overload loads records through the matching GetRecords overload and
		''' converts them with CreateDataTable, so paging, sorting and blank-filter handling are the
		''' same as in GetRecords.
		''' </summary>
		Public Shared Function GetDataTable(ByVal where As String) As DataTable
			Dim recList() As InventoryRecord = InventoryTable.GetRecords(where)
			Return InventoryTable.Instance.CreateDataTable(recList, Nothing)
		End Function

		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
			Dim recList() As InventoryRecord = InventoryTable.GetRecords(where, orderBy)
			Return InventoryTable.Instance.CreateDataTable(recList, Nothing)
		End Function

		Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
			Dim recList() As InventoryRecord = InventoryTable.GetRecords(where, orderBy, pageIndex, pageSize)
			Return InventoryTable.Instance.CreateDataTable(recList, Nothing)
		End Function

	#End Region

	#Region "Delete Records Method"

		''' <summary>
		''' Unlike the other helpers, a blank where is not turned into a missing filter: the method
		''' returns without deleting anything, so DeleteRecordList is reached only with a non-blank
		''' filter.
		''' </summary>
		Public Shared Sub DeleteRecords(ByVal where As String)
			If where Is Nothing OrElse where.Trim() = "" Then
				Return
			End If
			Dim f As New SqlFilter(where)
			InventoryTable.Instance.DeleteRecordList(f)
		End Sub

	#End Region

	#Region "Export Method"

		''' <summary>
		''' Exports the records matching where as a string from ExportRecordData; a blank where
		''' passes Nothing as the filter, as in GetRecords.
		''' </summary>
		Public Shared Function [Export](ByVal where As String) As String
			Dim f As SqlFilter = Nothing
			If where IsNot Nothing AndAlso where.Trim() <> "" Then f = New SqlFilter(where)
			Return InventoryTable.Instance.ExportRecordData(f)
		End Function

	#End Region

End Class

#End Region

End Namespace
