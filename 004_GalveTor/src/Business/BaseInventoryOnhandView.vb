#region "Imports"

Imports System
Imports System.Data
Imports System.Collections

Imports GalveTor.Data

Imports BaseClasses
Imports BaseClasses.Data

#End Region


Namespace Business
	
''' <summary>
''' The generated superclass for the <see cref="InventoryOnhandView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="InventoryOnhandView"></see> class.
''' </remarks>
''' <seealso cref="InventoryOnhandView"></seealso>

<Serializable()> _
Public Class BaseInventoryOnhandView
		Inherits BaseClasses.Data.KeylessTable
		
#Region "Shared Fields and Factory methods"

	''' <summary>
	''' Assigned by the instance initializer, which VB runs right after the base constructor
	''' returns, so the value is ready when the constructor then calls Initialize. Code reached from
	''' inside the base constructor itself would still see Nothing here.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = GalveTor.Business.InventoryOnhandDefinition.GetXMLString()
	
#End Region

#Region "Constructors"

	' Do not directly instantiate this class or its subclasses.  
	' This class is marked as public so that it can be subclassed.
	Protected Sub New()
		MyBase.New()
		' Must follow MyBase.New so that the definition string above is already set. Every column
		' property and query below reads the TableDefinition this call builds.
		Initialize()
	End Sub 

	''' <summary>
	''' An override that skips MyBase.Initialize leaves TableDefinition unset, and every column
	''' property then fails with NullReferenceException.
	''' </summary>
	Protected Overridable Sub Initialize()
		' Initialize the TableDefinition object from the Xml definition.
		Dim tableDefinitionFactory As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition
		' Yields the assembly-qualified name "GalveTor.Business.InventoryOnhandView, App_Code", so
		' renaming the class or namespace means updating this literal by hand.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.InventoryOnhandView")
		' Fills the definition object created above with the columns from the XML string.
		tableDefinitionFactory.InitializeTableDefinition(Me.TableDefinition)

		' Initialize additional table properties.
		Me.ConnectionName = tableDefinitionFactory.GetConnectionName()
		' Gives "GalveTor.Business.InventoryOnhandRecord, App_Code"; a rename of the record class
		' must be mirrored here as well.
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.InventoryOnhandRecord")
		Me.ApplicationName = "App_Code"
		
		Me.DataAdapter = New GalveTor.Data.InventoryOnhandSqlView()
		
		

		' The cast throws InvalidCastException if the adapter assigned above is not a
		' MicrosoftDynamicSQLAdapter. It must run after ConnectionName is read from the
		' definition, or the adapter would receive Nothing.
		CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		' Read from the adapter, so this has to stay after the adapter is assigned.
		Me.TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData

	End Sub
	
#End Region

