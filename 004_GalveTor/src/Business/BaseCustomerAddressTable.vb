#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System.Data.SqlClient

Imports GalveTor.Data

Imports System.Collections


#End Region

#Region "BaseCustomerAddressTable class (generated)"

Namespace Business

''' <summary>
''' Generated Base Class for the CustomerAddressTable Business Object (do not change)
''' </summary>
<Serializable()> _
public class BaseCustomerAddressTable
	Inherits PrimaryKeyTable

	#Region "Constructors"
	
	''' <summary>
	''' Field initializers run before the constructor body, so this string is already set when New
	''' calls Initialize.
	''' </summary>
	Private Readonly TableDefinitionString As String = CustomerAddressDefinition.GetXMLString()

	' constructor
	protected Sub New()
	    
		' The constructor is protected, so callers reach the table through
		' CustomerAddressTable.Instance, as the shared members below do.
		Initialize()
	    
	End Sub

	''' <summary>
	''' Initializes the table with the table definition
	''' </summary>
	protected overridable Sub Initialize()

		Dim xmlTable As New XmlTableDefinition(TableDefinitionString)
		me.TableDefinition = New TableDefinition()
		' CreateQualifiedName puts the type name first, giving
		' "GalveTor.Business.CustomerAddressTable, App_Code", so the class must be compiled into
		' the App_Code assembly.
		me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerAddressTable")

		' This fills ColumnList from the XML. Every column accessor below reads that list by
		' position, so none of them work until this call has run.
		xmlTable.InitializeTableDefinition(me.TableDefinition)

		' The connection name is read here because it is copied onto the adapter below. Reading it
		' after that copy would give the adapter no connection.
		Me.ConnectionName = xmlTable.GetConnectionName()

		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code","GalveTor.Business.CustomerAddressRecord")

		Me.ApplicationName = "App_Code"

        ' CustomerAddressSqlTable must derive from MicrosoftDynamicSQLAdapter. Otherwise the CType
        ' on the next line throws InvalidCastException.
        Me.DataAdapter = New CustomerAddressSqlTable

		CType(Me.DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		' This runs after the adapter is assigned, because AdapterMetaData is read from it and
		' DataAdapter is still Nothing before that.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

	End Sub

	#End Region

	#Region "Column Objects and Methods"
    
	''' <summary>
	''' This is the definition object for the CustomerCode column.
	''' </summary>
	Public ReadOnly Property CustomerCodeColumn() As StringColumn
		Get
			' Index 0 must match this column's position in the definition XML. CType throws
			' InvalidCastException if the column there is not a StringColumn.
			Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the CustomerCode column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property CustomerCodeName() As String
		Get
			' This is shared, so it reads through CustomerAddressTable.Instance rather than Me,
			' using the same index as CustomerCodeColumn.
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(0).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(1).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(2).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property
    
	''' <summary>
	''' This is the definition object for the State column.
	''' </summary>
	Public ReadOnly Property StateColumn() As UsaStateColumn
		Get
			' The state column is a UsaStateColumn, not a StringColumn, so the cast type must stay
			' in step with the definition.
			Return CType(Me.TableDefinition.ColumnList(4), UsaStateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the State column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property StateName() As String
		Get
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(4).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(5).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(6).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(7).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property
    
	''' <summary>
	''' This is the definition object for the ZipCode column.
	''' </summary>
	Public ReadOnly Property ZipCodeColumn() As UsaZipCodeColumn
		Get
			' The zip code column is a UsaZipCodeColumn, so the cast type must stay in step with
			' the definition.
			Return CType(Me.TableDefinition.ColumnList(9), UsaZipCodeColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the ZipCode column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property ZipCodeName() As String
		Get
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(9).UniqueName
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
			Return CustomerAddressTable.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property
    
	#End Region
        
	#Region "Where Clause"
        
    #End Region
        
	#Region "Get Methods"
	
	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	''' <returns>CustomerAddressRecord</returns>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CustomerAddressRecord
		Return CType(MyBase.GetRecordData(id, bMutable), CustomerAddressRecord)
	End Function

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	''' <returns>CustomerAddressRecord</returns>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As CustomerAddressRecord
		Return CType(MyBase.GetRecordData(id, bMutable), CustomerAddressRecord)
	End Function

	''' <summary>
	''' Creates a new record with the given column values.
	''' </summary>
	''' <returns>KeyValue for the record</returns>
   	public Overloads Function NewRecord(
			ByVal CustomerCodeValue As String, 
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

		' CreateRecord's result must implement IPrimaryKeyRecord, or CType throws
		' InvalidCastException.
		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
		
			rec.SetString(CustomerCodeValue, CustomerCodeColumn)
			rec.SetString(AddressTitleValue, AddressTitleColumn)
			rec.SetString(StreetValue, StreetColumn)
			rec.SetString(Street2Value, Street2Column)
			' State and ZipCode are also set from plain strings through SetString, although their
			' columns are typed UsaStateColumn and UsaZipCodeColumn.
			rec.SetString(StateValue, StateColumn)
			rec.SetString(CityValue, CityColumn)
			rec.SetString(TelephoneValue, TelephoneColumn)
			rec.SetString(Telephone2Value, Telephone2Column)
			rec.SetString(FaxValue, FaxColumn)
			rec.SetString(ZipCodeValue, ZipCodeColumn)
			rec.SetString(CountryValue, CountryColumn)
	    ' All values are set before Create, so the new row is written with them. GetID is read
	    ' after Create so it returns the key of the stored record.
	    rec.Create()

		return rec.GetID()
	End Function
	
	''' <summary>Gets a collection of CustomerAddressRecord objects.</summary>
	''' <param name="where">The sql where clause.  If empty then gets all records.</param>
	''' <returns></returns>
	Public shared Overloads Function GetRecords(
		ByVal where As String) As CustomerAddressRecord()

		' This asks for the first page at BaseTable's largest batch size, with no sort order, so
		' row order is left to the database.
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)

	End Function

	''' <summary>Gets a collection of CustomerAddressRecord objects.</summary>
	''' <param name="where">The sql where clause.  If empty then gets all records.</param>
	''' <param name="orderBy">The sql order by clause.</param>
    ''' <returns></returns>
	Public shared Overloads Function GetRecords(
		ByVal where As String, 
		ByVal orderBy As SqlBuilderSortOrder) As CustomerAddressRecord()

		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)

	End Function

	''' <summary>Gets a collection of CustomerAddressRecord objects.</summary>
	''' <param name="where">The sql where clause.  If empty then gets all records.</param>
	''' <param name="orderBy">The sql order by clause.</param>
	''' <param name="pageIndex">The Page Index of the result.</param>
    ''' <param name="pageSize">The Page Size of the result.</param>
	''' <returns></returns>
	Public shared Overloads Function GetRecords(
			ByVal where As String,
			ByVal orderBy As SqlBuilderSortOrder, 
			ByVal pageIndex As Integer, 
			ByVal pageSize As Integer 
		) As CustomerAddressRecord()

		Dim qualifiedWhere As SqlFilter = Nothing
		' A where that is Nothing, empty or only whitespace leaves the filter as Nothing, which
		' reads every row. Any other text goes to SqlFilter unchanged.
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = new SqlFilter(where)
		End If
		Dim recordList As ArrayList = CustomerAddressTable.Instance.GetRecordList(qualifiedWhere, orderBy, pageIndex, pageSize)
		' Passing the element type makes ToArray build a CustomerAddressRecord array, so the CType
		' succeeds. A name without an assembly only resolves in the calling assembly or mscorlib.
		' If GetType returns Nothing, ToArray throws ArgumentNullException.
		Return CType(recordList.ToArray(Type.GetType("GalveTor.Business.CustomerAddressRecord")), CustomerAddressRecord())
	End Function

	''' <summary>Gets the count of CustomerAddressRecord objects given the where clause.</summary>
	''' <param name="where">The sql where clause.  If empty, it counts all records.</param>
	''' <returns></returns>
	Public shared Overloads Function GetRecordCount(ByVal where As String) As Long

        Dim qualifiedWhere As SqlFilter = Nothing
		' A blank where counts every row.
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = new SqlFilter(where)
		End If
		Return CustomerAddressTable.Instance.GetRecordListCount(qualifiedWhere, Nothing)
	End Function
    
	''' <summary>
	''' Gets a single record given a where clause.
	''' </summary>
	''' <param name="where">The sql where clause, if empty then gets all records.</param>
    ''' <returns></returns>
    Public Shared Overloads Function GetRecord(
		ByVal where As String) As CustomerAddressRecord

        Dim orderBy As SqlBuilderSortOrder = Nothing
        ' With no sort order, the row that comes first among several matches is up to the
        ' database.
        return GetRecord(where, orderBy)

    End Function

	''' <summary>
	''' Gets a single record given a where clause.
    ''' </summary>
	''' <param name="where">The sql where clause.  If empty then gets all records.</param>
	''' <param name="orderBy">The sql order by clause.</param>
	''' <returns></returns>
	Public Shared Overloads Function GetRecord(
			ByVal where As String, 
			ByVal orderBy As SqlBuilderSortOrder
		) As CustomerAddressRecord

		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = new SqlFilter(where)
		End If

		' Only the first page at MIN_BATCH_SIZE is requested, and only element 0 is used.
		Dim recordList As ArrayList = CustomerAddressTable.Instance.GetRecordList(qualifiedWhere, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As CustomerAddressRecord = Nothing
		If recordList.Count > 0 Then
			record = CType(recordList(0),CustomerAddressRecord)
		End If
		
		' The result is Nothing when no row matched.
		Return record
	End Function

	Public Shared Overloads Function GetDataTable(
			ByVal where As String
		) As DataTable

		' This goes through GetRecords, so a blank where puts every row in the table.
		' Passing the array as BaseRecord() relies on array covariance, which needs
		' CustomerAddressRecord to derive from BaseRecord.
		Return CustomerAddressTable.Instance.CreateDataTable(
			GetRecords(where),Nothing)

	End Function

	Public Shared Overloads Function GetDataTable(
			ByVal where As String,
			ByVal orderBy As SqlBuilderSortOrder
		) As DataTable

		Return CustomerAddressTable.Instance.CreateDataTable(
			GetRecords(where, orderBy),Nothing)

	End Function

	Public Shared Overloads Function GetDataTable(
			ByVal where As String,
			ByVal orderBy As SqlBuilderSortOrder,
			ByVal pageIndex As Integer,
			ByVal pageSize As Integer
		) As DataTable

		Return CustomerAddressTable.Instance.CreateDataTable(
			GetRecords(where, orderBy, pageIndex, pageSize),Nothing)

	End Function
    
	''' <summary>Deletes a batch of records.</summary>
	''' <param name="where">The sql where clause.  If empty then deletes all records.</param>
    Public Shared Overloads Sub DeleteRecords(
		ByVal where As String)

	
		' Despite the summary, a where that is Nothing or blank returns without deleting anything.
		' DeleteRecordList is therefore only ever called with a filter.
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If

		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = new SqlFilter(where)
		End If
		CustomerAddressTable.Instance.DeleteRecordList(qualifiedWhere)

	End Sub

	''' <summary>
	''' Exports the data given a where clause and returns the data in XML format.
	''' </summary>
	''' <param name="where">The SQL where clause used.</param>
	''' <returns>Returns the data in XML format.</returns>
	Public Shared Function [Export](ByVal where as String) As String

		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			' A blank where exports every row.
			qualifiedWhere = new SqlFilter(where)
		End If
		Return CustomerAddressTable.Instance.ExportRecordData(qualifiedWhere)
	End Function
	
	#End Region
		
	#Region "Properties"
    
    #End Region

End Class

End Namespace

#End Region
