Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Web.UI
Imports System.Web.SessionState

Imports BaseClasses
Imports BaseClasses.Data

Namespace Business
  
#Region "BaseProductTable Class"

''' <summary>
''' The generated superclass for the <see cref="ProductTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="ProductTable"></see> class.
''' </remarks>
''' <seealso cref="ProductTable"></seealso>

  <Serializable()> _
Public Class BaseProductTable
  Inherits PrimaryKeyTable
  
  ''' <summary>
  ''' Instance field initializers run before the constructor body, so this string is already set
  ''' when New calls Initialize.
  ''' </summary>
  Private ReadOnly TableDefinitionString As String = ProductDefinition.GetXMLString()
  
    ' Constructor
  Protected Sub New()
    ' Initialize is Overridable and runs inside the base constructor, so an override in a subclass
    ' runs before that subclass's own field initializers have set its fields.
    Initialize()        
  End Sub
  
  Protected Overridable Sub Initialize()
    
    ' The stored XML definition is parsed once for each table object, and the connection name and
    ' column layout come from it.
    Dim table As New XmlTableDefinition(TableDefinitionString)


    ' Adjust Table Definition after deserialization
    Me.TableDefinition = New TableDefinition()
    Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code","CyveNia.Business.ProductTable")   
    table.InitializeTableDefinition(Me.TableDefinition)
    ' The connection name comes from the XML definition, and the data adapter below is given the
    ' same name.
    Me.ConnectionName = table.GetConnectionName

    
    ' Adjust RecordClassName 
    Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code","CyveNia.Business.ProductRecord")

    ' Set the ApplicationName to be the same name space of this Assembly       
    Me.ApplicationName = "App_Code"


    ' force initialize of the ColumnList
    Me.DataAdapter = New CyveNia.Data.ProductSqlTable()
    ' CType throws InvalidCastException unless ProductSqlTable derives from
    ' MicrosoftDynamicSQLAdapter. The adapter must use the same connection as the table.
    CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName

    ' This has to follow the DataAdapter assignment, because it reads the metadata of the adapter
    ' just created.
    Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    
  End Sub

    
