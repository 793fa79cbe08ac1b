' Gives typed, position-based access to the 32 columns of a keyless sales-orders table, plus
' shared helpers that read, count, tabulate, delete and export its rows from a plain where string.
' The constructor calls Initialize, which parses the XML definition, fills the TableDefinition,
' and wires a SalesOrdersSqlView adapter to the same connection name. Every column accessor
' depends on that setup, because it indexes TableDefinition.ColumnList by a fixed position. The
' shared members use the shared SalesOrdersView.Instance rather than Me, so callers need no object
' of their own; each helper turns a non-blank where string into a SqlFilter and hands the work to
' that Instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web
Imports System.Collections
Imports BaseClasses
Imports BaseClasses.Data
Imports GalveTor.Business
Imports GalveTor.Data

#Region "SalesOrdersView Class"
Namespace Business
	''' <summary>
	''' Marked Serializable and derived from KeylessTable; rows are reached only through filters,
	''' never by primary key, which is why every helper takes a where string.
	''' </summary>
	<Serializable()> _
	Public Class BaseSalesOrdersView
		Inherits BaseClasses.Data.KeylessTable

		''' <summary>
		''' Instance field initializer: in VB it runs after the base constructor and before the body
		''' of New, so the XML string is already set when Initialize reads it.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = SalesOrdersDefinition.GetXMLString()

		''' <summary>
		''' Protected, so objects come only from derived classes. Initialize is Overridable, so a
		''' derived override runs here, before the derived class's own field initializers have run.
		''' </summary>
		Protected Sub New()
			Me.Initialize()
		End Sub

		Protected Overridable Sub Initialize()
			' Parses the XML definition once; tableDef supplies both the column layout and the
			' connection name below.
			Dim tableDef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
			Me.TableDefinition = New TableDefinition()
			' Assembly.CreateQualifiedName joins assembly and type as
			' "GalveTor.Business.SalesOrdersView, App_Code". It is set on the fresh
			' TableDefinition before InitializeTableDefinition fills in the rest.
			Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SalesOrdersView")
			tableDef.InitializeTableDefinition(Me.TableDefinition)
			' Must come before the adapter setup, which copies this value into the adapter so both
			' use one connection.
			Me.ConnectionName = tableDef.GetConnectionName()
			' Same qualified form as the table class name; names the record type the table builds
			' for each row.
			Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SalesOrdersRecord")
			Me.ApplicationName = "App_Code"

			' The cast is needed to reach ConnectionName on the concrete SalesOrdersSqlView.
			' AdapterMetaData is copied into the table definition only after the adapter exists,
			' so these three lines must keep their order.
			Me.DataAdapter = New GalveTor.Data.SalesOrdersSqlView
			CType(Me.DataAdapter, GalveTor.Data.SalesOrdersSqlView).ConnectionName = Me.ConnectionName
			Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
			


		End Sub


		#Region "Column Definitions"

		' column definitions

		Public ReadOnly Property ID0Column() As NumberColumn
			Get
				' Position 0 of ColumnList is taken as the ID0 number column. Each accessor
				' depends on the XML definition keeping this order and type; if they differ, the
				' CType throws InvalidCastException.
				Return (CType(Me.TableDefinition.ColumnList(0), NumberColumn))
			End Get
		End Property

		''' <summary>
		''' Shared, so it reads the column from SalesOrdersView.Instance rather than Me. It returns
		''' the column's UniqueName, the name used in filters and sort orders, not a column object.
		''' </summary>
		Public Shared ReadOnly Property ID0Name() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property

		Public ReadOnly Property OrderNoColumn() As StringColumn
			Get
				' Positions 1 to 6 are all StringColumn; changing the order in the XML definition
				' would shift every name below.
				Return (CType(Me.TableDefinition.ColumnList(1), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property OrderNoName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property

		Public ReadOnly Property SalesOfferNoColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(2), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property SalesOfferNoName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property

		Public ReadOnly Property CustomerTitleColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(3), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property CustomerTitleName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(3).UniqueName
			End Get
		End Property

		Public ReadOnly Property CustomerCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(4), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property CustomerCodeName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(4).UniqueName
			End Get
		End Property

		Public ReadOnly Property SalesRepresentativeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(5), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property SalesRepresentativeName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(5).UniqueName
			End Get
		End Property

		Public ReadOnly Property CustomerContactColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(6), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property CustomerContactName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(6).UniqueName
			End Get
		End Property

		Public ReadOnly Property ShipDateColumn() As DateColumn
			Get
				' Position 7 is the first DateColumn; positions 10, 16 and 29 are the others.
				Return (CType(Me.TableDefinition.ColumnList(7), DateColumn))
			End Get
		End Property

		Public Shared ReadOnly Property ShipDateName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(7).UniqueName
			End Get
		End Property

		Public ReadOnly Property FOBColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(8), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property FOBName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(8).UniqueName
			End Get
		End Property

		Public ReadOnly Property CurrencyColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(9), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property CurrencyName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(9).UniqueName
			End Get
		End Property

		Public ReadOnly Property CurrencyDateColumn() As DateColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(10), DateColumn))
			End Get
		End Property

		Public Shared ReadOnly Property CurrencyDateName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(10).UniqueName
			End Get
		End Property

		Public ReadOnly Property SubTotalColumn() As NumberColumn
			Get
				' Positions 11 to 14 form the order-level number columns; the item-level number
				' columns come later, at 18, 21 and 22.
				Return (CType(Me.TableDefinition.ColumnList(11), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property SubTotalName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(11).UniqueName
			End Get
		End Property

		Public ReadOnly Property FreightTotalColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(12), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property FreightTotalName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(12).UniqueName
			End Get
		End Property

		Public ReadOnly Property OtherTotalColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(13), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property OtherTotalName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(13).UniqueName
			End Get
		End Property

		Public ReadOnly Property GrandTotalColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(14), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property GrandTotalName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(14).UniqueName
			End Get
		End Property

		Public ReadOnly Property StatusColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(15), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property StatusName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(15).UniqueName
			End Get
		End Property

		Public ReadOnly Property DeliveryDateColumn() As DateColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(16), DateColumn))
			End Get
		End Property

		Public Shared ReadOnly Property DeliveryDateName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(16).UniqueName
			End Get
		End Property

		Public ReadOnly Property ProductCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(17), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property ProductCodeName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(17).UniqueName
			End Get
		End Property

		Public ReadOnly Property QuantityColumn() As NumberColumn
			Get
				' Positions 17 to 28 hold item-level fields repeated for each line of an order, so
				' several rows can share one OrderNo.
				Return (CType(Me.TableDefinition.ColumnList(18), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property QuantityName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(18).UniqueName
			End Get
		End Property

		Public ReadOnly Property UnitCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(19), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property UnitCodeName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(19).UniqueName
			End Get
		End Property

		Public ReadOnly Property ItemCurrencyColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(20), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property ItemCurrencyName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(20).UniqueName
			End Get
		End Property

		Public ReadOnly Property UnitPriceColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(21), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property UnitPriceName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(21).UniqueName
			End Get
		End Property

		Public ReadOnly Property TotalColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(22), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property TotalName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(22).UniqueName
			End Get
		End Property

		Public ReadOnly Property ProductNameColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(23), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property ProductNameName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(23).UniqueName
			End Get
		End Property

		Public ReadOnly Property StockCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(24), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property StockCodeName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(24).UniqueName
			End Get
		End Property

		Public ReadOnly Property PackageNameColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(25), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property PackageNameName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(25).UniqueName
			End Get
		End Property

		Public ReadOnly Property VariantNameColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(26), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property VariantNameName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(26).UniqueName
			End Get
		End Property

		Public ReadOnly Property PaymentMethodColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(27), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property PaymentMethodName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(27).UniqueName
			End Get
		End Property

		Public ReadOnly Property TermsDescriptionColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(28), StringColumn))
			End Get
		End Property

		Public Shared ReadOnly Property TermsDescriptionName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(28).UniqueName
			End Get
		End Property

		Public ReadOnly Property OrderDateColumn() As DateColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(29), DateColumn))
			End Get
		End Property

		Public Shared ReadOnly Property OrderDateName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(29).UniqueName
			End Get
		End Property

		Public ReadOnly Property DiscountRateColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(30), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property DiscountRateName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(30).UniqueName
			End Get
		End Property

		Public ReadOnly Property TaxRateColumn() As NumberColumn
			Get
				' Position 31 is the last column, so ColumnList is expected to hold at least 32
				' entries.
				Return (CType(Me.TableDefinition.ColumnList(31), NumberColumn))
			End Get
		End Property

		Public Shared ReadOnly Property TaxRateName() As String
			' Name of the unique column
			Get
				Return Global.GalveTor.Business.SalesOrdersView.Instance.TableDefinition.ColumnList(31).UniqueName
			End Get
		End Property

		#End Region  'Column Definitions
		
		#Region "Shared Convenience Methods for returning Records"

		''' <summary>
		''' No sort order, first page, MAX_BATCH_SIZE rows: returns at most one batch, not an
		''' unbounded read.
		''' </summary>
		Public Shared Function GetRecords(ByVal [where] As String) As SalesOrdersRecord()

			Return (SalesOrdersView.GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE))

		End Function 'GetRecords 

		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As SalesOrdersRecord()
			
			Return(SalesOrdersView.GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE))

		End Function 'GetRecords 

		''' <summary>
		''' Central read path used by the other GetRecords and GetDataTable overloads. A Nothing,
		''' empty or whitespace-only where becomes a Nothing filter, not an empty SqlFilter, and it
		''' is passed on that way.
		''' </summary>
		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As SalesOrdersRecord()

			Dim _where As SqlFilter = Nothing
			If [where] IsNot Nothing AndAlso [where].Trim <> "" Then
				_where = New SqlFilter([where])
			End If

			Dim recList As ArrayList = SalesOrdersView.Instance.GetRecordList(_where, orderBy, pageIndex, pageSize)
			' The ArrayList is copied into an array of the record type so the CType to
			' SalesOrdersRecord() succeeds; an element of another type makes ToArray throw
			' InvalidCastException.
			Return CType(recList.ToArray(Type.GetType("GalveTor.Business.SalesOrdersRecord")), SalesOrdersRecord())

		End Function 'GetRecords 

		''' <summary>
		''' Applies the same blank-filter rule as the reads; Nothing is passed for the sort order,
		''' since ordering does not change a count.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal [where] As String) As Long

			Dim _where As SqlFilter = Nothing
			If [where] IsNot Nothing AndAlso [where].Trim <> "" Then
				_where = New SqlFilter([where])
			End If

			Return SalesOrdersView.Instance.GetRecordListCount(_where, Nothing)

		End Function 'GetRecordCount 

		''' <summary>
		''' Passes a typed Nothing as the sort order so the call resolves to the two-argument
		''' overload below.
		''' </summary>
		Public Shared Function GetRecord(ByVal [where] As String) As SalesOrdersRecord
		
			Dim orderBy As SqlBuilderSortOrder = Nothing
			
			Return (SalesOrdersView.GetRecord([where], orderBy))
			
		End Function 'GetRecord

		Public Shared Function GetRecord(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As SalesOrdersRecord

			Dim _where As SqlFilter = Nothing
			If [where] IsNot Nothing AndAlso [where].Trim <> "" Then
				_where = New SqlFilter([where])
			End If

			' Fetches only the first page at MIN_BATCH_SIZE, since just one row is kept: the first
			' record, or Nothing when the list is empty. With no orderBy, which row comes first is
			' left to the data source.
			Dim recList As ArrayList = SalesOrdersView.Instance.GetRecordList(_where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
			Dim rec As SalesOrdersRecord = Nothing
			If recList.Count > 0 Then
				rec = CType(recList(0), SalesOrdersRecord)
			End If

			Return rec

		End Function 'GetRecord

		#End Region

		#Region "Convenience methods to get/set the values of fields without retrieving or instantiating a record object"

		''' <summary>
		''' Reads through GetRecords, so the same blank-filter rule and MAX_BATCH_SIZE limit apply,
		''' then builds the table from the loaded records.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String) As DataTable

			Dim recList() As SalesOrdersRecord = SalesOrdersView.GetRecords([where])

			Return(SalesOrdersView.Instance.CreateDataTable(recList, Nothing))  ' No specific columns

		End Function 'GetDataTable 

		Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable

			Dim recList() As SalesOrdersRecord = SalesOrdersView.GetRecords([where], orderBy)

			Return(SalesOrdersView.Instance.CreateDataTable(recList, Nothing))  ' No specific columns

		End Function 'GetDataTable 

		''' <summary>
		''' Paged form: pageIndex and pageSize pass straight through to GetRecords, so the table
		''' holds one page of records.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

			Dim recList() As SalesOrdersRecord = SalesOrdersView.GetRecords([where], orderBy, pageIndex, pageSize)

			Return(SalesOrdersView.Instance.CreateDataTable(recList, Nothing))  ' No specific columns

		End Function 'GetDataTable 


		#End Region  'GetDataTable methods

		#Region "Convenience methods to delete a record without retrieving or instantiating a record object"

		''' <summary>
		''' Unlike the read helpers, a Nothing or blank where here ends the call at once, so
		''' DeleteRecordList is reached only with a non-blank SqlFilter.
		''' </summary>
		Public Shared Sub DeleteRecords(ByVal [where] As String)

			If [where] Is Nothing OrElse [where].Trim = "" Then
				Exit Sub
			End If

			SalesOrdersView.Instance.DeleteRecordList(New SqlFilter([where]))

		End Sub

		#End Region

		#Region "Convenience method to export records"

		''' <summary>
		''' Uses the read-side rule: a blank where passes a Nothing filter to ExportRecordData, and
		''' the exported data comes back as one string.
		''' </summary>
		Public Shared Function Export(ByVal [where] As String) As String

			Dim _where As SqlFilter = Nothing
			If [where] IsNot Nothing AndAlso [where].Trim <> "" Then
				_where = New SqlFilter([where])
			End If

			Return SalesOrdersView.Instance.ExportRecordData(_where)
		End Function

		#End Region  'Convenience method to export records

	End Class 'BaseSalesOrdersView
End Namespace
#End Region 'SalesOrdersView Class
