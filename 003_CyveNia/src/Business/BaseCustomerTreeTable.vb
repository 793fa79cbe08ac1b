Imports System.Data.SqlTypes
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.Serialization

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports CyveNia.Business

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="CustomerTreeTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="CustomerTreeTable"></see> class.
''' </remarks>
''' <seealso cref="CustomerTreeTable"></seealso>
<Serializable()> _
Public Class BaseCustomerTreeTable
	Inherits PrimaryKeyTable
#Region "Static Fields"

    ''' <summary>
    ''' This is an instance field, despite the region name. Its initializer runs before the
    ''' constructor body, so Initialize can read it. Each construction reads the definition string
    ''' again.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = CustomerTreeDefinition.GetXMLString()

#End Region

#Region "Constructor"

	''' <summary>
	''' Constructs the class.
	''' </summary>
	Protected Sub New()
		' All table setup happens here. A TableDefinition therefore exists before any column
		' property or query method runs.
		Initialize()
	End Sub

	''' <summary>
	''' Creates the <see cref="TableDefinition"></see> object.
	''' </summary>
	''' <remarks>
	''' This method is generated once.
	''' </remarks>
	Protected Overridable Sub Initialize()

		Dim xtd As XmlTableDefinition = New XmlTableDefinition(Me.TableDefinitionString)

		' The empty definition must be created before InitializeTableDefinition fills it from the
		' parsed XML.
		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.CustomerTreeTable")

		xtd.InitializeTableDefinition(Me.TableDefinition)
		' The connection name comes from the parsed XML. It must be read here, before the adapter
		' below is given it.
		Me.ConnectionName = xtd.GetConnectionName()

		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerTreeRecord")
		Me.ApplicationName = "App_Code"

		' The adapter gets the table's own connection name, so the table and its adapter use the
		' same connection.
		Me.DataAdapter = New GalveTor.Data.CustomerTreeSqlTable()
		CType(Me.DataAdapter, GalveTor.Data.CustomerTreeSqlTable).ConnectionName = Me.ConnectionName

		' This is copied from the adapter, so it must stay after the adapter is created.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

	End Sub

#End Region

#Region "Columns Collection"

	''' <summary>
	''' Represents the column ID.
	''' </summary>
	Public ReadOnly Property ID0Column() As NumberColumn
		Get
			' Columns are read by position: 0 ID, 1 PARENT_ID, 2 CATEGORY, 3 OWNER, 4 CREATED, 5
			' NOTE. Reordering columns in the XML definition makes these casts fail or return the
			' wrong column.
			Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' Represents the column ID.
	''' </summary>
    Public Shared ReadOnly Property ID0Name() As String
        Get
            ' This is shared, so it reads through the singleton Instance and the caller needs no
            ' table object.
            Return CustomerTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

	''' <summary>
	''' Represents the column PARENT_ID.
	''' </summary>
	Public ReadOnly Property PARENT_IDColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' Represents the column PARENT_ID.
	''' </summary>
    Public Shared ReadOnly Property PARENT_IDName() As String
        Get
            Return CustomerTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

	''' <summary>
	''' Represents the column CATEGORY.
	''' </summary>
	Public ReadOnly Property CategoryColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property

	''' <summary>
	''' Represents the column CATEGORY.
	''' </summary>
    Public Shared ReadOnly Property CategoryName() As String
        Get
            Return CustomerTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

	''' <summary>
	''' Represents the column OWNER.
	''' </summary>
	Public ReadOnly Property OwnerColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property

	''' <summary>
	''' Represents the column OWNER.
	''' </summary>
    Public Shared ReadOnly Property OwnerName() As String
        Get
            Return CustomerTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

	''' <summary>
	''' Represents the column CREATED.
	''' </summary>
	Public ReadOnly Property CreatedColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), DateColumn)
		End Get
	End Property

	''' <summary>
	''' Represents the column CREATED.
	''' </summary>
    Public Shared ReadOnly Property CreatedName() As String
        Get
            Return CustomerTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

	''' <summary>
	''' Represents the column NOTE.
	''' </summary>
	Public ReadOnly Property NoteColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(5), ClobColumn)
		End Get
	End Property

	''' <summary>
	''' Represents the column NOTE.
	''' </summary>
    Public Shared ReadOnly Property NoteName() As String
        Get
            Return CustomerTreeTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

#End Region

#Region "Shared Methods"

    ''' <summary>
	''' Gets an instance of the record by a given primary key value.
	''' </summary>
	''' <param name="id">A <c>String</c> containing a primary key value.</param>
	''' <param name="bMutable">Set to <c>true</c> if the requested object has write access. If <c>false</c> then 
    ''' the current record is a read-only instance. Read-only record objects are faster to create and require
	''' less overhead.</param>
	''' <returns>Returns a record object.</returns>
    Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CustomerTreeRecord

        ' Nothing passes through CType as Nothing. A record of another type raises
        ' InvalidCastException.
        Return CType(Me.GetRecordData(id, bMutable), CustomerTreeRecord)

    End Function

    ''' <summary>
    ''' Gets an instance of the record by a given primary key value.
    ''' </summary>
    ''' <param name="id">A <c>KeyValue</c> object referring to a given primary key.</param>
    ''' <param name="bMutable">Set to <c>true</c> if the requested object has write access. If <c>false</c> then 
    ''' the current record is a read-only instance. Read-only record objects are faster to create and require
    ''' less overhead.</param>
    ''' <returns>Returns a record object.</returns>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As CustomerTreeRecord

		Return CType(Me.GetRecordData(id, bMutable), CustomerTreeRecord)

	End Function

	''' <summary>
	''' Creates a new record.
	''' </summary>
    ''' <param name="PARENT_IDValue">Supply a value of type <c>String</c> for the column <c>PARENT_ID</c>.</param>
    ''' <param name="CategoryValue">Supply a value of type <c>String</c> for the column <c>CATEGORY</c>.</param>
    ''' <param name="OwnerValue">Supply a value of type <c>String</c> for the column <c>OWNER</c>.</param>
    ''' <param name="CreatedValue">Supply a value of type <c>String</c> for the column <c>CREATED</c>.</param>
    ''' <param name="NoteValue">Supply a value of type <c>String</c> for the column <c>NOTE</c>.</param>
	''' <remarks>
	''' If a value for a given <c>NOT NULL</c> column is ommitted, then that column is not set. Generally
	''' this is only acceptable if the column has a default value specified in the database.
	''' </remarks>
    Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As KeyValue

        ' Every value is passed as text and converted by SetString for its column, including the
        ' numeric PARENT_ID and the CREATED date. GetID is read only after Create has written the
        ' row.
        Dim r As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

        r.SetString(PARENT_IDValue, PARENT_IDColumn)
        r.SetString(CategoryValue, CategoryColumn)
        r.SetString(OwnerValue, OwnerColumn)
        r.SetString(CreatedValue, CreatedColumn)
        r.SetString(NoteValue, NoteColumn)
        r.Create()
        Return r.GetID()

    End Function

    ''' <summary>
    ''' Gets an array of type <c>CustomerTreeRecord</c>
    ''' containing records in the underlying data store.
    ''' </summary>
    ''' <returns>An array of type <c>CustomerTreeRecord</c>.
    ''' </returns>
    Public Shared Function GetRecords(ByVal where As String) As CustomerTreeRecord()
        ' The defaults are the first page, the largest batch size and no sort order.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Gets an array of type <c>CustomerTreeRecord</c>
    ''' containing records in the underlying data store.
    ''' </summary>
    ''' <param name="orderBy">An Object of type <c>SqlBuilderSortOrder</c> to sort the returned records.</param>
    ''' <returns>An array of type <c>CustomerTreeRecord</c>.
    ''' </returns>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As CustomerTreeRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Gets a subset of the records in the underlying data source.
    ''' </summary>
    ''' <param name="orderBy">A <c>BaseClasses.Data.SqlBuilderSortOrder</c> object that represents the sort order of the query.</param>
    ''' <param name="pageIndex">The index of the page of records to be retrieved.</param>
    ''' <param name="pageSize">The number of records to retrieve per page.</param>
    ''' <param name="where">A filter for the query represented by a string in SQL format.</param>
    ''' <returns>An array of records.</returns>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As CustomerTreeRecord()

        Dim whereFilter As SqlFilter = Nothing
        ' A null, empty or blank filter means no WHERE clause. Every row is then eligible, limited
        ' only by pageSize.
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        Dim tmp As ArrayList = CustomerTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)

        ' The element type is looked up by its name. If the class is renamed or moved, GetType
        ' returns Nothing and ToArray throws ArgumentNullException.
        Return CType(tmp.ToArray(System.Type.GetType("GalveTor.Business.CustomerTreeRecord, GalveTor")), CustomerTreeRecord())

    End Function

    ''' <summary>
    ''' This counts the rows matching the filter, using the same blank-filter rule as GetRecords. No
    ''' sort order is passed for a count.
    ''' </summary>
    Public Shared Function GetRecordCount(ByVal where As String) As Long

        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        Return CustomerTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

    ''' <summary>
    ''' Gets a single record in the underlying data source.
    ''' </summary>
    ''' <param name="where">A filter for the query represented by a string in SQL format.</param>
    ''' <returns>An object of type <c>CustomerTreeRecord</c>.</returns>
    Public Overloads Shared Function GetRecord(ByVal where As String) As CustomerTreeRecord
        ' A typed Nothing selects the (String, SqlBuilderSortOrder) overload. A bare Nothing could
        ' also bind to the instance GetRecord(String, Boolean).
        Dim nullOrderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, nullOrderBy)
    End Function

    ''' <summary>
    ''' Gets a single record in the underlying data source.
    ''' </summary>
    ''' <param name="where">A filter for the query represented by a string in SQL format.</param>
    ''' <param name="orderBy">A <c>SqlBuilderSortOrder</c> object that represents the sort order of the query.</param>
    ''' <returns>An object of type <c>CustomerTreeRecord</c>.</returns>
    Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As CustomerTreeRecord

        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        ' Only the smallest batch of the first page is fetched, and its first row is returned. The
        ' result is Nothing when no row matches. Without orderBy, the database decides which
        ' matching row comes first.
        Dim tmp As ArrayList = CustomerTreeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim record As CustomerTreeRecord = Nothing
        If tmp.Count > 0 Then
            record = CType(tmp(0), CustomerTreeRecord)
        End If
        Return record

    End Function

    ''' <summary>
    ''' Gets an array of type <c>CustomerTreeRecord</c>
    ''' containing records in the underlying data store.
    ''' </summary>
    ''' <returns>A <c>System.Data.DataTable</c>.
    ''' </returns>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable

        ' This goes through GetRecords, so the rows are capped at MAX_BATCH_SIZE.
        Return CustomerTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)

    End Function

    ''' <summary>
    ''' Gets an array of type <c>CustomerTreeRecord</c>
    ''' containing records in the underlying data store.
    ''' </summary>
    ''' <param name="orderBy">An Object of type <c>SqlBuilderSortOrder</c> to sort the returned records.</param>
    ''' <returns>A <c>System.Data.DataTable</c>.
    ''' </returns>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable

        Return CustomerTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)

    End Function

    ''' <summary>
    ''' Gets a subset of the records in the underlying data source.
    ''' </summary>
    ''' <param name="orderBy">A <c>BaseClasses.Data.SqlBuilderSortOrder</c> object that represents the sort order of the query.</param>
    ''' <param name="pageIndex">The index of the page of records to be retrieved.</param>
    ''' <param name="pageSize">The number of records to retrieve per page.</param>
    ''' <param name="where">A filter for the query represented by a string in SQL format.</param>
    ''' <returns>A <c>System.Data.DataTable</c>.	</returns>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

        Return CustomerTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)

    End Function

    ''' <summary>
    ''' Deletes a set of records from the underlying data store based on a given filter.
    ''' </summary>
    ''' <param name="where">The filter should be specified in standard SQL format.</param>
    Public Shared Sub DeleteRecords(ByVal where As String)
        ' Unlike the read methods, a blank filter here deletes nothing instead of matching every
        ' row.
        If where Is Nothing OrElse where.Trim() = "" Then
            Return
        End If
        CustomerTreeTable.Instance.DeleteRecordList(New SqlFilter(where))
    End Sub


    ''' <summary>
    ''' Returns a String containing data resulting from the passed filter parameter within the WHERE part of the query.
    ''' </summary>
    ''' <param name="where">A filter for the query represented by a string in SQL format.</param>
    ''' <returns>String containing the resultset.</returns>
    Public Shared Function Export(ByVal where As String) As String

        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        ' A blank filter exports every row.
        Return CustomerTreeTable.Instance.ExportRecordData(whereFilter)
    End Function


#End Region

End Class

''' <summary>
''' The generated class, containing all records in the CUSTOMER_TREE table.
''' </summary>
''' <remarks>
''' There is only one instance of this class per application. To get this instance use the 
''' <see cref="Instance"></see> member.
''' </remarks>
<Serializable()> _
Public Class CustomerTreeTable
	Inherits BaseCustomerTreeTable
    Implements ISerializable, BaseClasses.ISingleton

    ''' <summary>
    ''' Only a reference to the helper type is serialized, so no table state is written.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
        info.SetType(GetType(CustomerTreeTable_SerializationHelper))
    End Sub

    ''' <summary>
    ''' There is only one instance of this class per application. To get this instance use the <c>Instance</c> member.
    ''' </summary>
	Private Sub New()
	End Sub

	''' <summary>
	''' This class is a singleton. The <c>Instance</c> member is the single
    ''' instance of this class and has all of the non-static (Instance in Visual Basic) methods and properties.
	''' </summary>
	Public Shared ReadOnly Instance As CustomerTreeTable = New CustomerTreeTable()

    ''' <summary>
    ''' On deserialization the helper is replaced by the existing Instance, which keeps one table
    ''' object per application.
    ''' </summary>
    <Serializable()> _
    Private Class CustomerTreeTable_SerializationHelper
        Implements IObjectReference

        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return CustomerTreeTable.Instance
        End Function

        Public Sub New()
        End Sub
    End Class

End Class

End Namespace
