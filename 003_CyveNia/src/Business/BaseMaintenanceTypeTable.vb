#Region "Imports statements"

Option Strict On
Option Explicit On


Imports BaseClasses
Imports BaseClasses.Data
Imports CyveNia.Business


#End Region


Namespace Business


''' <summary>
''' The generated superclass for the <see cref="MaintenanceTypeTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use <see cref="MaintenanceTypeTable.Instance"></see>.
''' </remarks>
''' <seealso cref="MaintenanceTypeTable"></seealso>
<System.Serializable()> Public Class BaseMaintenanceTypeTable
        Inherits PrimaryKeyTable


    ''' <summary>
    ''' Field initializers run after the base constructor but before the body of New, so this string
    ''' is ready when Initialize reads it. A subclass override of Initialize would run before that
    ''' subclass's own field initializers.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = CyveNia.Business.MaintenanceTypeDefinition.GetXMLString()


#Region "Constructor"

    ''' <summary>
    ''' Initialize is Overridable and is called from the constructor, so the table is fully
    ''' configured before Instance is assigned.
    ''' </summary>
    Protected Sub New()
        Me.Initialize()
    End Sub

    Protected Overridable Sub Initialize()
        ' The parsed XML supplies the columns, the connection name and the adapter setup used in
        ' the steps below.
        Dim def As XmlTableDefinition = New XmlTableDefinition(Me.TableDefinitionString)

        ' The TableDefinition must exist before InitializeTableDefinition fills it. Its class name
        ' is set on it first.
        Me.TableDefinition = New TableDefinition()
        ' CreateQualifiedName puts the assembly after the type name, giving
        ' "CyveNia.Business.MaintenanceTypeTable, App_Code".
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceTypeTable")
        def.InitializeTableDefinition(Me.TableDefinition)

        ' The adapter below is given this same connection name, so the table and its adapter stay
        ' on one connection setting.
        Me.ConnectionName = def.GetConnectionName()

        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceTypeRecord")

        Me.ApplicationName = "App_Code"

        ' The adapter must be created before its AdapterMetaData can be copied into the definition
        ' at the end.
        Me.DataAdapter = New CyveNia.Data.MaintenanceTypeSqlTable()
        DirectCast(Me.DataAdapter, CyveNia.Data.MaintenanceTypeSqlTable).ConnectionName = Me.ConnectionName
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

#End Region

#Region "Convenience methods to get/set column references"

    Public ReadOnly Property TypeCodeColumn() As StringColumn
        Get
            ' Columns are taken by position: 0 is TypeCode, 1 is TypeName and 2 is Notes.
            ' Reordering the XML definition shifts these indexes, and the casts then fail or
            ' return the wrong column.
            Return (CType(Me.TableDefinition.ColumnList(0), StringColumn))
        End Get
    End Property
    
    ''' <summary>
    ''' Get the unique name of the 'TypeCode' column.
    ''' </summary>
    ''' <value>Type: <see cref="System.String"></see></value>
    Public Shared ReadOnly Property TypeCodeName() As String
        Get
            ' This property is Shared, so it reads through Instance rather than Me.
            Return MaintenanceTypeTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    Public ReadOnly Property TypeNameColumn() As StringColumn
        Get
            Return (CType(Me.TableDefinition.ColumnList(1), StringColumn))
        End Get
    End Property
    
    ''' <summary>
    ''' Get the unique name of the 'TypeName' column.
    ''' </summary>
    ''' <value>Type: <see cref="System.String"></see></value>
    Public Shared ReadOnly Property TypeNameName() As String
        Get
            Return MaintenanceTypeTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    Public ReadOnly Property NotesColumn() As ClobColumn
        Get
            ' NewRecord writes Notes through SetString, the same way as the two string columns.
            Return (CType(Me.TableDefinition.ColumnList(2), ClobColumn))
        End Get
    End Property
    
    ''' <summary>
    ''' Get the unique name of the 'Notes' column.
    ''' </summary>
    ''' <value>Type: <see cref="System.String"></see></value>
    Public Shared ReadOnly Property NotesName() As String
        Get
            Return MaintenanceTypeTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

#End Region

#Region "Convenience methods to create a record"
   
	''' <summary>
	''' Create a <see cref="MaintenanceTypeRecord"></see> record and return the newly created object.
	''' </summary>
	''' <param name="TypeCodeValue">The string value for <see cref="TypeCodeColumn"></see>.</param>
	''' <param name="TypeNameValue">The string value for <see cref="TypeNameColumn"></see>.</param>
	''' <param name="NotesValue">The string value for <see cref="NotesColumn"></see>.</param>
	''' <returns>
	''' If the table has from one to five columns in its primary key, the primary key of the 
	''' newly created record is returned; otherwise, null is returned.  To access fields of 
	''' the returned record, use the <see cref="GetRecord(KeyValue, Boolean)"></see> method.
	''' </returns>
	''' <seealso cref="GetRecord(KeyValue, Boolean)"></seealso>
	Public Function [NewRecord] _
	(ByVal TypeCodeValue As String, ByVal TypeNameValue As String, ByVal NotesValue As String) As KeyValue
		' All three values are set on the record before Create, so the new row is written with
		' every field in one step.
		Dim record As IPrimaryKeyRecord
		record = CType(Me.CreateRecord(), IPrimaryKeyRecord)

		record.SetString(TypeCodeValue, Me.TypeCodeColumn)
		record.SetString(TypeNameValue, Me.TypeNameColumn)
		record.SetString(NotesValue, Me.NotesColumn)

		record.Create()
	
		Return record.GetID()
	
	End Function

