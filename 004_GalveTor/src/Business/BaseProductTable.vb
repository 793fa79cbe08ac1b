' Defines a serializable table class for product data, built on PrimaryKeyTable. Initialize builds
' the table definition from an XML string, sets the connection, record class and application
' names, and attaches a ProductSqlTable adapter that uses the same connection. Typed column
' accessors read the definition's column list by fixed position, and shared name properties return
' those columns' unique names. The shared query, count, delete, data-table and export methods turn
' an optional WHERE string into a SqlFilter and hand it to the object returned by
' ProductTable.Instance.
#Region "Imports statements"

Option Strict On
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region

Namespace Business

#Region "BaseProductTable Class"

    ''' <summary>
    ''' Marked Serializable so table objects can be serialized. All per-table setup happens in
    ''' Initialize, which the protected constructor calls.
    ''' </summary>
    <Serializable()> _
    Public Class BaseProductTable
        Inherits PrimaryKeyTable

        ''' <summary>
        ''' Filled by a field initializer, which in VB runs before the rest of the constructor body.
        ''' The XML text is therefore ready when New calls Initialize.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = ProductDefinition.GetXMLString()

        ''' <summary>
        ''' Protected, so only derived classes can create an instance. The shared members reach a
        ''' table through ProductTable.Instance instead.
        ''' </summary>
        Protected Sub New()

            Me.Initialize()

        End Sub

        ''' <summary>
        ''' The order of steps matters. The definition must exist before the XML fills it, the
        ''' connection name must be read before it is copied to the adapter, and the adapter must be
        ''' assigned before its metadata is copied back.
        ''' </summary>
        Protected Overridable Sub Initialize()

            ' Create an instance of TableDefinition for this table
            Dim tableDef As New XmlTableDefinition(TableDefinitionString)
            ' A fresh TableDefinition is created here and then populated from the XML. Column
            ' accessors and record creation depend on this object.
            Me.TableDefinition = New TableDefinition
            ' The table class name is stored in assembly-qualified form, built from the "App_Code"
            ' assembly name and the full ProductTable type name.
            Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductTable")

            ' Fills the new definition from the parsed XML, including the column list that the
            ' positional accessors below index into.
            tableDef.InitializeTableDefinition(Me.TableDefinition)

            ' Set the connection string name
            Me.ConnectionName = tableDef.GetConnectionName()

            ' Names the record class in the same qualified form. The GetRecord methods cast what
            ' they fetch to ProductRecord.
            Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.ProductRecord")

            Me.ApplicationName = "App_Code"

            ' The SQL adapter is created here. Its ConnectionName is set below so that it queries
            ' the same database as the table.
            Dim adapter As New Data.ProductSqlTable

            Me.DataAdapter = adapter

            adapter.ConnectionName = Me.ConnectionName

            ' Copies the adapter's metadata into the table definition, which links the definition
            ' to the adapter assigned just above.
            Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData


        End Sub

        ' column accessors

        Public ReadOnly Property ProductCodeColumn() As StringColumn
            Get
                ' Each accessor depends on the column's position in ColumnList; here ProductCode
                ' is index 0. If the XML definition reorders columns, DirectCast returns the wrong
                ' column or throws InvalidCastException when the type differs.
                Return DirectCast(TableDefinition.ColumnList(0), StringColumn)
            End Get
        End Property


        ''' <summary>
        ''' Shared, so callers can get a column's unique name without holding a table. It reads the
        ''' column from ProductTable.Instance.
        ''' </summary>
        Shared Public ReadOnly Property ProductCodeName() As String
            Get
                Return ProductTable.Instance.ProductCodeColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property ProductNameColumn() As StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(1), StringColumn)
            End Get
        End Property


        Shared Public ReadOnly Property ProductNameName() As String
            Get
                Return ProductTable.Instance.ProductNameColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property CategoryIDColumn() As NumberColumn
            Get
                ' CategoryID is the only NumberColumn. NewRecord still receives its value as a
                ' string.
                Return DirectCast(TableDefinition.ColumnList(2), NumberColumn)
            End Get
        End Property


        Shared Public ReadOnly Property CategoryIDName() As String
            Get
                Return ProductTable.Instance.CategoryIDColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property StockCodeColumn() As StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(3), StringColumn)
            End Get
        End Property


        Shared Public ReadOnly Property StockCodeName() As String
            Get
                Return ProductTable.Instance.StockCodeColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property UnitCodeColumn() As StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(4), StringColumn)
            End Get
        End Property


        Shared Public ReadOnly Property UnitCodeName() As String
            Get
                Return ProductTable.Instance.UnitCodeColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property CustomersPartCodeColumn() As StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(5), StringColumn)
            End Get
        End Property


        Shared Public ReadOnly Property CustomersPartCodeName() As String
            Get
                Return ProductTable.Instance.CustomersPartCodeColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property ProductTypeColumn() As StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(6), StringColumn)
            End Get
        End Property


        Shared Public ReadOnly Property ProductTypeName() As String
            Get
                Return ProductTable.Instance.ProductTypeColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property DepartmentNoColumn() As StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(7), StringColumn)
            End Get
        End Property


        Shared Public ReadOnly Property DepartmentNoName() As String
            Get
                Return ProductTable.Instance.DepartmentNoColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property ShortDescriptionColumn() As StringColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(8), StringColumn)
            End Get
        End Property


        Shared Public ReadOnly Property ShortDescriptionName() As String
            Get
                Return ProductTable.Instance.ShortDescriptionColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property ExplanationsColumn() As ClobColumn
            Get
                ' Explanations is a ClobColumn, SmallImage an ImageColumn and Active a
                ' BooleanColumn, at indexes 9, 10 and 11.
                Return DirectCast(TableDefinition.ColumnList(9), ClobColumn)
            End Get
        End Property


        Shared Public ReadOnly Property ExplanationsName() As String
            Get
                Return ProductTable.Instance.ExplanationsColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property SmallImageColumn() As ImageColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(10), ImageColumn)
            End Get
        End Property


        Shared Public ReadOnly Property SmallImageName() As String
            Get
                Return ProductTable.Instance.SmallImageColumn.UniqueName
            End Get
        End Property

        Public ReadOnly Property ActiveColumn() As BooleanColumn
            Get
                Return DirectCast(TableDefinition.ColumnList(11), BooleanColumn)
            End Get
        End Property


        Shared Public ReadOnly Property ActiveName() As String
            Get
                Return ProductTable.Instance.ActiveColumn.UniqueName
            End Get
        End Property


        ' Get Record accessor

        Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ProductRecord
            ' Both overloads share one base lookup and differ only in the id type, a string or a
            ' KeyValue. bMutable is passed straight through to GetRecordData.
            Return CType(MyBase.GetRecordData(id, bMutable), ProductRecord)
        End Function

        Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As ProductRecord
            Return CType(MyBase.GetRecordData(id, bMutable), ProductRecord)
        End Function

        ' NewRecord method

        Public Function NewRecord(ByVal ProductCodeValue As String, ByVal ProductNameValue As String, ByVal CategoryIDValue As String, ByVal StockCodeValue As String, ByVal UnitCodeValue As String, ByVal CustomersPartCodeValue As String, ByVal ProductTypeValue As String, ByVal DepartmentNoValue As String, ByVal ShortDescriptionValue As String, ByVal ExplanationsValue As String, ByVal SmallImageValue As String, ByVal ActiveValue As String) As KeyValue
            ' Starts from an empty record created by the table, then writes every column, in
            ' definition order, before inserting it.
            Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
            newRec.SetString(ProductCodeValue, Me.ProductCodeColumn)
            newRec.SetString(ProductNameValue, Me.ProductNameColumn)
            newRec.SetString(CategoryIDValue, Me.CategoryIDColumn)
            newRec.SetString(StockCodeValue, Me.StockCodeColumn)
            newRec.SetString(UnitCodeValue, Me.UnitCodeColumn)
            newRec.SetString(CustomersPartCodeValue, Me.CustomersPartCodeColumn)
            newRec.SetString(ProductTypeValue, Me.ProductTypeColumn)
            newRec.SetString(DepartmentNoValue, Me.DepartmentNoColumn)
            newRec.SetString(ShortDescriptionValue, Me.ShortDescriptionColumn)
            newRec.SetString(ExplanationsValue, Me.ExplanationsColumn)
            newRec.SetString(SmallImageValue, Me.SmallImageColumn)
            ' Every value arrives as text, including the numeric, image and boolean columns. Each
            ' is set against its own typed column object.
            newRec.SetString(ActiveValue, Me.ActiveColumn)

            ' Create writes the record. The key is read only afterwards, so GetID returns the key
            ' of the stored row.
            newRec.Create()
            Return newRec.GetID
        End Function


        '  Static method to get a filtered list of ProductRecord records
        Public Overloads Shared Function GetRecords(ByVal where As string) As ProductRecord()

            ' The shorter overloads fill in defaults: no sort order, page MIN_PAGE_NUMBER and
            ' batch size MAX_BATCH_SIZE.
            Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Overloads Shared Function GetRecords(ByVal where As string, ByVal orderBy As SqlBuilderSortOrder) As ProductRecord()
            Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder,  ByVal pageIndex As Integer, ByVal pageSize As Integer) As ProductRecord()
        
            Dim whereFilter As SqlFilter = Nothing
            ' A null, empty or whitespace-only WHERE string leaves the filter as Nothing. For
            ' example, "   " trims to "" and no SqlFilter is built.
            If where IsNot Nothing AndAlso where.Trim() <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            Dim recList As ArrayList = ProductTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
            ' The untyped ArrayList is converted to a typed array through ToArray with the
            ' ProductRecord type. A list with no matches gives an empty array.
            Return DirectCast(recList.ToArray(GetType(ProductRecord)), ProductRecord())
        End Function 
        
        
        ' Static method to get a record count based on a given filter
        Public Shared Function GetRecordCount(ByVal where as string) As long
            ' Uses the same blank-string rule as GetRecords, so a blank WHERE counts with no
            ' filter.
            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim() <> "" Then
                whereFilter = New SqlFilter(where)
            End If
            ' The second argument is passed as Nothing, so the count applies only the WHERE
            ' filter. The result is a Long.
            Return ProductTable.Instance.GetRecordListCount(whereFilter, Nothing)
        End Function
        
        '  Static method to get one record from this table given an arbitary WHERE, ORDER BY clause
        Overloads Public Shared Function GetRecord(ByVal where As string) As ProductRecord
            Dim orderBy As SqlBuilderSortOrder = Nothing
            ' A typed Nothing variable is passed so the call resolves to the two-argument overload
            ' rather than recursing into this one.
            Return GetRecord(where,  orderBy)
        End Function

        Overloads Public Shared Function GetRecord(ByVal where As string, ByVal orderBy As SqlBuilderSortOrder) As ProductRecord

            Dim whereFilter As SqlFilter = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            ' Requests one page of MIN_BATCH_SIZE rows and keeps only the first. With an orderBy,
            ' that is the first row in sort order.
            Dim recList As ArrayList = ProductTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
            Dim theOne As ProductRecord = Nothing

            ' When no row matches, the list is empty and the method returns Nothing instead of
            ' throwing. Callers must check for Nothing.
            If recList.Count > 0 Then
                theOne = CType(recList(0), ProductRecord)
            End If

            Return theOne
        End Function

        ' Static methods to get a DataTable of records based on a given filter
        Overloads Public Shared Function GetDataTable(ByVal where As String) As DataTable
            ' Each GetDataTable overload fetches records through the matching GetRecords overload
            ' and then builds a DataTable from that array, passing Nothing as the second argument.
            Return ProductTable.Instance.CreateDataTable(GetRecords(where), Nothing)
        End Function

        Overloads Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
            Return ProductTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
        End Function


        Overloads Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
            Return ProductTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
        End Function

        ' Static method to delete records based on a given filter
        Public Shared Sub DeleteRecords(ByVal where As String)
            ' Unlike the query methods, a blank WHERE here returns without deleting anything. A
            ' blank filter is never sent to DeleteRecordList.
            If where Is Nothing OrElse where.Trim = "" Then
                Return
            End If
            ' Only reached when where has non-blank text, so the delete always runs with a filter.
            Dim whereFilter As New SqlFilter(where)
            ProductTable.Instance.DeleteRecordList(whereFilter)
        End Sub        

        Public Shared Function Export(ByVal where As String) As String
            Dim whereFilter As SqlFilter = Nothing
            ' Uses the same rule as the queries: a blank WHERE passes Nothing, and the export is
            ' given no filter.
            If where IsNot Nothing AndAlso where.Trim() <> "" Then
                whereFilter = New SqlFilter(where)
            End If

            ' Returns the export produced by ExportRecordData as a single string.
            Return ProductTable.Instance.ExportRecordData(whereFilter)

        End Function

    End Class

#End Region

End Namespace
