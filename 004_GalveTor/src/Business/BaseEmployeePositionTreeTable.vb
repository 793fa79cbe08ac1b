Imports BaseClasses.Data
Imports GalveTor.Data

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="EmployeePositionTreeTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class,
''' use the methods of the <see cref="EmployeePositionTreeTable"></see> class.
''' </remarks>
''' <seealso cref="EmployeePositionTreeTable"></seealso>

<Serializable()> _
Public Class BaseEmployeePositionTreeTable
	Inherits PrimaryKeyTable

#Region "Convenience methods to get/set values of fields"

	''' <summary>
	''' Field initializers run before the constructor body, so this definition text is already set
	''' when Initialize reads it from the constructor.
	''' </summary>
	Private Readonly TableDefinitionString As String = EmployeePositionTreeDefinition.GetXMLString()

	''' <summary>
	''' Protected, so only the derived table class creates instances; each instance builds its own
	''' table definition.
	''' </summary>
	Protected Sub New()
		Initialize()
	End Sub

	''' <summary>
	''' The steps must run in this order: the definition object has to exist before the XML fills
	''' it, the connection name comes from the XML before the adapter gets it, and the adapter
	''' metadata can only be copied once the adapter exists.
	''' </summary>
	Protected Overridable Sub Initialize()

		Dim xtd As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		' The name points at the derived table class, not this base class. For example,
		' CreateQualifiedName("App_Code", "GalveTor.Business.EmployeePositionTreeTable") gives
		' "GalveTor.Business.EmployeePositionTreeTable, App_Code".
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeePositionTreeTable")
		xtd.InitializeTableDefinition(Me.TableDefinition)

		' The connection name is read from the definition, so the table and its adapter always use
		' the connection named there.
		Me.ConnectionName = xtd.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeePositionTreeRecord")

		Me.ApplicationName = "App_Code"


		' The adapter is replaced every time Initialize runs, so a subclass that sets its own
		' adapter must do so after calling this.
		Me.DataAdapter = New EmployeePositionTreeSqlTable()
		' The cast throws InvalidCastException if the adapter is not a MicrosoftDynamicSQLAdapter.
		' Setting the name here keeps the adapter on the same connection as the table.
		CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName 

		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated column. 
    ''' </summary>

		Public ReadOnly Property ID0Column() As NumberColumn
			Get
				' Columns are found by position, 0 to 4, so the column order in the definition XML
				' must match these indexes. Reordering the columns there breaks these casts or
				' returns the wrong column.
				Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the unique name of the associated column. 
    ''' </summary>

		Public Shared ReadOnly Property ID0Name() As String
			Get
				' The shared name properties go through the singleton Instance, so the first call
				' builds the table if it does not exist yet.
				Return EmployeePositionTreeTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated column. 
    ''' </summary>

		Public ReadOnly Property UpperIDColumn() As NumberColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(1), NumberColumn)
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the unique name of the associated column. 
    ''' </summary>

		Public Shared ReadOnly Property UpperIDName() As String
			Get
				Return EmployeePositionTreeTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated column. 
    ''' </summary>

		Public ReadOnly Property PositionCodeColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the unique name of the associated column. 
    ''' </summary>

		Public Shared ReadOnly Property PositionCodeName() As String
			Get
				Return EmployeePositionTreeTable.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated column. 
    ''' </summary>

		Public ReadOnly Property PositionNameColumn() As StringColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the unique name of the associated column. 
    ''' </summary>

		Public Shared ReadOnly Property PositionNameName() As String
			Get
				Return EmployeePositionTreeTable.Instance.TableDefinition.ColumnList(3).UniqueName
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated column. 
    ''' </summary>

		Public ReadOnly Property NotesColumn() As ClobColumn
			Get
				Return CType(Me.TableDefinition.ColumnList(4), ClobColumn)
			End Get
		End Property

    ''' <summary>
    ''' This is a convenience method that provides direct access to the unique name of the associated column. 
    ''' </summary>

		Public Shared ReadOnly Property NotesName() As String
			Get
				Return EmployeePositionTreeTable.Instance.TableDefinition.ColumnList(4).UniqueName
			End Get
		End Property
#End Region

#Region "Convenience methods to locate records based on sample data values"

#End Region

