Imports System
Imports System.Collections
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Business


''' <summary>
''' The generated superclass for the <see cref="PurchaseOrdersView"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="PurchaseOrdersView"></see> class.
''' </remarks>
''' <seealso cref="PurchaseOrdersView"></seealso>

<Serializable()> _
Public Class BasePurchaseOrdersView
        Inherits BaseClasses.Data.KeylessTable

#Region "Shared Declarations"
        ''' <summary>
        ''' Instance field despite the region name. It is filled from PurchaseOrdersDefinition
        ''' before Initialize runs, because field initializers run after MyBase.New and before the
        ''' rest of the constructor body.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = PurchaseOrdersDefinition.GetXMLString()

#End Region
#Region "Constructor"

    ''' <summary>
    ''' Initializes a new instance of the <see cref="BasePurchaseOrdersView"/> class.
    ''' </summary>
    Protected Sub New()
        ' Initialize is Overridable and is called from the constructor. An override in a derived
        ' class runs before that derived class's own field initializers, so it must not rely on
        ' them.
        Me.Initialize()
    End Sub
    
    ''' <summary>
    ''' Initialize() changes default values to the proper values defined in the Database server or in the Style Guide<br/>
    ''' <br/>Table: PurchaseOrdersView
    ''' </summary>
    Protected Overridable Sub Initialize()

        'If this class has a XML table definition then use the information in the definition
        Dim tableDefinition As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
        ' The TableDefinition object must exist before InitializeTableDefinition fills it from the
        ' XML below.
        Me.TableDefinition = New TableDefinition()
        ' The class name is kept as a string with the assembly name "App_Code". Renaming the
        ' namespace or class means updating this literal by hand, because the compiler will not
        ' catch it.
        Me.TableDefinition.TableClassName = _
            System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.PurchaseOrdersView")
        ' This copies the column list from the XML into Me.TableDefinition. The column properties
        ' below index that list by position.
        tableDefinition.InitializeTableDefinition(Me.TableDefinition)
        ' The connection name comes from the XML definition. It must be set here before it is
        ' pushed into the adapter further down.
        Me.ConnectionName = tableDefinition.GetConnectionName()

        ' Same rule as TableClassName: this string must track the real record class name and
        ' namespace.
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName( _
            "App_Code", "GalveTor.Business.PurchaseOrdersRecord")

        Me.ApplicationName = "App_Code"

        ' Each table instance gets its own adapter object. AdapterMetaData is read from it only
        ' after this line.
        Me.DataAdapter = New GalveTor.Data.PurchaseOrdersSqlView()

        ' This throws InvalidCastException if the adapter is not a MicrosoftDynamicSQLAdapter. It
        ' depends on ConnectionName having been set above. Moving this line before that assignment
        ' would give the adapter an empty connection name.
        CType(Me.DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
        ' This step must follow the adapter creation, since it reads metadata from the adapter
        ' just built.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

#End Region
#Region "Properties"

    ''' <summary>
    ''' The <see cref="NumberColumn" /> for the ID field.
    ''' </summary>
    ''' <value>The number column.</value>
    Public ReadOnly Property ID0Column() As NumberColumn
        Get
            ' Column properties pick columns by position, not by name. Positions 0 to 25 must
            ' match the column order in the XML definition. If a column is reordered there, these
            ' casts either throw InvalidCastException or silently return a different field of the
            ' same type.
            Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="ID0Column" /> for the ID field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property ID0Name() As String
        Get
            ' Shared name properties go through PurchaseOrdersView.Instance. The first such call
            ' therefore forces creation of the singleton, which includes parsing the XML
            ' definition.
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the OrderNo field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property OrderNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="OrderNoColumn" /> for the OrderNo field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property OrderNoName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the SupplierCode field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property SupplierCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="SupplierCodeColumn" /> for the SupplierCode field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property SupplierCodeName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the SupplierTitle field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property SupplierTitleColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="SupplierTitleColumn" /> for the SupplierTitle field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property SupplierTitleName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="DateColumn" /> for the ShipDate field.
    ''' </summary>
    ''' <value>The date column.</value>
    Public ReadOnly Property ShipDateColumn() As DateColumn
        Get
            ' Index 4 must be a DateColumn in the definition, or the cast fails at run time.
            Return CType(Me.TableDefinition.ColumnList(4), DateColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="ShipDateColumn" /> for the ShipDate field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property ShipDateName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="DateColumn" /> for the DeliveryDate field.
    ''' </summary>
    ''' <value>The date column.</value>
    Public ReadOnly Property DeliveryDateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), DateColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="DeliveryDateColumn" /> for the DeliveryDate field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property DeliveryDateName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the Status field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property StatusColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="StatusColumn" /> for the Status field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property StatusName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the StockCode field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property StockCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(7), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="StockCodeColumn" /> for the StockCode field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property StockCodeName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="NumberColumn" /> for the VariantID field.
    ''' </summary>
    ''' <value>The number column.</value>
    Public ReadOnly Property VariantIDColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(8), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="VariantIDColumn" /> for the VariantID field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property VariantIDName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(8).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the PackageCode field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property PackageCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(9), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="PackageCodeColumn" /> for the PackageCode field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property PackageCodeName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(9).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="NumberColumn" /> for the Quantity field.
    ''' </summary>
    ''' <value>The number column.</value>
    Public ReadOnly Property QuantityColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(10), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="QuantityColumn" /> for the Quantity field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property QuantityName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(10).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the UnitCode field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property UnitCodeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(11), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="UnitCodeColumn" /> for the UnitCode field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property UnitCodeName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(11).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="NumberColumn" /> for the UnitPrice field.
    ''' </summary>
    ''' <value>The number column.</value>
    Public ReadOnly Property UnitPriceColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(12), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="UnitPriceColumn" /> for the UnitPrice field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property UnitPriceName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(12).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the ItemCurrency field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property ItemCurrencyColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(13), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="ItemCurrencyColumn" /> for the ItemCurrency field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property ItemCurrencyName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(13).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="NumberColumn" /> for the Total field.
    ''' </summary>
    ''' <value>The number column.</value>
    Public ReadOnly Property TotalColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(14), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="TotalColumn" /> for the Total field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property TotalName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(14).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the InventoryName field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property InventoryNameColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(15), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="InventoryNameColumn" /> for the InventoryName field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property InventoryNameName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(15).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the UnitName field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property UnitNameColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(16), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="UnitNameColumn" /> for the UnitName field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property UnitNameName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(16).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the PackageName field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property PackageNameColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(17), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="PackageNameColumn" /> for the PackageName field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property PackageNameName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(17).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the VariantDescription field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property VariantDescriptionColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(18), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="VariantDescriptionColumn" /> for the VariantDescription field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property VariantDescriptionName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(18).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="NumberColumn" /> for the TaxRate field.
    ''' </summary>
    ''' <value>The number column.</value>
    Public ReadOnly Property TaxRateColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(19), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="TaxRateColumn" /> for the TaxRate field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property TaxRateName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(19).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="NumberColumn" /> for the DiscountRate field.
    ''' </summary>
    ''' <value>The number column.</value>
    Public ReadOnly Property DiscountRateColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(20), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="DiscountRateColumn" /> for the DiscountRate field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property DiscountRateName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(20).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the Currency field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property CurrencyColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(21), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="CurrencyColumn" /> for the Currency field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property CurrencyName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(21).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the PaymentMethod field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property PaymentMethodColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(22), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="PaymentMethodColumn" /> for the PaymentMethod field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property PaymentMethodName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(22).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the TermsDescription field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property TermsDescriptionColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(23), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="TermsDescriptionColumn" /> for the TermsDescription field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property TermsDescriptionName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(23).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="StringColumn" /> for the ShippingMethod field.
    ''' </summary>
    ''' <value>The string column.</value>
    Public ReadOnly Property ShippingMethodColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(24), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="ShippingMethodColumn" /> for the ShippingMethod field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property ShippingMethodName() As String
        Get
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(24).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' The <see cref="DateColumn" /> for the OrderDate field.
    ''' </summary>
    ''' <value>The date column.</value>
    Public ReadOnly Property OrderDateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(25), DateColumn)
        End Get
    End Property

    ''' <summary>
    ''' Return the unique name of the <see cref="OrderDateColumn" /> for the OrderDate field.
    ''' </summary>
    ''' <value>The unique name.</value>
    Public Shared ReadOnly Property OrderDateName() As String
        Get
            ' Index 25 is the last position used, so the definition must hold at least 26 columns.
            Return PurchaseOrdersView.Instance.TableDefinition.ColumnList(25).UniqueName
        End Get
    End Property

#End Region
#Region "Convenience methods to get/set values of fields"


#End Region
#Region "Where Clause"


#End Region
#Region "Shared Convenience Methods"

    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> passed as a parameter.
    ''' </summary>
    ''' <returns><c>Array of <see cref="PurchaseOrdersRecord" /></c></returns>
    Public Shared Function GetRecords(ByVal where As String) As PurchaseOrdersRecord()

        ' This uses the first page and the largest batch size with no sort order. Row order is
        ' then whatever the database returns.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> passed as a parameter.
    ''' </summary>
    ''' <returns><c>Array of <see cref="PurchaseOrdersRecord" /></c></returns>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As PurchaseOrdersRecord()

        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    
    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> passed as a parameter.
    ''' </summary>
    ''' <returns><c>Array of <see cref="PurchaseOrdersRecord" /></c></returns>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As PurchaseOrdersRecord()

        Dim qf As SqlFilter = Nothing
        ' A Nothing, empty or whitespace-only filter leaves qf as Nothing. This means no filter,
        ' so every row is eligible, limited only by paging.
        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            qf = New SqlFilter(where)
        End If

        ' pageIndex and pageSize are passed through unchecked. Their valid ranges are those
        ' accepted by GetRecordList.
        Dim recordList As ArrayList = PurchaseOrdersView.Instance.GetRecordList(qf, orderBy, pageIndex, pageSize)
        ' Type.GetType with a name that has no assembly qualifier only searches the calling
        ' assembly and mscorlib. If PurchaseOrdersRecord lives elsewhere, it returns Nothing and
        ' ToArray throws ArgumentNullException. An empty result gives an empty array, not Nothing.
        Return CType(recordList.ToArray(Type.GetType("GalveTor.Business.PurchaseOrdersRecord")), PurchaseOrdersRecord())
    End Function

    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> passed as a parameter.
    ''' </summary>
    ''' <returns><c>Number of rows</c></returns>
    Public Shared Function GetRecordCount(ByVal where As String) As Long

        ' The same empty-filter rule as GetRecords applies, so a blank filter counts all rows.
        Dim qf As SqlFilter = Nothing
        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            qf = New SqlFilter(where)
        End If

        ' The count ignores paging and ordering, so it can be larger than any single page.
        Return PurchaseOrdersView.Instance.GetRecordListCount(qf, Nothing)
    End Function
    
    ''' <summary>
    '''  Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> passed as a parameter.
    ''' </summary>
    ''' <returns><see cref="PurchaseOrdersRecord" /></returns>
    Public Shared Function GetRecord(ByVal where As String) As PurchaseOrdersRecord
        ' With no ordering, which row comes back when several match is up to the database.
        Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> passed as a parameter.
    ''' </summary>
    ''' <returns><see cref="PurchaseOrdersRecord" /></returns>
    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As PurchaseOrdersRecord

        Dim qf As SqlFilter = Nothing
        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            qf = New SqlFilter(where)
        End If

        ' Only the first row is used, so the smallest batch size is requested to avoid loading
        ' more rows than needed.
        Dim recordList As ArrayList = PurchaseOrdersView.Instance.GetRecordList(qf, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim record As PurchaseOrdersRecord = Nothing
        ' No match returns Nothing rather than throwing. Callers must check for Nothing.
        If (recordList.Count > 0) Then
            record = CType(recordList(0), PurchaseOrdersRecord)
        End If

        ' A filter that matches many rows still yields only one record. No error marks that case.
        Return record
    End Function

    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> 
    ''' and returns result as a DataTable.
    ''' </summary>
    ''' <returns><see cref="DataTable" /></returns>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        ' This fetches at most MAX_BATCH_SIZE records through GetRecords before building the
        ' table, so the whole batch is held in memory twice for a while.
        ' Nothing is passed as the second argument of CreateDataTable, as in every overload here.
        Return PurchaseOrdersView.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> 
    '''  and returns result as a DataTable.
    ''' </summary>
    ''' <returns><see cref="DataTable" /></returns>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
        Return PurchaseOrdersView.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    ''' <summary>
    ''' Convenience method to retrieve records for this table by using the <see href="SqlFilter.html">SqlFilter</see> 
    '''  and returns result as a DataTable.
    ''' </summary>
    ''' <returns><see cref="DataTable" /></returns>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

        ' Paging is applied before the DataTable is built, so the table holds only the requested
        ' page.
        Return PurchaseOrdersView.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    ''' <summary>
    ''' Convenience method to delete a list of records from this table.
    ''' </summary>
    Public Shared Sub DeleteRecords(ByVal where As String)

        ' Unlike the read methods, an empty or whitespace filter here does nothing. It is never
        ' turned into a Nothing filter, which elsewhere in this class means all rows. Keep this
        ' guard so that a blank filter cannot delete the whole view.
        If (where Is Nothing OrElse where.Trim() = "") Then
            Return
        End If

        ' Only a non-blank filter reaches DeleteRecordList.
        Dim qf As New SqlFilter(where)
        PurchaseOrdersView.Instance.DeleteRecordList(qf)
    End Sub

    ''' <summary>
    ''' Exports the records selected by the <see href="SqlFilter.html">SqlFilter</see> passed as a parameter.
    ''' </summary>
    ''' <returns>The exported record data.</returns>
    Public Shared Function Export( ByVal where As String) As String

        ' A blank filter becomes Nothing here, so Export of an empty filter covers every row.
        Dim qf As SqlFilter = Nothing
        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            qf = New SqlFilter(where)
        End If

        Return PurchaseOrdersView.Instance.ExportRecordData(qf)
    End Function


#End Region
#Region "Member Variables"


#End Region
End Class


''' <summary>
''' The default implementation of the <see cref="PurchaseOrdersView"></see> class.
''' </summary>
''' <remarks>
''' This class encapsulates all data functions into a singleton object, an object of which there
''' is only one instance.  The functionality in this class can be accessed as follows:<br/>
''' <c>PurchaseOrdersView.Instance.<see cref="PurchaseOrdersView.GetRecords(string, 'BaseClasses.Data.OrderBy', 'int')">GetRecords()</see>;</c>
''' </remarks>
''' <seealso cref="BasePurchaseOrdersView"></seealso>

