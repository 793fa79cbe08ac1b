Imports GalveTor.Data
Imports BaseClasses.Data

Namespace Business

    ' 
    ' The base class for the <see cref="Customer"/> type.
    ' 
    <Serializable()> _
    Public Class BaseCustomerTable
        Inherits BaseClasses.Data.PrimaryKeyTable

        ''' <summary>
        ''' This is an instance field initializer. Visual Basic runs it right after MyBase.New
        ''' returns and before the rest of the constructor, so it is already set when Initialize
        ''' reads it.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = CustomerDefinition.GetXMLString()

        ' Constructor for BaseCustomerTable
        Protected Sub New()
            MyBase.New()
            ' Initialize is overridable and is called from this constructor. An override in a
            ' derived class runs before that class's own field initializers, so it must not depend
            ' on them.
            Initialize()
        End Sub

        ' Initialization method for BaseCustomerTable
        Protected Overridable Sub Initialize()
            Dim _XmlTableDefinition As New XmlTableDefinition(TableDefinitionString)
            ' A fresh TableDefinition must exist before InitializeTableDefinition fills it from
            ' the XML.
            TableDefinition = New TableDefinition()
            ' This builds "GalveTor.Business.CustomerTable, App_Code", a type name qualified with
            ' the App_Code assembly.
            TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerTable")
            _XmlTableDefinition.InitializeTableDefinition(TableDefinition)
            ' The connection name comes from the definition XML. It must be read here, before the
            ' adapter is created and given it below.
            ConnectionName = _XmlTableDefinition.GetConnectionName()

            RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerRecord")
            ApplicationName = "App_Code"

            DataAdapter = New CustomerSqlTable()
            ' The cast throws InvalidCastException if CustomerSqlTable does not derive from
            ' MicrosoftDynamicSQLAdapter.
            CType(DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName
            ' This is copied last, after the adapter exists, so the table definition carries that
            ' adapter's metadata.
            TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData

        End Sub


        ' Property for accessing the CustomerCode column.
        Public ReadOnly Property CustomerCodeColumn() As BaseClasses.Data.StringColumn
            Get
                ' Column accessors index ColumnList by position, from 0 for CustomerCode to 23 for
                ' HighestInvoiceAmount. If the definition reorders its columns, these indexes
                ' point at other columns. A cast that no longer matches the column's type throws
                ' InvalidCastException.
                Return CType((TableDefinition.ColumnList(0)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CustomerCodeName() As String
            Get
                ' The shared name accessors read through CustomerTable.Instance. They need no
                ' table object from the caller, but they do use the shared instance and its
                ' definition.
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the CustomerTitle column.
        Public ReadOnly Property CustomerTitleColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(1)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CustomerTitleName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the CategoryID column.
        Public ReadOnly Property CategoryIDColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(2)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CategoryIDName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the SalesRepresantative column.
        Public ReadOnly Property SalesRepresantativeColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(3)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property SalesRepresantativeName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the SupportRepresantative column.
        Public ReadOnly Property SupportRepresantativeColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(4)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property SupportRepresantativeName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the CustomerType column.
        Public ReadOnly Property CustomerTypeColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(5)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CustomerTypeName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the WebPassword column.
        Public ReadOnly Property WebPasswordColumn() As BaseClasses.Data.PasswordColumn
            Get
                ' This column is cast to PasswordColumn, not StringColumn, so the definition must
                ' give it that type.
                Return CType((TableDefinition.ColumnList(6)), BaseClasses.Data.PasswordColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property WebPasswordName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(6), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the Explanations column.
        Public ReadOnly Property ExplanationsColumn() As BaseClasses.Data.ClobColumn
            Get
                Return CType((TableDefinition.ColumnList(7)), BaseClasses.Data.ClobColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property ExplanationsName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(7), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the CustomerSince column.
        Public ReadOnly Property CustomerSinceColumn() As BaseClasses.Data.DateColumn
            Get
                Return CType((TableDefinition.ColumnList(8)), BaseClasses.Data.DateColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CustomerSinceName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(8), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the Currency column.
        Public ReadOnly Property CurrencyColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(9)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CurrencyName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(9), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the Picture column.
        Public ReadOnly Property PictureColumn() As BaseClasses.Data.ImageColumn
            Get
                Return CType((TableDefinition.ColumnList(10)), BaseClasses.Data.ImageColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property PictureName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(10), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the ABN column.
        Public ReadOnly Property ABNColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(11)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property ABNName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(11), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the ABNBranch column.
        Public ReadOnly Property ABNBranchColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(12)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property ABNBranchName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(12), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the GLIncomeAccountID column.
        Public ReadOnly Property GLIncomeAccountIDColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(13)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property GLIncomeAccountIDName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(13), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the TermsID column.
        Public ReadOnly Property TermsIDColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(14)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property TermsIDName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(14), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the BankAccountID column.
        Public ReadOnly Property BankAccountIDColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(15)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property BankAccountIDName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(15), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the TaxCode column.
        Public ReadOnly Property TaxCodeColumn() As BaseClasses.Data.StringColumn
            Get
                Return CType((TableDefinition.ColumnList(16)), BaseClasses.Data.StringColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property TaxCodeName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(16), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the UseCustomerTaxCode column.
        Public ReadOnly Property UseCustomerTaxCodeColumn() As BaseClasses.Data.BooleanColumn
            Get
                Return CType((TableDefinition.ColumnList(17)), BaseClasses.Data.BooleanColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property UseCustomerTaxCodeName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(17), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the CreditLimit column.
        Public ReadOnly Property CreditLimitColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(18)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CreditLimitName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(18), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the CurrentBalance column.
        Public ReadOnly Property CurrentBalanceColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(19)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property CurrentBalanceName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(19), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the TotalDeposits column.
        Public ReadOnly Property TotalDepositsColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(20)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property TotalDepositsName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(20), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the LastSaleDate column.
        Public ReadOnly Property LastSaleDateColumn() As BaseClasses.Data.DateColumn
            Get
                Return CType((TableDefinition.ColumnList(21)), BaseClasses.Data.DateColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property LastSaleDateName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(21), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the LastPaymentDate column.
        Public ReadOnly Property LastPaymentDateColumn() As BaseClasses.Data.DateColumn
            Get
                Return CType((TableDefinition.ColumnList(22)), BaseClasses.Data.DateColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property LastPaymentDateName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(22), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Property for accessing the HighestInvoiceAmount column.
        Public ReadOnly Property HighestInvoiceAmountColumn() As BaseClasses.Data.NumberColumn
            Get
                Return CType((TableDefinition.ColumnList(23)), BaseClasses.Data.NumberColumn)
            End Get
        End Property

        ' This Shared property provides direct access to the column definition
        ' This is useful for referring to columns in searches
        Public Shared ReadOnly Property HighestInvoiceAmountName() As String
            Get
                Return CType(CustomerTable.Instance.TableDefinition.ColumnList(23), BaseClasses.Data.BaseColumn).UniqueName
            End Get
        End Property

        ' Get a record from the datastore based on the primary key.
        Public Overloads Function GetRecord(id As String, ByVal bMutable As Boolean) As CustomerRecord
            ' The key is taken as text. CType passes a Nothing result through as Nothing, and
            ' throws InvalidCastException if the object returned is not a CustomerRecord.
            Return CType(MyBase.GetRecordData(id, bMutable), CustomerRecord)
        End Function

        ' Get a record from the datastore based on the primary key.
        Public Overloads Function GetRecord(id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As CustomerRecord

            Return CType(MyBase.GetRecordData(id, bMutable), CustomerRecord)
        End Function

        ' Create a new record and commit it to the database.
        Public Overloads Function NewRecord(CustomerCodeValue As String, CustomerTitleValue As String, CategoryIDValue As String, SalesRepresantativeValue As String, SupportRepresantativeValue As String, CustomerTypeValue As String, WebPasswordValue As String, ExplanationsValue As String, CustomerSinceValue As String, CurrencyValue As String, PictureValue As String, ABNValue As String, ABNBranchValue As String, GLIncomeAccountIDValue As String, TermsIDValue As String, BankAccountIDValue As String, TaxCodeValue As String, UseCustomerTaxCodeValue As String, CreditLimitValue As String, CurrentBalanceValue As String, TotalDepositsValue As String, LastSaleDateValue As String, LastPaymentDateValue As String, HighestInvoiceAmountValue As String) As BaseClasses.Data.KeyValue

            ' Every value arrives as a string, and its position decides which column it lands in.
            ' Swapping two arguments still compiles without error.
            Dim rec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)

            ' SetString passes text to each column. Number, date, boolean, image and password
            ' columns therefore also receive their values in string form here.
            rec.SetString(CustomerCodeValue, CustomerCodeColumn)
            rec.SetString(CustomerTitleValue, CustomerTitleColumn)
            rec.SetString(CategoryIDValue, CategoryIDColumn)
            rec.SetString(SalesRepresantativeValue, SalesRepresantativeColumn)
            rec.SetString(SupportRepresantativeValue, SupportRepresantativeColumn)
            rec.SetString(CustomerTypeValue, CustomerTypeColumn)
            rec.SetString(WebPasswordValue, WebPasswordColumn)
            rec.SetString(ExplanationsValue, ExplanationsColumn)
            rec.SetString(CustomerSinceValue, CustomerSinceColumn)
            rec.SetString(CurrencyValue, CurrencyColumn)
            rec.SetString(PictureValue, PictureColumn)
            rec.SetString(ABNValue, ABNColumn)
            rec.SetString(ABNBranchValue, ABNBranchColumn)
            rec.SetString(GLIncomeAccountIDValue, GLIncomeAccountIDColumn)
            rec.SetString(TermsIDValue, TermsIDColumn)
            rec.SetString(BankAccountIDValue, BankAccountIDColumn)
            rec.SetString(TaxCodeValue, TaxCodeColumn)
            rec.SetString(UseCustomerTaxCodeValue, UseCustomerTaxCodeColumn)
            rec.SetString(CreditLimitValue, CreditLimitColumn)
            rec.SetString(CurrentBalanceValue, CurrentBalanceColumn)
            rec.SetString(TotalDepositsValue, TotalDepositsColumn)
            rec.SetString(LastSaleDateValue, LastSaleDateColumn)
            rec.SetString(LastPaymentDateValue, LastPaymentDateColumn)
            rec.SetString(HighestInvoiceAmountValue, HighestInvoiceAmountColumn)
            ' Create commits the record. The key is read only after this call.
            rec.Create()

            Return rec.GetID()
        End Function

        ''' <summary>
        ''' With no order or page given, this returns at most MAX_BATCH_SIZE records from page
        ''' MIN_PAGE_NUMBER. Rows beyond that size are not returned.
        ''' </summary>
        Public Shared Function GetRecords(where As String) As CustomerRecord()
            Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Shared Function GetRecords(where As String, orderBy As SqlBuilderSortOrder) As CustomerRecord()
            Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Shared Function GetRecords(where As String, orderBy As SqlBuilderSortOrder, pageIndex As Integer, pageSize As Integer) As CustomerRecord()
            Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
            ' A blank or whitespace-only where becomes a Nothing filter rather than an empty
            ' SqlFilter. Any other where text goes into SqlFilter exactly as given.
            If where IsNot Nothing AndAlso where.Trim() <> "" Then
                whereFilter = New BaseClasses.Data.SqlFilter(where)
            End If

            Dim recordList As ArrayList = CustomerTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
            ' The type name has no assembly part, so Type.GetType searches only the calling
            ' assembly and mscorlib. If it returns Nothing, ToArray throws ArgumentNullException.
            ' An element of any other type makes ToArray throw InvalidCastException.
            Return CType(recordList.ToArray(Type.GetType("GalveTor.Business.CustomerRecord")), CustomerRecord())
        End Function

        ''' <summary>
        ''' The count is not limited by a page size, unlike GetRecords.
        ''' </summary>
        Public Shared Function GetRecordCount(where As String) As Long
            Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim() <> "" Then
                whereFilter = New BaseClasses.Data.SqlFilter(where)
            End If

            Return CustomerTable.Instance.GetRecordListCount(whereFilter, Nothing)
        End Function

        ' Get the first record that matches the where clause.
        Public Overloads Shared Function GetRecord(where As String) As CustomerRecord
            ' A typed Nothing selects the overload that takes SqlBuilderSortOrder. A bare Nothing
            ' would also fit the overload that takes a String and a Boolean.
            Dim orderByClause As SqlBuilderSortOrder = Nothing
            Return GetRecord(where, orderByClause)
        End Function

        ' Get the first record that matches the where clause in the given order.
        Public Overloads Shared Function GetRecord(where As String, orderBy As SqlBuilderSortOrder) As CustomerRecord
            Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim() <> "" Then
                whereFilter = New BaseClasses.Data.SqlFilter(where)
            End If

            ' Only MIN_BATCH_SIZE rows of the first page are requested, since just the first match
            ' is used. When orderBy is Nothing, this code does not decide which row comes first.
            Dim recordList As ArrayList = CustomerTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

            Dim record As CustomerRecord = Nothing
            ' When no row matches, the method returns Nothing rather than throwing.
            If recordList.Count > 0 Then
                record = CType(recordList(0), CustomerRecord)
            End If

            Return record
        End Function

        ''' <summary>
        ''' The table is built from GetRecords, so it holds at most MAX_BATCH_SIZE rows.
        ''' </summary>
        Public Shared Function GetDataTable(where As String) As System.Data.DataTable
            Return CustomerTable.Instance.CreateDataTable(GetRecords(where), Nothing)
        End Function

        Public Shared Function GetDataTable(where As String, orderBy As SqlBuilderSortOrder) As System.Data.DataTable

            Return CustomerTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
        End Function

        ''' <summary>
        ''' Only the requested page is loaded and converted to a DataTable.
        ''' </summary>
        Public Shared Function GetDataTable(where As String, orderBy As SqlBuilderSortOrder, pageIndex As Integer, pageSize As Integer) As System.Data.DataTable

            Return CustomerTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
        End Function

        ' Delete a group of records that match the where.
        Public Shared Sub DeleteRecords(where As String)
            ' A blank where returns without deleting anything. Unlike the read methods, an empty
            ' clause never reaches DeleteRecordList as a Nothing filter.
            If where Is Nothing OrElse where.Trim() = "" Then
                Return
            End If
            Dim whereFilter As New BaseClasses.Data.SqlFilter(where)

            CustomerTable.Instance.DeleteRecordList(whereFilter)
        End Sub

        ' To export table data.
        Public Shared Function Export(where As String) As String
            ' A blank where becomes a Nothing filter here, as in the read methods.
            Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim() <> "" Then
                whereFilter = New BaseClasses.Data.SqlFilter(where)
            End If

            Return CustomerTable.Instance.ExportRecordData(whereFilter)
        End Function
    End Class
End Namespace