#Region "Convenience methods to create New records and save to the database"
    ''' <summary>
    ''' Creates the new record and saves it in the database.
    ''' </summary>
    ''' <param name="UpperIDValue">Initial value for the corresponding property of
    '''		the record. Passing Nothing or DBNull.Value in this parameter will leave the initial value null.</param>
    ''' <param name="PositionCodeValue">Initial value for the corresponding property of
    '''		the record. Passing Nothing or DBNull.Value in this parameter will leave the initial value null.</param>
    ''' <param name="PositionNameValue">Initial value for the corresponding property of
    '''		the record. Passing Nothing or DBNull.Value in this parameter will leave the initial value null.</param>
    ''' <param name="NotesValue">Initial value for the corresponding property of
    '''		the record. Passing Nothing or DBNull.Value in this parameter will leave the initial value null.</param>
    ''' <returns>The <see cref="KeyValue"></see> object pointing to the new record.</returns>

	Public Function NewRecord(ByVal UpperIDValue As String, ByVal PositionCodeValue As String, ByVal PositionNameValue As String, ByVal NotesValue As String) As KeyValue
		' ID0 is never set here; only the parent, code, name and notes get values.
		Dim r As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)

		' Every value goes in as a string, including the numeric parent ID; the column decides how
		' the string is converted.
		r.SetString(UpperIDValue, Me.UpperIDColumn)
		r.SetString(PositionCodeValue, Me.PositionCodeColumn)
		r.SetString(PositionNameValue, Me.PositionNameColumn)
		r.SetString(NotesValue, Me.NotesColumn)
		' The key is read only after Create, so the value returned refers to the saved record.
		r.Create()

		Return r.GetID()

	End Function
#End Region

#Region "Convenience methods to get the typed Record object for this Table"
    ''' <summary>
    ''' Gets the record from the database that has the given key and returns it as a typed Record object.
    ''' </summary>
    ''' <param name="id">The value of the primary key for the record to retrieve.</param>
    ''' <returns>A Record object populated with the specified record, or Nothing if there is no matching record.</returns>
    ''' <remarks>If you don't already have a KeyValue object handy, you can call the overloaded
    ''' version of this method which takes n strings.</remarks>

	Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As EmployeePositionTreeRecord
		' CType passes Nothing through unchanged, so a missing record returns Nothing. A record of
		' another type throws InvalidCastException.
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeePositionTreeRecord)
	End Function

    ''' <summary>
    ''' Gets the record from the database that has the given key and returns it as a typed Record object.
    ''' </summary>
    ''' <param name="id">The value of the primary key for the record to retrieve.</param>
    ''' <returns>A Record object populated with the specified record, or Nothing if there is no matching record.</returns>
    ''' <remarks>If you don't already have a KeyValue object handy, you can call the overloaded
    ''' version of this method which takes n strings.</remarks>

	Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As EmployeePositionTreeRecord
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeePositionTreeRecord)
	End Function
#End Region

