#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Data

Imports System.Collections

#End Region

Namespace Business

''' <summary>
''' The base class for the SupplierAddressTable business object. The column accessors read ColumnList by the
''' position that SupplierAddressDefinition gives each column.
''' </summary>
<Serializable()> _
Public Class BaseSupplierAddressTable
	Inherits PrimaryKeyTable

	Private ReadOnly TableDefinitionString As String = SupplierAddressDefinition.GetXMLString()

	Protected Sub New()
		Initialize()
	End Sub

	''' <summary>
	''' Initializes the table with the table definition
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlTable As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierAddressTable")
		xmlTable.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlTable.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierAddressRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New BaseSupplierAddressSqlTable
		CType(Me.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

#Region "Column Objects and Methods"

	''' <summary>
	''' This is the definition object for the SupplierCode column.
	''' </summary>
	Public ReadOnly Property SupplierCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the SupplierCode column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property SupplierCodeName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the AddressTitle column.
	''' </summary>
	Public ReadOnly Property AddressTitleColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the AddressTitle column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property AddressTitleName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Street column.
	''' </summary>
	Public ReadOnly Property StreetColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Street column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property StreetName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Street2 column.
	''' </summary>
	Public ReadOnly Property Street2Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Street2 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Street2Name() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the State column.
	''' </summary>
	Public ReadOnly Property StateColumn() As UsaStateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), UsaStateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the State column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property StateName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the City column.
	''' </summary>
	Public ReadOnly Property CityColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the City column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property CityName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Telephone column.
	''' </summary>
	Public ReadOnly Property TelephoneColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Telephone column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property TelephoneName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Telephone2 column.
	''' </summary>
	Public ReadOnly Property Telephone2Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(7), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Telephone2 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property Telephone2Name() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Fax column.
	''' </summary>
	Public ReadOnly Property FaxColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(8), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Fax column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property FaxName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the ZipCode column.
	''' </summary>
	Public ReadOnly Property ZipCodeColumn() As UsaZipCodeColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(9), UsaZipCodeColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the ZipCode column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property ZipCodeName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Country column.
	''' </summary>
	Public ReadOnly Property CountryColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(10), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Country column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property CountryName() As String
		Get
			Return SupplierAddressTable.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property

#End Region

#Region "Get Methods"

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As SupplierAddressRecord
		Return CType(MyBase.GetRecordData(id, bMutable), SupplierAddressRecord)
	End Function

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As SupplierAddressRecord
		Return CType(MyBase.GetRecordData(id, bMutable), SupplierAddressRecord)
	End Function

	''' <summary>
	''' Creates a new record with the given column values and returns its key.
	''' </summary>
	Public Overloads Function NewRecord(
			ByVal SupplierCodeValue As String, 
			ByVal AddressTitleValue As String, 
			ByVal StreetValue As String, 
			ByVal Street2Value As String, 
			ByVal StateValue As String, 
			ByVal CityValue As String, 
			ByVal TelephoneValue As String, 
			ByVal Telephone2Value As String, 
			ByVal FaxValue As String, 
			ByVal ZipCodeValue As String, 
			ByVal CountryValue As String
		) As KeyValue
		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
		rec.SetString(SupplierCodeValue, SupplierCodeColumn)
		rec.SetString(AddressTitleValue, AddressTitleColumn)
		rec.SetString(StreetValue, StreetColumn)
		rec.SetString(Street2Value, Street2Column)
		rec.SetString(StateValue, StateColumn)
		rec.SetString(CityValue, CityColumn)
		rec.SetString(TelephoneValue, TelephoneColumn)
		rec.SetString(Telephone2Value, Telephone2Column)
		rec.SetString(FaxValue, FaxColumn)
		rec.SetString(ZipCodeValue, ZipCodeColumn)
		rec.SetString(CountryValue, CountryColumn)
		rec.Create()
		Return rec.GetID()
	End Function

	''' <summary>Gets a collection of SupplierAddressRecord objects.</summary>
	Public Shared Overloads Function GetRecords(ByVal where As String) As SupplierAddressRecord()
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As SupplierAddressRecord()
		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As SupplierAddressRecord()
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = SupplierAddressTable.Instance.GetRecordList(qualifiedWhere, orderBy, pageIndex, pageSize)
		Return CType(recordList.ToArray(GetType(SupplierAddressRecord)), SupplierAddressRecord())
	End Function

	''' <summary>Gets the count of SupplierAddressRecord objects given the where clause.</summary>
	Public Shared Overloads Function GetRecordCount(ByVal where As String) As Long
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return SupplierAddressTable.Instance.GetRecordListCount(qualifiedWhere, Nothing)
	End Function

	''' <summary>Gets the first record that matches the where clause.</summary>
	Public Shared Overloads Function GetRecord(ByVal where As String) As SupplierAddressRecord
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As SupplierAddressRecord
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = SupplierAddressTable.Instance.GetRecordList(qualifiedWhere, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As SupplierAddressRecord = Nothing
		If recordList.Count > 0 Then
			record = CType(recordList(0), SupplierAddressRecord)
		End If
		Return record
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String) As DataTable
		Return SupplierAddressTable.Instance.CreateDataTable(CType(GetRecords(where), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		Return SupplierAddressTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		Return SupplierAddressTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy, pageIndex, pageSize), BaseRecord()), Nothing)
	End Function

	''' <summary>Deletes the records that match the where clause; a blank where deletes nothing.</summary>
	Public Shared Overloads Sub DeleteRecords(ByVal where As String)
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		SupplierAddressTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub

	''' <summary>Exports the records that match the where clause.</summary>
	Public Shared Function [Export](ByVal where As String) As String
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return SupplierAddressTable.Instance.ExportRecordData(qualifiedWhere)
	End Function

#End Region

End Class

End Namespace
