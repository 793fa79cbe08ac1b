Imports System
Imports System.Collections
Imports GalveTor.Data
Imports System.Data
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

  ''' <summary>
  ''' The generated superclass for the <see cref="ShowProductTablePageQuery"></see> class.
  ''' </summary>
  ''' <remarks>
  ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
  ''' use the methods of the <see cref="ShowProductTablePageQuery"></see> class.
  ''' </remarks>
  ''' <seealso cref="ShowProductTablePageQuery"></seealso>
  
  <Serializable()> _
  Public Class BaseShowProductTablePageQuery
    Inherits VirtualTable
  
    ''' <summary>
    ''' Instance field initializers run before the constructor body, so this XML is already loaded
    ''' when New calls Initialize.
    ''' </summary>
    Private Readonly TableDefinitionString As String = Global.GalveTor.Business.ShowProductTablePageDefinition.GetXMLString()
  
    ''' <summary>
    ''' Protected, so callers do not create query objects directly; the shared helpers below all go
    ''' through ShowProductTablePageQuery.Instance.
    ''' </summary>
    Protected Sub New()
      Me.Initialize()
    End Sub
  
    ''' <summary>
    ''' The order matters. The table definition is filled from the XML before the class names and
    ''' FROM table are set, and the adapter is created before its metadata is copied onto the
    ''' definition and its connection name is set.
    ''' </summary>
    Protected Overridable Sub Initialize()
  
      Dim schema As XmlTableDefinition = New XmlTableDefinition(Me.TableDefinitionString)
      Me.TableDefinition = New TableDefinition
      schema.InitializeTableDefinition(Me.TableDefinition)
    
      Me.TableDefinition.TableClassName = "GalveTor.Business.ShowProductTablePageQuery, App_Code"
      ' The query reads from the Product table's definition under the alias Product, and the join
      ' filter below uses that same alias.
      Me.TableDefinition.VirtualFromClauseTable = CType(Global.BaseClasses.Data.BaseTable.CreateInstance("GalveTor.Business.ProductTable, App_Code").TableDefinition, BaseClasses.Data.TableDefinition) 
      Me.TableDefinition.VirtualFromClauseTableAlias = "Product"
      ' The connection name comes from the XML definition and is pushed to the adapter below, so
      ' the definition and the adapter use the same connection.
      Me.ConnectionName = schema.GetConnectionName()
    
      Me.RecordClassName = "GalveTor.Business.ShowProductTablePageRecord, App_Code"
      Me.ApplicationName = "App_Code"
      Me.DataAdapter = New ShowProductTablePageSqlQuery()
      
      Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
      ' CType throws InvalidCastException if the adapter is not a MicrosoftDynamicSQLAdapter.
      CType(Me.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
    
    End Sub
  
    
    ''' <summary>
    ''' The getter builds the filter on first read, so a subclass can supply its own join by
    ''' overriding CreateInnerFilter. Setting Nothing makes the next read rebuild the default join.
    ''' </summary>
    Public Overrides Property InnerFilter() As BaseFilter
      Get
        ' make sure it's not called before Initialize()
        If MyBase.InnerFilter Is Nothing Then
          MyBase.InnerFilter = CreateInnerFilter()
        End If
        Return MyBase.InnerFilter
      End Get
      Set(ByVal Value As BaseFilter)
        MyBase.InnerFilter = Value
      End Set
    End Property
    
    Protected Overridable Function CreateInnerFilter() As BaseFilter
    
      Dim filters As CompoundFilter = New CompoundFilter(CompoundFilter.CompoundingOperators.And_Operator, Nothing)
      ' This joins Product.ProductCode to ProductPicture.ProductCode and to ProductRevision.ProductCode
      ' by equality. The columns are looked up by unique name in this query's own definition, so
      ' renaming any one in the XML breaks the lookup.
      filters.AddFilter(New ColumnJoinFilter(BaseTable.CreateInstance("GalveTor.Business.ShowProductTablePageQuery, App_Code").TableDefinition.ColumnList.GetByUniqueName("Product.ProductCode"), new IdentifierAliasInfo("Product", Nothing), BaseTable.CreateInstance("GalveTor.Business.ShowProductTablePageQuery, App_Code").TableDefinition.ColumnList.GetByUniqueName("ProductPicture.ProductCode"), new IdentifierAliasInfo("ProductPicture", Nothing), BaseFilter.ComparisonOperator.EqualsTo, False))
      filters.AddFilter(New ColumnJoinFilter(BaseTable.CreateInstance("GalveTor.Business.ShowProductTablePageQuery, App_Code").TableDefinition.ColumnList.GetByUniqueName("Product.ProductCode"), new IdentifierAliasInfo("Product", Nothing), BaseTable.CreateInstance("GalveTor.Business.ShowProductTablePageQuery, App_Code").TableDefinition.ColumnList.GetByUniqueName("ProductRevision.ProductCode"), new IdentifierAliasInfo("ProductRevision", Nothing), BaseFilter.ComparisonOperator.EqualsTo, False))
      Return filters
    
    End Function


    
    ''' <summary>
    ''' Column indexes follow the column order in the XML definition, from 0 for ProductName to 12
    ''' for ProductPicture.ProductCode. Reordering the definition shifts every index, and the casts
    ''' then fail or return the wrong column.
    ''' </summary>
    Public ReadOnly Property ProductName_ProductColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(0),StringColumn)
    
      End Get
    End Property
    
    ''' <summary>
    ''' The shared name accessors read the singleton Instance rather than Me, so no query object is
    ''' needed to get a column's unique name.
    ''' </summary>
    Public Shared ReadOnly Property ProductName_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(0).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property CategoryID_ProductColumn() As NumberColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(1),NumberColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property CategoryID_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(1).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property StockCode_ProductColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(2),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property StockCode_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(2).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property UnitCode_ProductColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(3),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property UnitCode_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(3).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property CustomersPartCode_ProductColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(4),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property CustomersPartCode_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(4).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property ProductType_ProductColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(5),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property ProductType_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(5).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property DepartmentNo_ProductColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(6),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property DepartmentNo_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(6).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property Active_ProductColumn() As BooleanColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(7),BooleanColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property Active_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(7).UniqueName
    
      End Get
    End Property
    
    ''' <summary>
    ''' Index 8 holds long text, so it is cast to ClobColumn rather than StringColumn.
    ''' </summary>
    Public ReadOnly Property Explanations_ProductColumn() As ClobColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(8),ClobColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property Explanations_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(8).UniqueName
    
      End Get
    End Property
    
    ''' <summary>
    ''' Indexes 9, 10 and 12 are each a ProductCode column from a different table. Use the unique
    ''' names to tell them apart.
    ''' </summary>
    Public ReadOnly Property ProductCode_ProductColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(9),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property ProductCode_ProductName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(9).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property ProductCode_ProductRevisionColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(10),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property ProductCode_ProductRevisionName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(10).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property RevisionNo_ProductRevisionColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(11),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property RevisionNo_ProductRevisionName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(11).UniqueName
    
      End Get
    End Property
    
    Public ReadOnly Property ProductCode_ProductPictureColumn() As StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(12),StringColumn)
    
      End Get
    End Property
    
    Public Shared ReadOnly Property ProductCode_ProductPictureName() As String
      Get
        Return ShowProductTablePageQuery.Instance.TableDefinition.ColumnList(12).UniqueName
    
      End Get
    End Property
    
    