#End Region

#Region "Convenience methods to get a record"

    ''' <summary>
    ''' Gets the record.
    ''' </summary>
    ''' <param name="id">The ID of the record to be retrieved.</param>
    ''' <param name="bMutable">Whether the record should be updatable.</param>
    ''' <returns>
    ''' If a record with the given ID exists, return a record; otherwise return null.
    ''' </returns>
    ''' <seealso cref="MaintenanceTypeRecord"></seealso>
    Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As MaintenanceTypeRecord
        ' CType leaves Nothing as Nothing when no record is found. It throws InvalidCastException
        ' if the returned record is of another type.
        Return CType(Me.GetRecordData(id, bMutable), MaintenanceTypeRecord)
    End Function

    ''' <summary>
    ''' Gets the record.
    ''' </summary>
    ''' <param name="id">The ID of the record to be retrieved.</param>
    ''' <param name="bMutable">Whether the record should be updatable.</param>
    ''' <returns>
    ''' If a record with the given ID exists, return a record; otherwise return null.
    ''' </returns>
    ''' <seealso cref="MaintenanceTypeRecord"></seealso>
    Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As MaintenanceTypeRecord
        Return CType(Me.GetRecordData(id, bMutable), MaintenanceTypeRecord)
    End Function
   
#End Region

#Region "Convenience methods to get a list of MaintenanceTypeRecords"
       
    ''' <summary>
    ''' Gets records for the underlying database table as an array of MaintenanceTypeRecord objects
    ''' based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>
       
    ''' <returns>
    ''' An array of <see cref="MaintenanceTypeRecord"></see> objects.
    ''' </returns>
    Public Overloads Shared Function GetRecords(ByVal where As String) As MaintenanceTypeRecord()
        ' Passes no sort order, the first page and the largest batch. The result is up to
        ' MAX_BATCH_SIZE rows in whatever order the database returns them.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
       
    End Function


    ''' <summary>
    ''' Gets records for the underlying database table as an array of MaintenanceTypeRecord objects
    ''' based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>
       
    ''' <param name="orderBy">An SqlBuilderSortOrder object or null to sort the resulting list of
    ''' records into an order that depends on how the database chooses to return the data</param>
       
    ''' <returns>
    ''' An array of <see cref="MaintenanceTypeRecord"></see> objects.
    ''' </returns>
       
    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MaintenanceTypeRecord()
           
        Return GetRecords(where, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
           
    End Function


    ''' <summary>
    ''' Gets records for the underlying database table as an array of MaintenanceTypeRecord objects
    ''' based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>
       
    ''' <param name="orderBy">An SqlBuilderSortOrder object or null to sort the resulting list of
    ''' records into an order that depends on how the database chooses to return the data</param>
    ''' <param name="pageIndex">This is to specify the page index</param>
    ''' <param name="pageSize">This value can be changed with a constant or read from a configuration file</param>
  
    ''' <returns>
    ''' An array of <see cref="MaintenanceTypeRecord"></see> objects.
    ''' </returns>
       
    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As MaintenanceTypeRecord()
           
        Dim sqlFilterObj As SqlFilter = Nothing
           
        ' A null or blank clause leaves the filter as Nothing, so no filter is applied. For
        ' example, "  " trims to "" and returns every row, up to pageSize.
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
           
            sqlFilterObj = New SqlFilter(where)
           
        End If

        ' pageIndex and pageSize are passed through as given; no range check is made here.
        Dim recList As ArrayList = MaintenanceTypeTable.Instance.GetRecordList(sqlFilterObj, orderBy, pageIndex, pageSize)

        ' Type.GetType with a name that has no assembly part searches only the calling assembly
        ' and mscorlib. MaintenanceTypeRecord must therefore be compiled into the same assembly as
        ' this class.
        Return CType(recList.ToArray(Type.GetType("CyveNia.Business.MaintenanceTypeRecord")), MaintenanceTypeRecord())

    End Function

#End Region

#Region "Convenience methods to get record count"

    ''' <summary>
    ''' Gets record count for the underlying database table.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause
    ''' used to filter the resulting list of records that are counted.</param>
       
    ''' <returns>
    ''' Number of records in the table.
    ''' </returns>
       
    Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
        Dim sqlFilterObj As SqlFilter = Nothing
           
        ' A null or blank clause counts every row in the table.
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
           
            sqlFilterObj = New SqlFilter(where)
           
        End If

        Return MaintenanceTypeTable.Instance.GetRecordListCount(sqlFilterObj, Nothing)
    End Function

#End Region

#Region "Convenience methods to get a single record"

    ''' <summary>
    ''' Gets a single record for the underlying database table as a 
    ''' MaintenanceTypeRecord object based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>
    ''' <returns>
    ''' An <see cref="MaintenanceTypeRecord"></see> object, or null if no record is found.
    ''' </returns>
    Public Overloads Shared Function GetRecord(ByVal where As String) As MaintenanceTypeRecord
           
        ' The typed local selects the (String, SqlBuilderSortOrder) overload. A bare Nothing could
        ' also match GetRecord(String, Boolean).
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
           
    End Function
       
    ''' <summary>
    ''' Gets a single record for the underlying database table as a 
    ''' MaintenanceTypeRecord object based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>

    ''' <param name="orderBy">An SqlBuilderSortOrder object or null to sort the resulting list of
    ''' records into an order that depends on how the database chooses to return the data</param>
    ''' <returns>
    ''' An <see cref="MaintenanceTypeRecord"></see> object, or null if no record is found.
    ''' </returns>

    Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MaintenanceTypeRecord
        Dim sqlFilterObj As SqlFilter = Nothing
           
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
           
            sqlFilterObj = New SqlFilter(where)
           
        End If

        ' Reads only the first page with MIN_BATCH_SIZE. When several rows match and orderBy is
        ' Nothing, which row comes back depends on the database.
        Dim recList As ArrayList = MaintenanceTypeTable.Instance.GetRecordList(sqlFilterObj, orderBy, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)

        Dim rec As MaintenanceTypeRecord = Nothing
        ' No match gives Nothing rather than an exception.
        If recList.Count > 0 Then
            rec = CType(recList(0), MaintenanceTypeRecord)
        End If

        Return rec
    End Function

#End Region

#Region "Convenience methods to get a DataTable"

    ''' <summary>
    ''' Gets records for the underlying database table as a DataTable object
    ''' based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>
       
    ''' <returns>
    ''' A <see cref="System.Data.DataTable"></see> object that can be used as a data source for
    ''' user interface controls.
    ''' </returns>
    ''' <seealso cref="GetRecords(String)"></seealso>
    Public Overloads Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable
        ' Goes through GetRecords, so a blank where again means every row, up to MAX_BATCH_SIZE.
        Return MaintenanceTypeTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    ''' <summary>
    ''' Gets records for the underlying database table as a DataTable object
    ''' based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>
       
    ''' <param name="orderBy">An SqlBuilderSortOrder object or null to sort the resulting list of
    ''' records into an order that depends on how the database chooses to return the data</param>
       
    ''' <returns>
    ''' A <see cref="System.Data.DataTable"></see> object that can be used as a data source for
    ''' user interface controls.
    ''' </returns>
    ''' <seealso cref="GetRecords(String, SqlBuilderSortOrder)"></seealso>
       
    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As System.Data.DataTable
        Return MaintenanceTypeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    ''' <summary>
    ''' Gets records for the underlying database table as a DataTable object
    ''' based on the parameters passed in.
    ''' </summary>
       
    ''' <param name="where">An SQL WHERE clause (without the WHERE)
    ''' used to filter the resulting list of records that can be returned.</param>
       
    ''' <param name="orderBy">An SqlBuilderSortOrder object or null to sort the resulting list of
    ''' records into an order that depends on how the database chooses to return the data</param>
    ''' <param name="pageIndex">This is to specify the page index</param>
    ''' <param name="pageSize">This value can be changed with a constant or read from a configuration file</param>
  
    ''' <returns>
    ''' A <see cref="System.Data.DataTable"></see> object that can be used as a data source for
    ''' user interface controls.
    ''' </returns>
    ''' <seealso cref="GetRecords(String, SqlBuilderSortOrder, Integer, Integer)"></seealso>
       
    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
        Return MaintenanceTypeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

#End Region

#Region "Convenience methods to delete a list of records"

    ''' <summary>
    ''' Deletes records from the database that satisfy the SQL WHERE clause.
    ''' </summary>
    ''' <param name="where">An SQL WHERE clause.</param>
    ''' <remarks>
    ''' Nothing is deleted when the WHERE clause is empty.
    ''' </remarks>
    Public Overloads Shared Sub DeleteRecords(ByVal where As String)
        ' The read methods treat a blank where as no filter. Here that would reach every row, so
        ' the method returns early instead.
        If where Is Nothing OrElse where.Trim() = "" Then
            Return
        End If

        MaintenanceTypeTable.Instance.DeleteRecordList(New SqlFilter(where))
    End Sub

#End Region

#Region "Convenience methods to export data"

     
    ''' <summary>
    ''' Exports rows of data from the data source as CSV (Comma Separated Values)
    ''' </summary>
    ''' <param name="where">An SQL WHERE clause</param>
    ''' <returns>CSV data as a String</returns>
    Public Overloads Shared Function Export( _
    ByVal where As String) As String

        Dim sqlFilterObj As SqlFilter = Nothing
           
        ' A null or blank clause exports all rows, the opposite of DeleteRecords.
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
           
            sqlFilterObj = New SqlFilter(where)
           
        End If
        Return MaintenanceTypeTable.Instance.ExportRecordData(sqlFilterObj)
    End Function

#End Region

End Class

End Namespace
