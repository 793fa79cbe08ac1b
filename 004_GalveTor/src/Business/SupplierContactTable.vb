Imports GalveTor.Data

Namespace Business


<Serializable()> _
Public Class BaseSupplierContactTable
    Inherits BaseClasses.Data.PrimaryKeyTable

	''' <summary>
	''' Read from the generated definition for each instance. The field initializer runs before the
	''' constructor body calls Initialize, which depends on this string.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = SupplierContactDefinition.GetXMLString()

	Protected Sub New() 
		Initialize()
    End Sub

	#Region "SupplierCodeColumn property"

	''' <summary>
	''' Initialize is called from the base constructor. An override in a derived class therefore
	''' runs before that class's own field initializers and constructor body, and must not rely on
	''' them.
	''' </summary>
	Protected Overridable Sub Initialize()
		' ----------------------------------------------------------------------------------
		' >Attention: Do not delete any comment in the form >Attention: ....
		' ----------------------------------------------------------------------------------
		Dim TableDef As New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
		

		Me.TableDefinition = New BaseClasses.Data.TableDefinition
		' The assembly-qualified name is built from a literal class name. Renaming or moving
		' SupplierContactTable means changing this string, since a string is not checked at
		' compile time.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierContactTable")

		' Create Column Objects and add them to the table schema.
		TableDef.InitializeTableDefinition(Me.TableDefinition)

		Me.ConnectionName = TableDef.GetConnectionName()


        ' ----------------------------------------------------------------------------------
        ' >Attention: Do not delete any comment in the form >Attention: ....
        ' ----------------------------------------------------------------------------------
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.SupplierContactRecord")
        Me.ApplicationName = "App_Code"
        Me.DataAdapter = New SupplierContactSqlTable()
        ' DirectCast throws InvalidCastException unless SupplierContactSqlTable derives from
        ' MicrosoftDynamicSQLAdapter. This line must stay after the ConnectionName assignment
        ' above, or the adapter gets the value from before the definition was read.
        DirectCast(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName

        'Set the data adapter's schema information to the TableDefinition.AdapterMetaData object.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

    ''' <summary>
    ''' Every column accessor selects its column by position in ColumnList, from 0 SupplierCode
    ''' through 7 Notes. Reordering the columns in the definition silently remaps these properties,
    ''' and CType throws InvalidCastException if the column at an index is not of the declared type.
    ''' </summary>
    Public ReadOnly Property SupplierCodeColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' This property is Shared, so it reaches the columns through Instance. Reading it forces
    ''' SupplierContactTable's shared Instance to be created.
    ''' </summary>
    Public Shared ReadOnly Property SupplierCodeName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

   #End Region

	#Region "ContactNameColumn property"

    Public ReadOnly Property ContactNameColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property ContactNameName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

   #End Region

	#Region "PositionColumn property"

    Public ReadOnly Property PositionColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property PositionName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

   #End Region

	#Region "DepartmentColumn property"

    Public ReadOnly Property DepartmentColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property DepartmentName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

   #End Region

	#Region "TelephoneColumn property"

    Public ReadOnly Property TelephoneColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property TelephoneName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

   #End Region

	#Region "FaxColumn property"

    Public ReadOnly Property FaxColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), BaseClasses.Data.StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property FaxName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

   #End Region

	#Region "EmailColumn property"

    ''' <summary>
    ''' Index 6 is cast to EmailColumn and index 7 to ClobColumn rather than StringColumn, so the
    ''' definition must keep those column types at those positions.
    ''' </summary>
    Public ReadOnly Property EmailColumn() As BaseClasses.Data.EmailColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), BaseClasses.Data.EmailColumn)
        End Get
    End Property

    Public Shared ReadOnly Property EmailName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property

   #End Region

	#Region "NotesColumn property"

    Public ReadOnly Property NotesColumn() As BaseClasses.Data.ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(7), BaseClasses.Data.ClobColumn)
        End Get
    End Property

    Public Shared ReadOnly Property NotesName() As String
        Get
            Return GalveTor.Business.SupplierContactTable.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property

   #End Region

	' GetRecord
	'-------------------------------------------------------------------------------	
	''' <summary>
	''' Returns a SupplierContactRecord object with the data from the specified record in it.
	''' A new object is created if one doesn't already exist.
	''' </summary>
	''' <param name="id">The primary key of the desired record.</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As SupplierContactRecord
        Return CType(MyBase.GetRecordData(id, bMutable), SupplierContactRecord)
	End Function

	Public Overloads Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As SupplierContactRecord
        Return CType(MyBase.GetRecordData(id, bMutable), SupplierContactRecord)
	End Function


#Region "Convenience methods to get/set values of records without creating an object."

	' NewRecord
	'-------------------------------------------------------------------------------	
	''' <summary>
	''' Save a new record to the database, using the given field values
	''' </summary>
	''' <remarks></remarks>
	Public Function NewRecord(ByVal SupplierCodeValue As String,ByVal ContactNameValue As String,ByVal PositionValue As String,ByVal DepartmentValue As String,ByVal TelephoneValue As String,ByVal FaxValue As String,ByVal EmailValue As String,ByVal NotesValue As String) As BaseClasses.Data.KeyValue
        ' All eight values, including Email and Notes, go through SetString. They are only staged
        ' on the record until Create, and the key is read after Create.
        Dim rec As BaseClasses.IPrimaryKeyRecord = Me.CreateRecord() 
        rec.SetString(SupplierCodeValue, Me.SupplierCodeColumn) 
        rec.SetString(ContactNameValue, Me.ContactNameColumn) 
        rec.SetString(PositionValue, Me.PositionColumn) 
        rec.SetString(DepartmentValue, Me.DepartmentColumn) 
        rec.SetString(TelephoneValue, Me.TelephoneColumn) 
        rec.SetString(FaxValue, Me.FaxColumn) 
        rec.SetString(EmailValue, Me.EmailColumn) 
        rec.SetString(NotesValue, Me.NotesColumn) 
		rec.Create()
		Return rec.GetID()
	End Function

   #End Region

#Region "Iterator methods to get batches of records without creating record objects"

	' GetRecords
	'-------------------------------------------------------------------------------	
	''' <summary>
	''' Returns an array of SupplierContactRecord objects 
	''' containing records from the database that matches the specified WHERE clause and sort order.
	''' Only the primary key fields are initialized in each record.
	''' </summary>
	''' <remarks></remarks>
	Public Shared Function GetRecords(ByVal where As String) As SupplierContactRecord()
        ' The default is the first page with MAX_BATCH_SIZE rows, so matches beyond one batch are
        ' not returned.
        Dim pageIndex = BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER
        Dim pageSize = BaseClasses.Data.BaseTable.MAX_BATCH_SIZE
        Return GetRecords(where, Nothing, pageIndex, pageSize)
	End Function

	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As SupplierContactRecord()
		Dim pageIndex = BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER
		Dim pageSize = BaseClasses.Data.BaseTable.MAX_BATCH_SIZE
		Return GetRecords(where, orderBy, pageIndex, pageSize)
	End Function

	''' <summary>
	''' Returns an array of SupplierContactRecord objects 
	''' containing records from the database that matches the specified WHERE clause and sort order.
	''' Only the primary key fields are initialized in each record.
	''' </summary>
	''' <param name="where">An SQL WHERE clause (without the WHERE keyword).</param>
	''' <param name="orderBy">An SqlBuilderSortOrder object.</param>
	''' <param name="pageIndex">One-based index to the page of records to return.</param>
	''' <param name="pageSize">Number of records in a page.</param>
	''' <remarks></remarks>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As SupplierContactRecord()
		Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
		' A Nothing, empty or whitespace-only condition leaves whereFilter as Nothing, so no WHERE
		' restriction is passed on.
		If Not where Is Nothing AndAlso where.Trim <> "" Then
			whereFilter = New BaseClasses.Data.SqlFilter(where)
		End If
		
        Dim recList = SupplierContactTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' Type.GetType with a name that has no assembly part searches only the calling assembly
        ' and the core library. If the record class lived elsewhere, this would return Nothing.
        Return CType(recList.ToArray(System.Type.GetType("GalveTor.Business.SupplierContactRecord")), GalveTor.Business.SupplierContactRecord())
	End Function


	''' <summary>
	''' Gets a record count of records in the database that match the WHERE clause.
	''' </summary>
	''' <param name="where">An SQL WHERE clause (without the WHERE keyword).</param>
	Public Shared Function GetRecordCount(ByVal where As String) As Long
		Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
		' Same blank-condition rule as GetRecords.
		If Not where Is Nothing AndAlso where.Trim <> "" Then
			whereFilter = New BaseClasses.Data.SqlFilter(where)
		End If

		' No page arguments are passed here, so the count is not capped at one batch the way
		' GetRecords(where) results are.
		Return SupplierContactTable.Instance.GetRecordListCount(whereFilter, Nothing)
	End Function

   #End Region


	''' <summary>
	''' Gets a record with the data filled out from the first record that
	''' matches the specified WHERE clause.  If no record matches, 
	''' null/nothing is returned.
	''' </summary>
	''' <param name="where">ANSI SQL92 WHERE clause</param>
	''' <returns>SupplierContactRecord object or null if no record matches the 
	''' where condition.</returns>
	Public Overloads Shared Function GetRecord(ByVal where As String) As SupplierContactRecord
		Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	''' <summary>
	''' Gets a record containing the data from the database for the first record that matches
	''' the WHERE clause, in the sort order specified.
	''' </summary>
	''' <param name="where">An SQL WHERE clause (without the WHERE keyword).</param>
	''' <param name="orderBy">An SqlBuilderSortOrder object.</param>
	Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As SupplierContactRecord
		Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
		If Not where Is Nothing AndAlso where.Trim <> "" Then
			whereFilter = New BaseClasses.Data.SqlFilter(where)
		End If

        ' Fetches a single page of MIN_BATCH_SIZE rows and keeps only element 0. The result is
        ' Nothing when no row matches.
        Dim recList = SupplierContactTable.Instance.GetRecordList(whereFilter, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)
		Dim rec As SupplierContactRecord = Nothing
		If recList.Count > 0 Then
			rec = CType(recList(0), SupplierContactRecord)
		End If

		Return rec
	End Function

#Region "Convenience methods to create a DataTable from this table"

	''' <summary>
	''' Returns a DataTable with the records that match the WHERE clause.
	''' </summary>
	''' <param name="where">An SQL WHERE clause (without the WHERE keyword).</param>
	Public Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable
		' Built from GetRecords(where), so the table carries the same one-batch cap.
		Return SupplierContactTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function

	''' <summary>
	''' Returns a DataTable with the records that match the WHERE clause, in the sort order specified.
	''' </summary>
	''' <param name="where">An SQL WHERE clause (without the WHERE keyword).</param>
	''' <param name="orderBy">An SqlBuilderSortOrder object.</param>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As System.Data.DataTable
		Return SupplierContactTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function

	''' <summary>
	''' Returns a DataTable with one page of the records that match the WHERE clause, in the sort order specified.
	''' </summary>
	''' <param name="where">An SQL WHERE clause (without the WHERE keyword).</param>
	''' <param name="orderBy">An SqlBuilderSortOrder object.</param>
	''' <param name="pageIndex">One-based index to the page of records to return.</param>
	''' <param name="pageSize">Number of records in a page.</param>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
		Return SupplierContactTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function


#End Region


#Region "Convenience methods to cascade process a set of records in a pageable manner"

#End Region


#Region "Convenience methods to work with related records in a pageable manner"

#End Region


#Region "Methods to work related records of one-to-one relationships in a pageable manner"

#End Region


#Region "Convenience methods to delete a record"

	''' <summary>
	''' Deletes a set of records from the database that satisfy the given 
	''' ANSI SQL92 WHERE clause.  Does not do a cascade delete.
	''' </summary>
	''' <param name="where">ANSI SQL-92 WHERE clause</param>
	Public Shared Sub DeleteRecords(ByVal where As String)
		' Unlike the read methods, a blank condition here does nothing instead of dropping the
		' filter, so a Nothing, empty or whitespace condition never reaches DeleteRecordList.
		If where Is Nothing OrElse where.Trim = "" Then
			Return
		End If
		Dim whereFilter As New BaseClasses.Data.SqlFilter(where)
		SupplierContactTable.Instance.DeleteRecordList(whereFilter)
	End Sub

#End Region

#Region "Convenience methods to code around missing foreign key constraints in a database"

#End Region

#Region "Convenience methods to get lists via other table instances."

#End Region

    ''' <summary>
    ''' Returns the matching rows as one string. A blank condition passes no filter.
    ''' </summary>
    Public Shared Function Export(ByVal where As String) As String
		Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
		If Not where Is Nothing AndAlso where.Trim <> "" Then
			whereFilter = New BaseClasses.Data.SqlFilter(where)
		End If
        Return SupplierContactTable.Instance.ExportRecordData(whereFilter)
    End Function

End Class

	''' <summary>
	''' Singleton: the constructor is private and callers use Instance. Every shared method of the
	''' base class works on that one object.
	''' </summary>
	<Serializable()> _
Public Class SupplierContactTable
    Inherits BaseSupplierContactTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton


    Private Sub System_Runtime_Serialization_ISerializable_GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Serialization writes no table state, only the helper type below. When deserialized, the
        ' helper's GetRealObject hands back the shared Instance, so a deserialized reference is
        ' the existing singleton rather than a second table object.
        info.SetType(GetType(SupplierContactTable_SerializationHelper))
    End Sub

    Private Sub New() 
        MyBase.New()
    End Sub

	''' <summary>
	''' Created when SupplierContactTable is first used.
	''' </summary>
	Public Shared ReadOnly Instance As New SupplierContactTable()

	<Serializable()> _
	Private Class SupplierContactTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference

		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			Return SupplierContactTable.Instance
		End Function
	End Class

End Class

End Namespace