#Region "Convenience methods to get/set values of fields"
      
#End Region  
    
#Region "Shared helper methods for retrieving records and generating data readers"
    
    ''' <summary>
    ''' Allows an array of <see cref="ShowProductTablePageRecord"></see> objects to be retrieved from 
    ''' the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <returns>A typed array of <see cref="ShowProductTablePageRecord"></see> objects.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetRecords(String)"></seealso>
    Public Overloads Shared Function GetRecords(ByVal where As String) As ShowProductTablePageRecord()
    
        ' Only the first page is read, at BaseTable.MAX_BATCH_SIZE, so the result is capped at
        ' that batch size.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    
    End Function
    
    ''' <summary>
    ''' Allows an array of <see cref="ShowProductTablePageRecord"></see> objects to be retrieved from 
    ''' the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <param name="orderBy">An SQL order by clause (i.e. Price Desc). May be null for default order.</param>
    ''' <returns>A typed array of <see cref="ShowProductTablePageRecord"></see> objects.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetRecords(String,String)"></seealso>
    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ShowProductTablePageRecord()
    
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    
    End Function
    
    ''' <summary>
    ''' Allows an array of <see cref="ShowProductTablePageRecord"></see> objects to be retrieved from 
    ''' the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <param name="orderBy">An SQL order by clause (i.e. Price Desc). May be null for default order.</param>
    ''' <param name="pageIndex">The page to select. The value of 1 represents the first page.</param>
    ''' <param name="pageSize">The number of records considered to be in a page.</param>
    ''' <returns>A typed array of <see cref="ShowProductTablePageRecord"></see> objects.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetRecords(String,String,Int32,Int32)"></seealso>
    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ShowProductTablePageRecord()
    
        Dim whereFilter As SqlFilter = Nothing
        ' A null, empty or whitespace-only where gives no where filter, and only the inner join
        ' restricts the rows.
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = new SqlFilter(where)
        End If
        
        ' pageIndex and pageSize are passed through unchecked. The first page is
        ' BaseTable.MIN_PAGE_NUMBER.
        Dim _recList As ArrayList = ShowProductTablePageQuery.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' ArrayList.ToArray(Type) throws InvalidCastException if any element is not a
        ' ShowProductTablePageRecord.
        Return CType(_recList.ToArray(GetType(ShowProductTablePageRecord)), ShowProductTablePageRecord())
    
    End Function

    
    ''' <summary>
    ''' Gets the count of records which are selected using the given <paramref name="where"/> clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00).</param>
    ''' <returns>The count of records selected by the where clause.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetRecordCount(String)"></seealso>
    Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
    
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = new SqlFilter(where)
        End If
        
        ' The count covers all matching rows across every page, since no paging arguments are
        ' taken.
        Return ShowProductTablePageQuery.Instance.GetRecordListCount(whereFilter, Nothing)
    
    End Function
    
    ''' <summary>
    ''' Allows a <see cref="ShowProductTablePageRecord"></see> object to be retrieved 
    ''' the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter</param>
    ''' <returns>A typed <see cref="ShowProductTablePageRecord"></see> object.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetRecord(String)"></seealso>
    Public Overloads Shared Function GetRecord(ByVal where As String) As ShowProductTablePageRecord

        Dim orderBy As SqlBuilderSortOrder= Nothing
        Return GetRecord(where, orderBy)
    
    End Function
    
    ''' <summary>
    ''' Allows a <see cref="ShowProductTablePageRecord"></see> object to be retrieved 
    ''' the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter</param>
    ''' <param name="orderBy">An SQL order by clause (i.e. Price Desc). May be null for default order.</param>
    ''' <returns>A typed <see cref="ShowProductTablePageRecord"></see> object.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetRecord(String,String)"></seealso>
    Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ShowProductTablePageRecord

        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = new SqlFilter(where)
        End If

        ' Only the first page is read, at BaseTable.MIN_BATCH_SIZE. When several rows match,
        ' orderBy decides which one comes first.
        Dim _recList As ArrayList = ShowProductTablePageQuery.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim _rec As ShowProductTablePageRecord = Nothing 

        ' When nothing matches, Nothing is returned rather than an exception.
        If _recList.Count > 0 Then
            _rec = DirectCast(_recList(0), ShowProductTablePageRecord)
        End If
        
        Return _rec
    
    End Function
    
    ''' <summary>
    ''' Allows a <see cref="DataTable"></see> object to be 
    ''' retrieved from the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <returns>A <see cref="DataTable"></see> object.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetDataTable(String)"></seealso>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable

        ' The table is built from the records GetRecords already loaded, so it holds the same rows
        ' under the same batch limit.
        Return ShowProductTablePageQuery.Instance.CreateDataTable(GetRecords(where), Nothing)
    
    End Function
    
    
    ''' <summary>
    ''' Allows a <see cref="DataTable"></see> object to be 
    ''' retrieved from the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <param name="orderBy">An SQL order by clause (i.e. Price Desc). May be null for default order.</param>
    ''' <returns>A <see cref="DataTable"></see> object.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetDataTable(String,String)"></seealso>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable

        Return ShowProductTablePageQuery.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    
    End Function
    
    
    ''' <summary>
    ''' Allows a <see cref="DataTable"></see> object to be 
    ''' retrieved from the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <param name="orderBy">An SQL order by clause (i.e. Price Desc). May be null for default order.</param>
    ''' <param name="pageIndex">The page to select. The value of 1 represents the first page.</param>
    ''' <param name="pageSize">The number of records considered to be in a page.</param>
    ''' <returns>A <see cref="DataTable"></see> object.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.GetDataTable(String,String,Int32,Int32)"></seealso>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

        Return ShowProductTablePageQuery.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    
    End Function
    
    
    ''' <summary>
    ''' Deletes a set of records from the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <seealso cref="ShowProductTablePageQuery.DeleteRecords(String)"></seealso>
    Public Shared Sub DeleteRecords(ByVal where As String)
    
        ' Unlike the read methods, an empty or whitespace where deletes nothing instead of
        ' matching every row.
        If where Is Nothing OrElse where.Trim() = "" Then
            Return
        End If
        
        ShowProductTablePageQuery.Instance.DeleteRecordList(new SqlFilter(where))
    
    End Sub

    
    ''' <summary>
    ''' Exports a set of records from the database as specified by an SQL where clause.
    ''' </summary>
    ''' <param name="where">An SQL where clause (i.e. Price > $10.00). May be null for no filter.</param>
    ''' <returns>The data exported in XML format.</returns>
    ''' <seealso cref="ShowProductTablePageQuery.Export(String)"></seealso>
    Public Shared Function Export(ByVal where As String) As String
    
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = new SqlFilter(where)
        End If
        
        ' An empty or whitespace where exports every joined row, unlike DeleteRecords.
        Return ShowProductTablePageQuery.Instance.ExportRecordData(whereFilter)
    
    End Function
    
#End Region
    
  End Class

End Namespace