' --- Column: ProductCode

  ''' <summary>
  ''' Gets the ColumnDefinition object for the ProductCode column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property ProductCodeColumn() As StringColumn
    Get
      ' Columns are found by position in the XML definition: 0 ProductCode, 1 ProductName, 2
      ' CategoryID, 3 StockCode, 4 UnitCode, 5 CustomersPartCode, 6 ProductType, 7 DepartmentNo, 8
      ' Active, 9 Explanations. Reordering the definition changes what every accessor returns, or
      ' makes its cast throw.
      Return CType(TableDefinition.ColumnList(0), StringColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the ProductCode column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the ProductCode
  ''' column in a query.  For example, "ProductCode".
  ''' </value>

  Public Shared ReadOnly Property ProductCodeName() As String
    Get
      ' Shared members cannot use Me, so this goes through the singleton. The first access builds
      ' ProductTable.Instance.
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(0).UniqueName
    End Get
  End Property

   
' --- Column: ProductName

  ''' <summary>
  ''' Gets the ColumnDefinition object for the ProductName column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property ProductNameColumn() As StringColumn
    Get
      Return CType(TableDefinition.ColumnList(1), StringColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the ProductName column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the ProductName
  ''' column in a query.  For example, "ProductName".
  ''' </value>

  Public Shared ReadOnly Property ProductNameName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(1).UniqueName
    End Get
  End Property

   
' --- Column: CategoryID

  ''' <summary>
  ''' Gets the ColumnDefinition object for the CategoryID column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property CategoryIDColumn() As NumberColumn
    Get
      ' Index 2 has to hold a NumberColumn, otherwise the cast throws.
      Return CType(TableDefinition.ColumnList(2), NumberColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the CategoryID column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the CategoryID
  ''' column in a query.  For example, "CategoryID".
  ''' </value>

  Public Shared ReadOnly Property CategoryIDName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(2).UniqueName
    End Get
  End Property

   
' --- Column: StockCode

  ''' <summary>
  ''' Gets the ColumnDefinition object for the StockCode column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property StockCodeColumn() As StringColumn
    Get
      Return CType(TableDefinition.ColumnList(3), StringColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the StockCode column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the StockCode
  ''' column in a query.  For example, "StockCode".
  ''' </value>

  Public Shared ReadOnly Property StockCodeName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(3).UniqueName
    End Get
  End Property

   
' --- Column: UnitCode

  ''' <summary>
  ''' Gets the ColumnDefinition object for the UnitCode column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property UnitCodeColumn() As StringColumn
    Get
      Return CType(TableDefinition.ColumnList(4), StringColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the UnitCode column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the UnitCode
  ''' column in a query.  For example, "UnitCode".
  ''' </value>

  Public Shared ReadOnly Property UnitCodeName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(4).UniqueName
    End Get
  End Property

   
' --- Column: CustomersPartCode

  ''' <summary>
  ''' Gets the ColumnDefinition object for the CustomersPartCode column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property CustomersPartCodeColumn() As StringColumn
    Get
      Return CType(TableDefinition.ColumnList(5), StringColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the CustomersPartCode column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the CustomersPartCode
  ''' column in a query.  For example, "CustomersPartCode".
  ''' </value>

  Public Shared ReadOnly Property CustomersPartCodeName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(5).UniqueName
    End Get
  End Property

   
' --- Column: ProductType

  ''' <summary>
  ''' Gets the ColumnDefinition object for the ProductType column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property ProductTypeColumn() As StringColumn
    Get
      Return CType(TableDefinition.ColumnList(6), StringColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the ProductType column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the ProductType
  ''' column in a query.  For example, "ProductType".
  ''' </value>

  Public Shared ReadOnly Property ProductTypeName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(6).UniqueName
    End Get
  End Property

   
' --- Column: DepartmentNo

  ''' <summary>
  ''' Gets the ColumnDefinition object for the DepartmentNo column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property DepartmentNoColumn() As StringColumn
    Get
      Return CType(TableDefinition.ColumnList(7), StringColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the DepartmentNo column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the DepartmentNo
  ''' column in a query.  For example, "DepartmentNo".
  ''' </value>

  Public Shared ReadOnly Property DepartmentNoName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(7).UniqueName
    End Get
  End Property

   
' --- Column: Active

  ''' <summary>
  ''' Gets the ColumnDefinition object for the Active column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property ActiveColumn() As BooleanColumn
    Get
      ' Index 8 has to hold a BooleanColumn, otherwise the cast throws.
      Return CType(TableDefinition.ColumnList(8), BooleanColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the Active column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the Active
  ''' column in a query.  For example, "Active".
  ''' </value>

  Public Shared ReadOnly Property ActiveName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(8).UniqueName
    End Get
  End Property

   
' --- Column: Explanations

  ''' <summary>
  ''' Gets the ColumnDefinition object for the Explanations column.
  ''' </summary>
  ''' <value>
  ''' A ColumnDefinition contains schema and UI information for a column of
  ''' data in a table.
  ''' </value>

  Public ReadOnly Property ExplanationsColumn() As ClobColumn
    Get
      ' Index 9 has to hold a ClobColumn, otherwise the cast throws.
      Return CType(TableDefinition.ColumnList(9), ClobColumn)
    End Get
  End Property

  ''' <summary>
  ''' Gets the UniqueName for the Explanations column.
  ''' </summary>
  ''' <value>
  ''' The UniqueName, used to INSERT, UPDATE or SELECT a value from the Explanations
  ''' column in a query.  For example, "Explanations".
  ''' </value>

  Public Shared ReadOnly Property ExplanationsName() As String
    Get
      Return Business.ProductTable.Instance.TableDefinition.ColumnList(9).UniqueName
    End Get
  End Property

   
    
    
  ''' <summary>
  ''' Gets the ProductRecord object that identifies a single Product record in the database.
  ''' </summary>
  ''' <param name="id">A string that contains a serialized KeyValue object pointing to a particular record in the table.</param>
  ''' <param name="bMutable">If set to"True,"the record will be read-write.  If set to"False,"the record will be read only.</param>
  ''' <returns>An ProductRecord object.</returns>
  Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductRecord

    ' The cast to ProductRecord depends on RecordClassName, which Initialize sets to
    ' ProductRecord.
    Return CType(MyBase.GetRecordData(id, bMutable), ProductRecord)

  End Function

  ''' <summary>
  ''' Gets the ProductRecord object that identifies a single Product record in the database.
  ''' </summary>
  ''' <param name="id">A KeyValue object pointing to a particular record in the table.</param>
  ''' <param name="bMutable">If set to"True,"the record will be read-write.  If set to"False,"the record will be read only.</param>
  ''' <returns>An ProductRecord object.</returns>
  Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductRecord

    Return CType(MyBase.GetRecordData(id, bMutable), ProductRecord)

  End Function


  ''' <summary>
  ''' Creates an instance of an Product record in the database with given primary key values.
  ''' </summary>
  ''' <overloads>
  ''' Creates an instance of an Product record in the database with given primary key values.  
  ''' </overloads>

  Public Overloads Function NewRecord( _
 ByVal ProductCodeValue As String, _
 ByVal ProductNameValue As String, _
 ByVal CategoryIDValue As String, _
 ByVal StockCodeValue As String, _
 ByVal UnitCodeValue As String, _
 ByVal CustomersPartCodeValue As String, _
 ByVal ProductTypeValue As String, _
 ByVal DepartmentNoValue As String, _
 ByVal ActiveValue As String, _
 ByVal ExplanationsValue As String _
) As KeyValue

    ' The record is built in memory first. Nothing is written until Create is called.
    Dim newRec As IPrimaryKeyRecord = CreateRecord()

    ' Every value is passed as a string and paired with its column, including CategoryID (a number
    ' column) and Active (a boolean column).
    newRec.SetString(ProductCodeValue, ProductCodeColumn)
    newRec.SetString(ProductNameValue, ProductNameColumn)
    newRec.SetString(CategoryIDValue, CategoryIDColumn)
    newRec.SetString(StockCodeValue, StockCodeColumn)
    newRec.SetString(UnitCodeValue, UnitCodeColumn)
    newRec.SetString(CustomersPartCodeValue, CustomersPartCodeColumn)
    newRec.SetString(ProductTypeValue, ProductTypeColumn)
    newRec.SetString(DepartmentNoValue, DepartmentNoColumn)
    newRec.SetString(ActiveValue, ActiveColumn)
    newRec.SetString(ExplanationsValue, ExplanationsColumn)
    
    ' GetID is read only after Create, so it returns the key of the row just written.
    newRec.Create()
    
    Return newRec.GetID()

  End Function

      
  ''' <summary>
  ''' Gets an array of ProductRecord records of the ProductTable table by using a custom WHERE clause.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <returns>An array of ProductRecord objects, or an empty array if no records are found.</returns>

  Public Overloads Shared Function GetRecords(ByVal [where] As String) As ProductRecord()
    ' Asks for the first page with the largest batch size, which returns as many matching rows as
    ' one batch allows.
    Return GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
  End Function

  ''' <summary>
  ''' Gets an array of ProductRecord records of the ProductTable table by using an optional WHERE clause and sort order.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <param name="orderBy">A SqlBuilderSortOrder object that specifies the sort order of the results, if any.</param>
  ''' <returns>An array of ProductRecord objects, or an empty array if no records are found.</returns>

  Public Overloads Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As ProductRecord()
    Return GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
  End Function


  ''' <summary>
  ''' Gets an array of ProductRecord objects of the ProductTable table by using an optional WHERE clause, sort order and page number.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <param name="orderBy">A SqlBuilderSortOrder object that specifies the sort order of the results, if any.</param>
  ''' <param name="pageIndex">A 1-based integer for the page</param>
  ''' <param name="pageSize">The number of records per page</param>
  ''' <returns>An array of ProductRecord objects, or an empty array if no records are found.</returns>

  Public Overloads Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductRecord()
    Dim filter As SqlFilter = Nothing
    ' A where clause that is Nothing, empty or only whitespace leaves the filter as Nothing
    ' instead of building a blank SqlFilter.
    If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
      filter = New SqlFilter([where])
    End If

    ' This method is Shared, so the query runs through the singleton table.
    Dim list As System.Collections.ArrayList = ProductTable.Instance.GetRecordList(filter, orderBy, pageIndex, pageSize)
    ' ToArray(Type) gives a typed array, and an empty list gives an empty array. It throws
    ' InvalidCastException if any element is not a ProductRecord.
    Return CType(list.ToArray(GetType(ProductRecord)), ProductRecord())
  End Function

  ''' <summary>
  ''' Gets the number of ProductRecord records of the ProductTable table by using an optional WHERE clause.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <returns>A long value for the number of records found.</returns>

  Public Overloads Shared Function GetRecordCount(ByVal [where] As String) As Long
    Dim filter As SqlFilter = Nothing
    If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
      filter = New SqlFilter([where])
    End If

    ' A count does not need a sort order, so Nothing is passed for it.
    Return ProductTable.Instance.GetRecordListCount(filter, Nothing)
  End Function

  ''' <summary>
  ''' Gets the first ProductRecord record of the ProductTable table by using a custom WHERE clause.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for the existing Product record.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <returns>An ProductRecord object, or a null reference(Nothing in Visual Basic) if no record is found.</returns>

  Public Overloads Shared Function GetRecord(ByVal [where] As String) As ProductRecord
    Dim orders As SqlBuilderSortOrder = Nothing
    Return GetRecord([where], orders)
  End Function
  
  ''' <summary>
  ''' Gets the first ProductRecord record of the ProductTable table by using a custom WHERE clause and a custom ORDER BY clause.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for the existing Product record.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <param name="orderBy">A SqlBuilderSortOrder object that specifies the sort order of the results, if any.</param>
  ''' <returns>An ProductRecord object, or a null reference(Nothing in Visual Basic) if no record is found.</returns>

  Public Overloads Shared Function GetRecord(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As ProductRecord
    Dim filter As SqlFilter = Nothing
    If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
      filter = New SqlFilter([where])
    End If

    ' Only the first page at the minimum batch size is fetched. Without orderBy, which row comes
    ' first is left to the database.
    Dim list As System.Collections.ArrayList = ProductTable.Instance.GetRecordList(filter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
    Dim record As ProductRecord = Nothing
    ' When nothing matches, the result is Nothing rather than an exception.
    If list.Count > 0 Then
      record = CType(list(0), ProductRecord)
    End If

    Return record
  End Function

  ''' <summary>
  ''' Gets an array of Product records in a DataTable of the ProductTable table 
  ''' by using an optional WHERE clause.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <returns>An array of Product records in a DataTable.</returns>

  Public Overloads Shared Function GetDataTable(ByVal [where] As String) As System.Data.DataTable
    Return ProductTable.Instance.CreateDataTable(GetRecords([where]), Nothing)
  End Function


  ''' <summary>
  ''' Gets an array of Product records in a DataTable of the ProductTable table 
  ''' by using an optional WHERE clause and sort order.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <param name="orderBy">A SqlBuilderSortOrder object that specifies the sort order of the results, if any.</param>
  ''' <returns>An array of Product records in a DataTable.</returns>

  Public Overloads Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As System.Data.DataTable
    Return ProductTable.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
  End Function

  ''' <summary>
  ''' Gets an array of Product records in a DataTable of the ProductTable table 
  ''' by using a WHERE clause, a specific sort order and page number.
  ''' </summary>
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>
  ''' <param name="orderBy">A SqlBuilderSortOrder object that specifies the sort order of the results, if any.</param>
  ''' <param name="pageIndex">A 1-based integer for the page</param>
  ''' <param name="pageSize">The number of records per page</param>
  ''' <returns>An array of Product records in a DataTable.</returns>
    
  Public Overloads Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
    Return ProductTable.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
  End Function

  
  ''' <summary>
  ''' Deletes a set of ProductRecord records of the ProductTable table by a given WHERE clause.
  ''' </summary>
  ''' 
  ''' <param name="where">
  ''' A WHERE clause used to query for existing Product records.  
  ''' This argument should be a valid WHERE clause without the WHERE keyword or other T-SQL grammar elements.
  ''' </param>

  Public Overloads Shared Sub DeleteRecords(ByVal [where] As String)
    ' Unlike the query methods, a blank where clause here returns without deleting anything, so a
    ' blank clause can never delete every row.
    If [where] Is Nothing OrElse [where].Trim() = "" Then
       Return
    End If

    ProductTable.Instance.DeleteRecordList(New SqlFilter([where]))
  End Sub

    
  
  ''' <summary>
  ''' Exports Product records using an optional SQL WHERE clause.
  ''' </summary>
  ''' <param name="where">The SQL WHERE clause to be applied on the select statement.</param>
  ''' <returns>a CSV string</returns>
  Public Overloads Shared Function [Export](ByVal [where] As String) As String
 
    ' A blank where clause leaves the filter as Nothing, the same as in GetRecords.
    Dim filter As SqlFilter = Nothing
    If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
      filter = New SqlFilter([where])
    End If

    Return Business.ProductTable.Instance.ExportRecordData(filter)

  End Function
    
End Class

#End Region
   
#Region "ProductTable Class"

''' <summary>
''' The ProductTable type class.
''' </summary>
''' <remarks>
''' This class is used as the wrapper class and contains any custom code for the Product type.
''' Instances of Product's can be obtained by calling methods on the ProductTable class.
''' </remarks>
''' <seealso cref="BaseProductTable"></seealso>

<SerializableAttribute()> _
Public Class ProductTable
  Inherits BaseProductTable
  Implements System.Runtime.Serialization.ISerializable, ISingleton

#Region "Custom Code"

#Region "Serialization"

#Region "ISerialization"
  ' ASP.NET Compatible version of ISerializable
  ' Special serialization is required, because the tables contain references to 
  ' the application which are not serializable !

  Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
    ' Serialization writes only the helper type and none of the table's state. The table holds
    ' references to the application that cannot be serialized.
    info.SetType(GetType(ProductTable_SerializationHelper))
  End Sub

#End Region

#Region "ProductTable_SerializationHelper"

  ''' <summary>
  ''' The helper has no fields. On deserialization, GetRealObject swaps it for the existing
  ''' singleton, so a deserialized reference is always ProductTable.Instance and never a second
  ''' table.
  ''' </summary>
  <Serializable()> _
  Private Class ProductTable_SerializationHelper
    Implements System.Runtime.Serialization.IObjectReference
    Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
      Return ProductTable.Instance
    End Function
  End Class

#End Region

#End Region

  ''' <summary>
  ''' The constructor is private, so Instance is the only ProductTable that can be created.
  ''' </summary>
  Private Sub New()
    MyBase.New()
  End Sub
  
#End Region

#Region "Singleton Instance"
  ''' <summary>
  ''' Shared ReadOnly means the table is built once, during type initialization, and then shared by
  ''' every caller in the AppDomain.
  ''' </summary>
  Public Shared ReadOnly Instance As ProductTable = New ProductTable()
#End Region

End Class

#End Region

End Namespace