#Region "Convenience methods to get an array of Record objects from the database based on a WHERE clause"

    ''' <summary>
    ''' Creates an array of Record objects from the database based on the given WHERE clause. 
    ''' </summary>
    ''' <param name="where">A WHERE clause specifying the records to return. If null, all records will be returned.</param>
    ''' <returns>An array of EmployeePositionTreeRecord objects.</returns>
    ''' <remarks>This is equivalent to creating an array of Record objects from the associated "List" 
    ''' object. (See the code in the <see cref="GalveTor.Business.BaseEmployeePositionTreeTable.GetRecords(string, BaseClasses.Data.SqlBuilderSortOrder)"></see> method.) </remarks>
	Public Shared Function GetRecords(ByVal where As String) As EmployeePositionTreeRecord()

		' Uses the first page and the largest batch size, so one call returns as many rows as a
		' single batch allows.
		Return GetRecords(where, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
	End Function

    ''' <summary>
    ''' Creates an array of Record objects from the database based on the given WHERE clause,
    ''' in the given sort order. 
    ''' </summary>
    ''' <param name="where">A WHERE clause specifying the records to return. If null, all records will be returned.</param>
    ''' <param name="orderBy">A <see cref="SqlBuilderSortOrder"></see> object specifying how to sort the 
    '''  resulting document list.  This is allowed to be null, in which case no specific ordering 
    '''  will be set.</param>
    ''' <returns>An array of EmployeePositionTreeRecord objects.</returns>
    ''' <remarks>This is equivalent to creating an array of Record objects from the associated "List" 
    ''' object. (See the code in the <see cref="GalveTor.Business.BaseEmployeePositionTreeTable.GetRecords(string, BaseClasses.Data.SqlBuilderSortOrder)"></see> method.) </remarks>

	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeePositionTreeRecord()

		Return GetRecords(where, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
	End Function

    ''' <summary>
    ''' Returns a list of EmployeePositionTreeRecord objects matching the specified WHERE clause.  
    ''' The resulting array may be affected by specifing the page number or page size.
    ''' </summary>
    ''' <param name="where">A WHERE clause that would normally appear in a SQL statement.</param>
    ''' <param name="orderBy">A list of columns to sort by.  Passing a null value
    ''' will result in the default ordering defined for this table.</param>
    ''' <param name="pageSize">specifies the size of each page in the result</param>
    ''' <param name="pageIndex">specifies the index of the page that should be retrieved</param>
    ''' <returns>An array of EmployeePositionTreeRecord objects that match the specified criteria.</returns>
    ''' <remarks> This function creates a SqlFilter object to pass to the
    ''' <see cref="GalveTor.Business.BaseEmployeePositionTreeTable.GetRecords(BaseClasses.Data.SqlFilter, BaseClasses.Data.SqlBuilderSortOrder, Int32, Int32)"></see> method.</remarks>

	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EmployeePositionTreeRecord()
		Dim _Filter As SqlFilter = Nothing
		' A null, empty or whitespace-only clause leaves the filter as Nothing, which means no
		' restriction. AndAlso skips Trim when where is Nothing.
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			_Filter = new SqlFilter(where)
		End If

		Dim recList As ArrayList = EmployeePositionTreeTable.Instance.GetRecordList(_Filter, orderBy, pageIndex, pageSize)
		' Type.GetType with a name that has no assembly only searches the calling assembly and
		' mscorlib, so the record class must be in this assembly. If the type is not found,
		' ToArray throws ArgumentNullException. If an element is not of that type, it throws
		' InvalidCastException.
		Return CType(recList.ToArray(Type.GetType("GalveTor.Business.EmployeePositionTreeRecord")),EmployeePositionTreeRecord())
	End Function

#End Region

#Region "Convenience methods to get the count of records returned by a WHERE clause from the database."
    ''' <summary>
    ''' Gets the number of records in the database as a result of the query.
    ''' </summary>
    ''' <param name="where">A WHERE clause that would normally appear in a SQL statement.</param>
    ''' <returns>The number of records in the database that satisify the query.</returns>
    ''' <remarks>This function creates a SqlFilter object to pass to the
    ''' <see cref="GalveTor.Business.BaseEmployeePositionTreeTable.GetRecordCount(BaseClasses.Data.SqlFilter)"></see> method.</remarks>
	Public Shared Function GetRecordCount(ByVal where As String) As Long
		Dim _Filter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			_Filter = new SqlFilter(where)
		End If

		' A blank clause counts every row in the table. No sort order is passed, because order
		' does not change a count.
		Return EmployeePositionTreeTable.Instance.GetRecordListCount(_Filter, Nothing)
	End Function
#End Region

#Region "Convenience methods to create an array of Record objects from the result of a SQL SELECT statement"
    ''' <summary>
    ''' Returns a single EmployeePositionTreeRecord object matching the specified WHERE clause.  
    ''' </summary>
    ''' <param name="where">A WHERE clause that would normally appear in a SQL statement.</param>
    ''' <returns>A single EmployeePositionTreeRecord object matching the specified 
    ''' WHERE clause. If no records match the given WHERE clause, 
    ''' <c>null</c> is returned.</returns>
    ''' <remarks>This function creates a SqlFilter object to pass to the
    ''' <see cref="GalveTor.Business.BaseEmployeePositionTreeTable.GetRecord(BaseClasses.Data.SqlFilter, BaseClasses.Data.SqlBuilderSortOrder)"></see> method.
    ''' If more than one record matches the specified WHERE clause, only the first one is returned.</remarks>

	Public Shared Function GetRecord(ByVal where As String) As EmployeePositionTreeRecord
		Dim orderBy As SqlBuilderSortOrder = Nothing

		Return GetRecord(where, orderBy)
	End Function

    ''' <summary>
    ''' Returns a single EmployeePositionTreeRecord object matching the specified WHERE clause.  
    ''' </summary>
    ''' <param name="where">A WHERE clause that would normally appear in a SQL statement.</param>
    ''' <param name="orderBy">A list of columns to sort by.  Passing a null value
    ''' will result in the default ordering defined for this table.</param>
    ''' <returns>A single EmployeePositionTreeRecord object matching the specified WHERE clause.
    ''' If no record matches the given WHERE clause, 
    ''' <c>null</c> is returned.</returns>
    ''' <remarks>This function creates a SqlFilter object to pass to the
    ''' <see cref="GalveTor.Business.BaseEmployeePositionTreeTable.GetRecord(BaseClasses.Data.SqlFilter, BaseClasses.Data.SqlBuilderSortOrder)"></see> method.
    ''' If more than one record matches the specified WHERE clause, only the first one is returned.</remarks>

	Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeePositionTreeRecord
		Dim _Filter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			_Filter = new SqlFilter(where)
		End If

		' Only the first page of the smallest batch size is fetched. When several rows match,
		' orderBy decides which row comes first and is returned.
		Dim recList As ArrayList = EmployeePositionTreeTable.Instance.GetRecordList(_Filter, orderBy, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)

		Dim rec As EmployeePositionTreeRecord = Nothing
		' No match returns Nothing instead of throwing.
		If recList.Count > 0 Then
			rec = CType(recList(0), EmployeePositionTreeRecord)
		End If

		Return rec
	End Function

#End Region

#Region "Convenience methods to create a data table based on a where clause"

    ''' <summary>
    ''' Create a <c>DataTable</c> based on the passed in WHERE clause.
    ''' </summary>
    ''' <param name="where">WHERE clause to pass to the data adapter.</param>
    ''' <returns><c>DataTable</c> containing the requested records.</returns>
    ''' <remarks>This method is used by the DataWindow component to support RAD development.</remarks>

	Public Shared Function GetDataTable(ByVal where As String) As DataTable
		' Uses the same defaults as GetRecords(where), so the table holds the first page at the
		' largest batch size.

		Return EmployeePositionTreeTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function

    ''' <summary>
    ''' Create a <c>DataTable</c> based on the passed in WHERE clause.
    ''' </summary>
    ''' <param name="where">WHERE clause to pass to the data adapter.</param>
    ''' <param name="orderBy">ORDER BY clause to pass to the data adapter.</param>
    ''' <returns><c>DataTable</c> containing the requested records.</returns>
    ''' <remarks>This method is used by the DataWindow component to support RAD development.</remarks>

	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable

		Return EmployeePositionTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function

    ''' <summary>
    ''' Create a <c>DataTable</c> based on the passed in WHERE clause.
    ''' </summary>
    ''' <param name="where">WHERE clause to pass to the data adapter.</param>
    ''' <param name="orderBy">ORDER BY clause to pass to the data adapter.</param>
    ''' <param name="pageIndex">specifies the index of the page that should be retrieved</param>
    ''' <param name="pageSize">specifies the size of each page in the result</param>
    ''' <returns><c>DataTable</c> containing the requested records.</returns>
    ''' <remarks>This method is used by the DataWindow component to support RAD development.</remarks>

	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

		Return EmployeePositionTreeTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function

#End Region

#Region "Convenience methods to delete a record from the database"

    ''' <summary>
    ''' Deletes the records that match the WHERE clause.
    ''' </summary>
    ''' <param name="where">WHERE clause of records to be deleted from the database</param>
    ''' <remarks>The WHERE clause is expected to reference columns of this Table only.
    ''' If it references columns of any joined Tables, the join
    ''' information is ignored.</remarks>
    ''' <seealso cref="GetRecords(string)"></seealso>
	Public Shared Shadows Sub DeleteRecords(ByVal where As String)
		' Unlike the read methods, a blank clause here does nothing instead of matching every row.
		' Deleting all positions therefore needs an explicit clause.
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		' Only rows matching the filter are deleted; the same clause passed to GetRecords shows
		' which rows will go.
		EmployeePositionTreeTable.Instance.DeleteRecordList(new SqlFilter(where))
	End Sub
#End Region


    ''' <summary>
    ''' Export to XML.  This method is used by the DataWindow component
    ''' to support RAD development.
    ''' </summary>
    ''' <param name="where">WHERE clause to restrict the returned document.</param>
    ''' <returns>An XML string representing the returned document.</returns>

	Public Shared Function [Export] (ByVal where As String) As String
		Dim _Filter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			_Filter = new SqlFilter(where)
		End If

		' A blank clause exports every row, the same as the read methods.
		Return  EmployeePositionTreeTable.Instance.ExportRecordData(_Filter)
	End Function


End Class

End Namespace
