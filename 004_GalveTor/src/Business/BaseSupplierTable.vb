#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Imports System
Imports System.Collections

Imports GalveTor.Business


#End Region

  
Namespace Business
' <summary>
' The generated superclass for the <see cref="SupplierTable"></see> class.
' </summary>
' <remarks>
' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
' use the <see cref="SupplierTable.Instance"></see> property.
' </remarks>
' <seealso cref="SupplierTable"></seealso>

<Serializable()> _
Public class BaseSupplierTable
	Inherits PrimaryKeyTable
		
#Region "Shared Fields"
		
	''' <summary>
	''' Read from SupplierDefinition once for each instance. Instance field initializers run before
	''' the rest of New, so this string is already set when New calls Initialize. Shadows hides any
	''' base member with the same name.
	''' </summary>
	Private Shadows Readonly TableDefinitionString As String = GalveTor.Business.SupplierDefinition.GetXMLString()
	
#End Region

#Region "Constructors"
	''' <summary>
	''' Protected, so instances are made only through a subclass. SupplierTable keeps its own
	''' constructor private and exposes one shared instance.
	''' </summary>
	Protected Sub New()
		Initialize()
	End Sub ' New

	''' <summary>
	''' These steps depend on each other. The empty TableDefinition must exist before the XML fills
	''' it. The connection name is read from the XML before the adapter is given it. The adapter
	''' must be created before its metadata is copied into the definition.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim def As New XmlTableDefinition(Me.TableDefinitionString)
		Me.TableDefinition = New TableDefinition
        ' CreateQualifiedName puts the type name first and the assembly after it, giving
        ' "GalveTor.Business.SupplierTable, App_Code". The record class name below is built the
        ' same way.
        Me.TableDefinition.TableClassName = Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierTable")
		def.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = def.GetConnectionName()
		Me.RecordClassName = Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New GalveTor.Data.SupplierSqlTable
		' The adapter gets the connection name that was just read from the table definition, so
		' table and adapter use the same connection.
		CType(Me.DataAdapter, GalveTor.Data.SupplierSqlTable).ConnectionName = Me.ConnectionName
		' This runs last because it needs the adapter created just above.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData		
	End Sub ' Initialize
#End Region ' Constructors
		
#Region "Columns"
  
	''' <summary>
	''' Each column property reads ColumnList by position, so indexes 0 to 22 must follow the column
	''' order of the XML definition. If that order changes, a property returns the wrong column, or
	''' CType throws InvalidCastException when the column type differs.
	''' </summary>
	public ReadOnly Property SupplierCodeColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The shared name properties read the singleton's definition through SupplierTable.Instance,
	''' not this object's. They return the column's UniqueName, not its position.
	''' </summary>
	Public Shared ReadOnly Property SupplierCodeName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	public ReadOnly Property SupplierTitleColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property SupplierTitleName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	public ReadOnly Property CategoryIDColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(2), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CategoryIDName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	public ReadOnly Property PurchaseRepresantativeColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PurchaseRepresantativeName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	public ReadOnly Property SupportRepresantativeColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property SupportRepresantativeName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	public ReadOnly Property SupplierTypeColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(5), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property SupplierTypeName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	public ReadOnly Property ExplanationsColumn() As ClobColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(6), ClobColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ExplanationsName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	public ReadOnly Property CustomerSinceColumn() As DateColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(7), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CustomerSinceName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property

	public ReadOnly Property CurrencyColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(8), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CurrencyName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property

	public ReadOnly Property PictureColumn() As ImageColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(9), ImageColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PictureName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property

	public ReadOnly Property ABNColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(10), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ABNName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property

	public ReadOnly Property ABNBranchColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(11), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ABNBranchName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(11).UniqueName
		End Get
	End Property

	public ReadOnly Property GLExpenseAccountIDColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(12), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property GLExpenseAccountIDName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(12).UniqueName
		End Get
	End Property

	public ReadOnly Property TermsIDColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(13), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property TermsIDName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(13).UniqueName
		End Get
	End Property

	public ReadOnly Property BankAccountIDColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(14), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property BankAccountIDName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(14).UniqueName
		End Get
	End Property

	public ReadOnly Property TaxCodeColumn() As StringColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(15), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property TaxCodeName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(15).UniqueName
		End Get
	End Property

	public ReadOnly Property UseCustomerTaxCodeColumn() As BooleanColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(16), BooleanColumn)
		End Get
	End Property

	Public Shared ReadOnly Property UseCustomerTaxCodeName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(16).UniqueName
		End Get
	End Property

	public ReadOnly Property CreditLimitColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(17), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CreditLimitName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(17).UniqueName
		End Get
	End Property

	public ReadOnly Property CurrentBalanceColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(18), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CurrentBalanceName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(18).UniqueName
		End Get
	End Property

	public ReadOnly Property TotalDepositsColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(19), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property TotalDepositsName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(19).UniqueName
		End Get
	End Property

	public ReadOnly Property LastSaleDateColumn() As DateColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(20), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property LastSaleDateName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(20).UniqueName
		End Get
	End Property

	public ReadOnly Property LastPaymentDateColumn() As DateColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(21), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property LastPaymentDateName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(21).UniqueName
		End Get
	End Property

	public ReadOnly Property HighestInvoiceAmountColumn() As NumberColumn
		Get
			Return CType(MyBase.TableDefinition.ColumnList(22), NumberColumn)
		End Get
	End Property

	Public Shared ReadOnly Property HighestInvoiceAmountName() As String
		Get
			Return SupplierTable.Instance.TableDefinition.ColumnList(22).UniqueName
		End Get
	End Property