#Region "Convenience methods to get/set values of fields"


	''' <summary>
	''' Returns the Data.StringColumn object that represents the record field Business.InventoryOnhandView.StockCode.
	''' </summary>
	Public ReadOnly Property StockCodeColumn() As BaseClasses.Data.StringColumn
		Get
			' Columns are looked up by position, 0 to 14, in the order the XML definition lists
			' them. Reordering the definition silently remaps every property here, and a column
			' whose type differs from the cast throws InvalidCastException.
			Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.StockCode.
	''' </summary>
	Public Shared ReadOnly Property StockCodeName() As String
		Get
			' Shared, so it goes through InventoryOnhandView.Instance; the first call constructs
			' the singleton and loads the definition.
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.StringColumn object that represents the record field Business.InventoryOnhandView.InventoryName.
	''' </summary>
	Public ReadOnly Property InventoryNameColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.InventoryName.
	''' </summary>
	Public Shared ReadOnly Property InventoryNameName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.StringColumn object that represents the record field Business.InventoryOnhandView.WarehouseName.
	''' </summary>
	Public ReadOnly Property WarehouseNameColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.WarehouseName.
	''' </summary>
	Public Shared ReadOnly Property WarehouseNameName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.StringColumn object that represents the record field Business.InventoryOnhandView.Location.
	''' </summary>
	Public ReadOnly Property LocationColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.Location.
	''' </summary>
	Public Shared ReadOnly Property LocationName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.StringColumn object that represents the record field Business.InventoryOnhandView.PackageCode.
	''' </summary>
	Public ReadOnly Property PackageCodeColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.PackageCode.
	''' </summary>
	Public Shared ReadOnly Property PackageCodeName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.NumberColumn object that represents the record field Business.InventoryOnhandView.OnHand.
	''' </summary>
	Public ReadOnly Property OnHandColumn() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(5), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.OnHand.
	''' </summary>
	Public Shared ReadOnly Property OnHandName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.StringColumn object that represents the record field Business.InventoryOnhandView.UnitCode.
	''' </summary>
	Public ReadOnly Property UnitCodeColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(6), BaseClasses.Data.StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.UnitCode.
	''' </summary>
	Public Shared ReadOnly Property UnitCodeName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(6), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.NumberColumn object that represents the record field Business.InventoryOnhandView.Minimum.
	''' </summary>
	Public ReadOnly Property MinimumColumn() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(7), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.Minimum.
	''' </summary>
	Public Shared ReadOnly Property MinimumName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(7), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.NumberColumn object that represents the record field Business.InventoryOnhandView.Maximum.
	''' </summary>
	Public ReadOnly Property MaximumColumn() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(8), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.Maximum.
	''' </summary>
	Public Shared ReadOnly Property MaximumName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(8), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.NumberColumn object that represents the record field Business.InventoryOnhandView.OrderPoint.
	''' </summary>
	Public ReadOnly Property OrderPointColumn() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(9), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.OrderPoint.
	''' </summary>
	Public Shared ReadOnly Property OrderPointName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(9), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.BooleanColumn object that represents the record field Business.InventoryOnhandView.FinishedProduct.
	''' </summary>
	Public ReadOnly Property FinishedProductColumn() As BaseClasses.Data.BooleanColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(10), BaseClasses.Data.BooleanColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.FinishedProduct.
	''' </summary>
	Public Shared ReadOnly Property FinishedProductName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(10), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.BooleanColumn object that represents the record field Business.InventoryOnhandView.PurchasedMaterial.
	''' </summary>
	Public ReadOnly Property PurchasedMaterialColumn() As BaseClasses.Data.BooleanColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(11), BaseClasses.Data.BooleanColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.PurchasedMaterial.
	''' </summary>
	Public Shared ReadOnly Property PurchasedMaterialName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(11), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.ClobColumn object that represents the record field Business.InventoryOnhandView.Notes.
	''' </summary>
	Public ReadOnly Property NotesColumn() As BaseClasses.Data.ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(12), BaseClasses.Data.ClobColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.Notes.
	''' </summary>
	Public Shared ReadOnly Property NotesName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(12), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.StringColumn object that represents the record field Business.InventoryOnhandView.PackageName.
	''' </summary>
	Public ReadOnly Property PackageNameColumn() As BaseClasses.Data.StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(13), BaseClasses.Data.StringColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.PackageName.
	''' </summary>
	Public Shared ReadOnly Property PackageNameName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(13), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


	''' <summary>
	''' Returns the Data.NumberColumn object that represents the record field Business.InventoryOnhandView.VariantNo.
	''' </summary>
	Public ReadOnly Property VariantNoColumn() As BaseClasses.Data.NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(14), BaseClasses.Data.NumberColumn)
		End Get
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the record field Business.InventoryOnhandView.VariantNo.
	''' </summary>
	Public Shared ReadOnly Property VariantNoName() As String
		Get
			Return CType(InventoryOnhandView.Instance.TableDefinition.ColumnList(14), BaseClasses.Data.BaseColumn).UniqueName
		End Get
	End Property


#End Region