<Serializable()> _
Public Class PurchaseOrdersView
        Inherits BasePurchaseOrdersView
        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton
    
    ''' <summary>
    ''' No table state is written, only the helper type. Whatever was serialized, deserialization
    ''' hands back the live singleton instead of a copy. Any per-instance data is therefore not
    ''' carried across serialization.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' SetType makes the formatter build PurchaseOrdersView_SerializationHelper on the way back
        ' in, rather than PurchaseOrdersView. This keeps the private constructor from being
        ' bypassed.
        info.SetType(GetType(PurchaseOrdersView_SerializationHelper))
    End Sub

    ''' <summary>
    ''' The helper must itself be marked Serializable, or the formatter cannot create it during
    ''' deserialization.
    ''' </summary>
    <Serializable()> _
    Private Class PurchaseOrdersView_SerializationHelper
            Implements System.Runtime.Serialization.IObjectReference
            
        ''' <summary>
        ''' IObjectReference lets the formatter swap the helper for this return value. The result is
        ''' always the current Instance, even in another process.
        ''' </summary>
        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
             Return PurchaseOrdersView.Instance
        End Function
        
    End Class
    
    ''' <summary>
    ''' Private constructor restricts instantiation to a single instance.
    ''' </summary>
    Private Sub New()
        ' Private, so the only instance is the one assigned to the Shared Instance field.
        ' Construction runs the full Initialize sequence once for the type.
        MyBase.New()
    End Sub


    ''' <summary>
    ''' This is the single instance of this class.
    ''' </summary>
    Public Shared ReadOnly Instance As PurchaseOrdersView = New PurchaseOrdersView()
#Region "Member Variables"
#End Region

End Class

End Namespace