#End Region
		
#Region "Shared Methods"


	''' <summary>
	''' Retrieves a record given its id.
	''' </summary>
	''' <returns>If found, the record, otherwise null.</returns>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As SupplierRecord
		' id is the key as text. The overload below takes a KeyValue that has already been built.
		Return CType(MyBase.GetRecordData(id, bMutable), SupplierRecord)
	End Function


	''' <summary>
	''' Retrieves a record given its id.
	''' </summary>
	''' <returns>If found, the record, otherwise null.</returns>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As SupplierRecord
		Return CType(MyBase.GetRecordData(id, bMutable), SupplierRecord)
	End Function


	''' <summary>
	''' Creates a new record with the specified values.
	''' </summary>
	''' <returns>The newly added <see cref="SupplierRecord"/> object.</returns>
	Public Function NewRecord(Byval SupplierCodeValue As string, Byval SupplierTitleValue As string, Byval CategoryIDValue As string, Byval PurchaseRepresantativeValue As string, Byval SupportRepresantativeValue As string, Byval SupplierTypeValue As string, Byval ExplanationsValue As string, Byval CustomerSinceValue As string, Byval CurrencyValue As string, Byval PictureValue As string, Byval ABNValue As string, Byval ABNBranchValue As string, Byval GLExpenseAccountIDValue As string, Byval TermsIDValue As string, Byval BankAccountIDValue As string, Byval TaxCodeValue As string, Byval UseCustomerTaxCodeValue As string, Byval CreditLimitValue As string, Byval CurrentBalanceValue As string, Byval TotalDepositsValue As string, Byval LastSaleDateValue As string, Byval LastPaymentDateValue As string, Byval HighestInvoiceAmountValue As string) As KeyValue
		' Every value arrives as text, and SetString converts it for its column's type. Numbers,
		' dates, the Boolean, the clob and the picture must all be given in a form their columns
		' accept. Unlike the shared helpers, this is an instance method and is reached through
		' SupplierTable.Instance.
		Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
		
		newRec.SetString(SupplierCodeValue, SupplierCodeColumn)
		newRec.SetString(SupplierTitleValue, SupplierTitleColumn)
		newRec.SetString(CategoryIDValue, CategoryIDColumn)
		newRec.SetString(PurchaseRepresantativeValue, PurchaseRepresantativeColumn)
		newRec.SetString(SupportRepresantativeValue, SupportRepresantativeColumn)
		newRec.SetString(SupplierTypeValue, SupplierTypeColumn)
		newRec.SetString(ExplanationsValue, ExplanationsColumn)
		newRec.SetString(CustomerSinceValue, CustomerSinceColumn)
		newRec.SetString(CurrencyValue, CurrencyColumn)
		newRec.SetString(PictureValue, PictureColumn)
		newRec.SetString(ABNValue, ABNColumn)
		newRec.SetString(ABNBranchValue, ABNBranchColumn)
		newRec.SetString(GLExpenseAccountIDValue, GLExpenseAccountIDColumn)
		newRec.SetString(TermsIDValue, TermsIDColumn)
		newRec.SetString(BankAccountIDValue, BankAccountIDColumn)
		newRec.SetString(TaxCodeValue, TaxCodeColumn)
		newRec.SetString(UseCustomerTaxCodeValue, UseCustomerTaxCodeColumn)
		newRec.SetString(CreditLimitValue, CreditLimitColumn)
		newRec.SetString(CurrentBalanceValue, CurrentBalanceColumn)
		newRec.SetString(TotalDepositsValue, TotalDepositsColumn)
		newRec.SetString(LastSaleDateValue, LastSaleDateColumn)
		newRec.SetString(LastPaymentDateValue, LastPaymentDateColumn)
		newRec.SetString(HighestInvoiceAmountValue, HighestInvoiceAmountColumn)
		' Create runs before GetID, so the key returned belongs to the record as created.
		newRec.Create()
		Return newRec.GetID()

	End Function

	''' <summary>
	''' Returns an array of records based on the supplied criteria.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <returns>An array of records that satisfy the supplied criteria.</returns>
	Public Shared Function GetRecords(ByVal where As String) As SupplierRecord()

		' Starts from the first page, with the largest batch size the base table defines.
		Return GetRecords(where, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)

	End Function

	''' <summary>
	''' Returns an array of records based on the supplied criteria, sorted in the specified order.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <param name="orderBy">An <see cref="SqlBuilderSortOrder"></see> object describing the order in which the records should be returned.</param>
	''' <returns>An array of records that satisfy the supplied criteria.</returns>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As SupplierRecord()

		Return GetRecords(where, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)

	End Function

	''' <summary>
	''' Returns an array of records based on the supplied criteria and specified sort order.  The number of records returned is controlled by the pageNumber and pageSize parameters.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <param name="orderBy">An <see cref="SqlBuilderSortOrder"></see> object describing the order in which the records should be returned.</param>
	''' <param name="pageIndex">The zero-based index of the set of records that should be returned (e.g. if 0 is specified, the first 'n' records will be returned).</param>
	''' <param name="pageSize">The maximum number of records that should be returned (0 for all).</param>
	''' <returns>An array of <see cref="SupplierRecord"></see> objects that satisfy the supplied criteria.</returns>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, Byval pageSize as Integer) As SupplierRecord()

		Dim filter As SqlFilter = Nothing
		' A condition that is Nothing, empty or only whitespace, such as "   ", leaves filter as
		' Nothing, so no condition is applied.
		If Not (where Is Nothing OrElse where.Trim() = "") Then
			' Create the SqlFilter object to be used by GetRecordList.
			filter = New SqlFilter(where)
		End If
		
		Dim recList As ArrayList = SupplierTable.Instance.GetRecordList(filter, orderBy, pageIndex, pageSize)
		' Type.GetType with a name that has no assembly part searches only the calling assembly
		' and mscorlib. SupplierRecord must therefore be compiled into the same assembly as this
		' class. Otherwise GetType returns Nothing and ToArray throws.
		Return CType(recList.ToArray(Type.GetType("GalveTor.Business.SupplierRecord")), GalveTor.Business.SupplierRecord())
	End Function

	''' <summary>
	''' Gets a count of records based on the supplied criteria.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <returns>The number of records meeting the condition.</returns>
	Public Shared Function GetRecordCount(ByVal where As String) As Long
		' Create the SqlFilter object to be used by GetRecordListCount.
		Dim filter As SqlFilter = Nothing
		' Same rule as GetRecords: a blank condition counts with no filter.
		If Not (where Is Nothing OrElse where.Trim() = "") Then
			filter = New SqlFilter(where)
		End If
		
		Return SupplierTable.Instance.GetRecordListCount(filter, Nothing)
	End Function


	''' <summary>
	''' Returns the first record based on the supplied criteria.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <returns>A record that satisfies the supplied criteria.</returns>
	Public Shared Overloads Function GetRecord(ByVal where As String) As SupplierRecord

		' A typed Nothing selects the SqlBuilderSortOrder overload. A bare Nothing literal would
		' also fit the overload that takes a String and a Boolean.
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)

	End Function

	''' <summary>
	''' Returns the first record based on the supplied criteria, sorted in the specified order.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <param name="orderBy">An <see cref="SqlBuilderSortOrder"></see> object describing the order in which the records should be returned.</param> 
	''' <returns>A record that satisfies the supplied criteria.</returns>
	Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As SupplierRecord

		Dim filter As SqlFilter = Nothing
		If Not (where Is Nothing OrElse where.Trim() = "") Then
			' Create the SqlFilter object to be used by GetRecordList.
			filter = New SqlFilter(where)
		End If
		
		' Only one row is needed, so the smallest batch is requested from the first page. Without
		' orderBy, which row comes first is left to the query.
		Dim recList As ArrayList = SupplierTable.Instance.GetRecordList(filter, orderBy, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)
		Dim recObj As SupplierRecord = Nothing
		' An empty result gives Nothing rather than an exception.
		If recList.Count > 0 Then
			recObj = CType(recList(0), SupplierRecord)
		End If
		
		Return recObj
	End Function


	''' <summary>
	''' Returns a data table based on the supplied criteria.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <returns>A new data table containing the records satisfying the supplied criteria.</returns>
	''' <remarks>The columns in the data table are restricted to those defined by the fields in the table that can be viewed by the current user.</remarks>
	Public Shared Function GetDataTable(ByVal where As String) As DataTable

		' The whole result is loaded as a record array before the DataTable is built, so every
		' matching record is held in memory at once.
		Dim recordArray As SupplierRecord() = SupplierTable.GetRecords(where)
		Return SupplierTable.Instance.CreateDataTable(recordArray, Nothing)

	End Function

	''' <summary>
	''' Returns a data table based on the supplied criteria, sorted in the specified order.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <param name="orderBy">A <see cref="SqlBuilderSortOrder"/> object describing the order in which the records should be returned.</param>
	''' <returns>A new data table containing the records satisfying the supplied criteria.</returns>
	''' <remarks>The columns in the data table are restricted to those defined by the fields in the table that can be viewed by the current user.</remarks>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable

		Dim recordArray As SupplierRecord() = SupplierTable.GetRecords(where, orderBy)
		Return SupplierTable.Instance.CreateDataTable(recordArray, Nothing)

	End Function

	''' <summary>
	''' Returns a data table based on the supplied criteria and specified sort order.  The number of records returned is controlled by the pageNumber and pageSize parameters.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the condition that records must satisfy to be returned (omit the WHERE keyword).</param>
	''' <param name="orderBy">A <see cref="SqlBuilderSortOrder"/> object describing the order in which the records should be returned.</param>
	''' <param name="pageIndex">The zero-based index of the set of records that should be returned (e.g. if 0 is specified, the first 'n' records will be returned).</param>
	''' <param name="pageSize">The maximum number of records that should be returned (0 for all).</param>
	''' <returns>A new data table containing the records satisfying the supplied criteria.</returns>
	''' <remarks>The columns in the data table are restricted to those defined by the fields in the table that can be viewed by the current user.</remarks>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, Byval pageIndex as Integer, Byval pageSize as Integer) As DataTable

		Dim recordArray As SupplierRecord() = SupplierTable.GetRecords(where, orderBy, pageIndex, pageSize)
		Return SupplierTable.Instance.CreateDataTable(recordArray, Nothing)

	End Function

	''' <summary>
	''' Deletes records based on the supplied criteria.
	''' </summary>
	''' <param name="where">A SQL WHERE clause defining which records should be deleted.</param>
	Public Shared Sub DeleteRecords(Byval where as String)

		' A Nothing or blank condition deletes nothing and returns without notice, while the read
		' helpers treat the same input as no condition. This guard keeps a blank condition from
		' reaching DeleteRecordList without a filter.
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		
		Dim filter As New SqlFilter(where)
		SupplierTable.Instance.DeleteRecordList(filter)

	End Sub
	
	''' <summary>
	''' Convert the set of values into an XML string.
	''' </summary>
	''' <param name="where">A SQL WHERE clause describing the set of records to be exported (omit the WHERE keyword).</param>
	''' <returns>An XML string</returns>
	Public Shared Function Export(ByVal where As String) As String
		Dim filter As SqlFilter = Nothing
		' Unlike DeleteRecords, a blank condition is not rejected here. ExportRecordData is then
		' called with no filter.
		If Not (where Is Nothing OrElse where.Trim() = "") Then
			filter = New SqlFilter(where)
		End If
		Return SupplierTable.Instance.ExportRecordData(filter)
	End Function

#End Region
				
End Class


End Namespace