#Region "Shared convenience methods"

	''' <summary>
	''' Returns an array of Business.InventoryOnhandRecord objects.
	''' </summary>
	Public Shared Function GetRecords(ByVal where As String) As InventoryOnhandRecord() 

		' Starts at the first page with the largest batch size BaseTable allows; rows beyond that
		' size are not returned.
		Return GetRecords(where, Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function
	
	''' <summary>
	''' Returns an array of Business.InventoryOnhandRecord objects.
	''' </summary>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As InventoryOnhandRecord() 

		Return GetRecords(where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Returns an array of Business.InventoryOnhandRecord objects.
	''' </summary>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As InventoryOnhandRecord() 

		Dim whereFilter As SqlFilter = Nothing
		' A where clause that is Nothing, empty or only whitespace leaves the filter as Nothing,
		' so every row of the view matches.
		If Not where Is Nothing AndAlso where.Trim() <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		Dim recordList As ArrayList = InventoryOnhandView.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
		' Type.GetType resolves an unqualified name only in the calling assembly or mscorlib. If
		' the record class is moved or renamed it returns Nothing, and ToArray then throws
		' ArgumentNullException.
		Return CType(recordList.ToArray(Type.GetType("GalveTor.Business.InventoryOnhandRecord")), InventoryOnhandRecord())
	End Function
	
   
	' This method is used to return the record count.
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        ' A count needs no ordering, so the sort order is passed as Nothing. An empty where counts
        ' every row.
        Return InventoryOnhandView.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function


	''' <summary>
	''' Returns a single GalveTor.Business.InventoryOnhandRecord object.
	''' </summary>
	Public Shared Function GetRecord(ByVal where As String) As InventoryOnhandRecord

		Return GetRecord(where, Nothing)
	End Function

	''' <summary>
	''' Returns a single GalveTor.Business.InventoryOnhandRecord object.
	''' </summary>
	Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As InventoryOnhandRecord
		Dim whereFilter As SqlFilter = Nothing
		If Not where Is Nothing AndAlso where.Trim() <> "" Then
			whereFilter = New SqlFilter(where)
		End If

		' Asks for only the smallest batch of the first page and keeps its first row. Which row
		' that is depends on orderBy and is not fixed when orderBy is Nothing.
		Dim recordList As ArrayList = InventoryOnhandView.Instance.GetRecordList(whereFilter, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)
		Dim record As InventoryOnhandRecord = Nothing
		If recordList.Count > 0 Then
			record = CType(recordList(0), InventoryOnhandRecord)
		End If
		' Nothing when no row matches, so callers must check before use.
		Return record
	End Function

#End Region

#Region "Convenience methods to get a  DataTable"


	''' <summary>
	''' Returns a DataTable of records that match the specified search criteria.
	''' </summary>
	Public Shared Function GetDataTable(ByVal where As String) As DataTable
		Return InventoryOnhandView.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function


	''' <summary>
	''' Returns a DataTable of records that match the specified search criteria.
	''' </summary>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
		Return InventoryOnhandView.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function


	''' <summary>
	''' Returns a DataTable of records that match the specified search criteria.
	''' </summary>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		Return InventoryOnhandView.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing) 
	End Function

#End Region

#Region "Convenience methods to delete a record"

	''' <summary>
	''' Deletes records from the database that match the specified search criteria.  
	''' </summary>
	Public Shared Sub DeleteRecords(ByVal where As String)
		' Unlike the read methods, an empty or whitespace-only where deletes nothing rather than
		' matching every row.
		If where Is Nothing OrElse where.Trim() = "" Then
			Exit Sub
		End If
		Dim whereFilter As New SqlFilter(where)
		InventoryOnhandView.Instance.DeleteRecordList(whereFilter)
	End Sub

#End Region

#Region "Convenience methods to export record"

	''' <summary>
    ''' Export records from the database that match the specified search criteria and export option.  
	''' </summary>
	Public Shared Function Export(ByVal where As String) As String

        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        ' An empty where exports every row of the view.
        Return InventoryOnhandView.Instance.ExportRecordData(whereFilter)
	End Function

#End Region

End Class
	
End Namespace
