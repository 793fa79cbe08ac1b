#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data.SqlProvider
Imports System
Imports System.Collections
Imports System.Data

Imports GalveTor.Data

Namespace Business
	#End Region

	#Region "BaseCustomerTreeTable (Generated from BaseTableClass.vb.tmpl)"
	''' <summary>
	''' BaseCustomerTreeTable generated from the CustomerTree table.
	''' </summary>
	<Serializable()> _
	Public Class BaseCustomerTreeTable
    	Inherits BaseClasses.Data.PrimaryKeyTable

		''' <summary>
		''' Field initializers run before the constructor body, so this text is already set when
		''' Initialize parses it.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = CustomerTreeDefinition.GetXMLString

		#Region "Constructors"
	    ''' <summary>
	    ''' Initializes a new instance of the BaseCustomerTreeTable class.
	    ''' </summary>
	    ''' <remarks>
	    ''' This constructor is declared protected so that this class can be inherited by the CustomerTreeTable
		'''	class. All instantiation of the CustomerTreeTable class must be done via the
		'''	CustomerTreeTable.Instance shared instance.
	    ''' </remarks>
	    Protected Sub New()
	        ' Overridable and called from the constructor, so an override runs before the derived
	        ' class's own fields are initialized.
	        Initialize()
	    End Sub

	    ''' <summary>
	    ''' Initializes the metadata for this table.
	    ''' </summary>
	    Protected Overridable Sub Initialize()

	        ' Initialize an XmlTableDefinition so that we can read this table's metadata.
	        Dim tableDef As New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
	        ' A fresh definition is created first so InitializeTableDefinition has an object to
	        ' fill with columns and metadata.
	        MyBase.TableDefinition = New BaseClasses.Data.TableDefinition

	        ' set the name of the associated table definition class
	        MyBase.TableDefinition.TableClassName = Global.System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerTreeTable")

	        ' Initialize the column definitions as well as other table metadata.
	        tableDef.InitializeTableDefinition(MyBase.TableDefinition)

	        ' Read the connection string to use for this table.
	        MyBase.ConnectionName = tableDef.GetConnectionName

	        ' Set the name of the associated record class.
	        MyBase.RecordClassName = Global.System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerTreeRecord")
	        ' Must match the "App_Code" assembly name used in CreateQualifiedName above for the
	        ' table and record class names.
	        MyBase.ApplicationName = "App_Code"

	        ' Set the table's SqlTable instance which performs database operations.
	        MyBase.DataAdapter = New CustomerTreeSqlTable

	        ' Set the SqlTable's connection name to be the same as the one defined here.
	        DirectCast(MyBase.DataAdapter, CustomerTreeSqlTable).ConnectionName = MyBase.ConnectionName

	        ' Initialize auxilliary code-generated table metadata used for some runtime optimizations.
	        MyBase.TableDefinition.AdapterMetaData = MyBase.DataAdapter.AdapterMetaData
		End Sub

	    #End Region

	    #Region "Specialized Column Properties"

	    ''' <summary>
	    ''' Gets the column metadata for the ID column.
	    ''' </summary>
	    Public ReadOnly Property ID0Column() As BaseClasses.Data.NumberColumn
	        Get
	            ' Index 0 relies on ID being the first column in the definition. If the XML order
	            ' changes, every index here points at the wrong column, and the DirectCast throws
	            ' when the type differs.
	            Return DirectCast(MyBase.TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column uniquename for the ID column.
	    ''' </summary>
	    Public Shared ReadOnly Property ID0Name() As String
	        Get
	            ' Shared, so it reads through Instance, and the first call creates the singleton.
	            Return DirectCast(CustomerTreeTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column metadata for the PARENT_ID column.
	    ''' </summary>
	    Public ReadOnly Property PARENT_IDColumn() As BaseClasses.Data.NumberColumn
	        Get
	            Return DirectCast(MyBase.TableDefinition.ColumnList(1), BaseClasses.Data.NumberColumn)
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column uniquename for the PARENT_ID column.
	    ''' </summary>
	    Public Shared ReadOnly Property PARENT_IDName() As String
	        Get
	            Return DirectCast(CustomerTreeTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column metadata for the Category column.
	    ''' </summary>
	    Public ReadOnly Property CategoryColumn() As BaseClasses.Data.StringColumn
	        Get
	            Return DirectCast(MyBase.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column uniquename for the Category column.
	    ''' </summary>
	    Public Shared ReadOnly Property CategoryName() As String
	        Get
	            Return DirectCast(CustomerTreeTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column metadata for the Owner column.
	    ''' </summary>
	    Public ReadOnly Property OwnerColumn() As BaseClasses.Data.StringColumn
	        Get
	            Return DirectCast(MyBase.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column uniquename for the Owner column.
	    ''' </summary>
	    Public Shared ReadOnly Property OwnerName() As String
	        Get
	            Return DirectCast(CustomerTreeTable.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column metadata for the Created column.
	    ''' </summary>
	    Public ReadOnly Property CreatedColumn() As BaseClasses.Data.DateColumn
	        Get
	            Return DirectCast(MyBase.TableDefinition.ColumnList(4), BaseClasses.Data.DateColumn)
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column uniquename for the Created column.
	    ''' </summary>
	    Public Shared ReadOnly Property CreatedName() As String
	        Get
	            Return DirectCast(CustomerTreeTable.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column metadata for the Note column.
	    ''' </summary>
	    Public ReadOnly Property NoteColumn() As BaseClasses.Data.ClobColumn
	        Get
	            ' Note is a ClobColumn rather than a StringColumn, so the cast must change if its
	            ' database type changes.
	            Return DirectCast(MyBase.TableDefinition.ColumnList(5), BaseClasses.Data.ClobColumn)
	        End Get
	    End Property

	    ''' <summary>
	    ''' Gets the column uniquename for the Note column.
	    ''' </summary>
	    Public Shared ReadOnly Property NoteName() As String
	        Get
	            Return DirectCast(CustomerTreeTable.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
	        End Get
	    End Property

	    #End Region

        #Region "Convenience methods to get/set values of fields"


        ''' <summary>
        '''  Gets the CustomerTreeRecord with the specified primary key value. (the primary key fields are passed in order)
        ''' </summary>
        ''' <param name="id">The primary key value</param>
        ''' <param name="bMutable">Whether the record will be updatable</param>
        Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CustomerTreeRecord

            ' The key comes in as text. The KeyValue overload below is for callers that already
            ' hold a parsed key.
            Return DirectCast(MyBase.GetRecordData(id, bMutable), CustomerTreeRecord)

        End Function

        Public Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As CustomerTreeRecord

            Return DirectCast(MyBase.GetRecordData(id, bMutable), CustomerTreeRecord)

        End Function


	    ''' <summary>
	    ''' Creates a new CustomerTreeRecord.
	    ''' </summary>
	    ''' <remarks>
	    ''' Each TextBox, PasswordTextBox, etc. has a MaxLength property that is set
	    ''' to the same value as the maximum length supported in the database.  You
	    ''' should do a length check on all text input prior to calling AddNew...
	    ''' otherwise a DatabaseException may be thrown when AddNew is called.
	    ''' </remarks>
	    Public Function NewRecord(ByVal PARENT_IDValue As String, ByVal CategoryValue As String, ByVal OwnerValue As String, ByVal CreatedValue As String, ByVal NoteValue As String) As BaseClasses.Data.KeyValue
	
	        ' CreateRecord gives an empty record. The cast assumes the record class implements
	        ' IPrimaryKeyRecord.
	        Dim record As BaseClasses.IPrimaryKeyRecord = DirectCast(Me.CreateRecord, BaseClasses.IPrimaryKeyRecord)
	
			' All values arrive as strings, including PARENT_ID and Created, and SetString
			' converts them to each column's type. ID gets no value here; only the other five
			' columns are set.
			record.SetString(PARENT_IDValue, Me.PARENT_IDColumn)
			record.SetString(CategoryValue, Me.CategoryColumn)
			record.SetString(OwnerValue, Me.OwnerColumn)
			record.SetString(CreatedValue, Me.CreatedColumn)
			record.SetString(NoteValue, Me.NoteColumn)
	
	        ' Nothing is written before Create. The key returned below is read from the record
	        ' after Create.
	        record.Create()

	        Return record.GetID

	    End Function

	    #End Region

		#Region "Static convenience methods"

	    ''' <summary>
	    ''' Returns an array of CustomerTreeRecord records.
	    ''' A Where clause may be specified in the where parameter. If there are no records, an
	    ''' array of length zero is returned.
	    ''' </summary>
	    Public Shared Function GetRecords(ByVal [where] As String) As CustomerTreeRecord()
	        ' No sort order, first page, and the largest batch size, so one call can return every
	        ' matching row.
	        Return GetRecords([where], Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	    End Function

	    ''' <summary>
	    ''' Returns an array of CustomerTreeRecord records.
	    ''' A Where clause may be specified in the where parameter. If there are no records, an
	    ''' array of length zero is returned.
	    ''' </summary>
	    Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CustomerTreeRecord()
	        Return GetRecords([where], orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	    End Function

	    ''' <summary>
	    ''' Returns an array of CustomerTreeRecord records.
	    ''' A Where clause may be specified in the where parameter. If there are no records, an
	    ''' array of length zero is returned.
	    ''' </summary>
	    Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As CustomerTreeRecord()

	        Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
	        ' A null or blank where clause means no filter, so every row matches.
	        If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If

	        Dim recordList As ArrayList = CustomerTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
			' A typed ToArray gives a CustomerTreeRecord array. An empty list yields a zero-length
			' array, never Nothing.
			Return DirectCast(recordList.ToArray(GetType(CustomerTreeRecord)), CustomerTreeRecord())
	    End Function
		''' <summary>
		''' Gets the number of records returned by the specified filters.  A Where clause may be specified in
        ''' the where parameter.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal [where] As String) As Long

	        Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
	        If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If

			' A count needs no ordering, so no sort order is passed.
			Return CustomerTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)
		End Function

		
	    ''' <summary>
	    ''' Returns the first CustomerTreeRecord that matches the where clause.
	    ''' </summary>
	    Public Shared Function GetRecord(ByVal [where] As String) As CustomerTreeRecord
			' A typed variable keeps the call on the SqlBuilderSortOrder overload. A bare Nothing
			' would also fit the (String, Boolean) overload.
			Dim sortOrder As BaseClasses.Data.SqlBuilderSortOrder = Nothing
	        Return GetRecord([where], sortOrder)
	    End Function


	    ''' <summary>
	    ''' Returns a single CustomerTreeRecord object. The first record that matches the where and orderBy
	    ''' criteria is returned.
	    ''' A Where clause may be specified in the where parameter. If no records match,
	    ''' null is returned.
	    ''' </summary>
	    Public Shared Function GetRecord(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CustomerTreeRecord

	        Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
	        If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If

	        Dim recordList As ArrayList = CustomerTreeTable.Instance.GetRecordList(whereFilter, _
	                                                                       orderBy, _
	                                                                       BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, _
	                                                                       BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)
	        Dim record As CustomerTreeRecord = Nothing
	        ' When nothing matches, record stays Nothing and Nothing is returned.
	        If recordList.Count > 0 Then
	            record = DirectCast(recordList(0), CustomerTreeRecord)
	        End If
	        Return record

	    End Function


		''' <summary>
		''' Returns a DataTable of the records.
		''' A Where clause may be specified in the where parameter.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String) As DataTable

			
			Return CustomerTreeTable.Instance.CreateDataTable(GetRecords([where]), Nothing)
			
		End Function

		''' <summary>
		''' Returns a DataTable of the records.
		''' A Where clause may be specified in the where parameter.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable

			
			Return CustomerTreeTable.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
			
		End Function

		''' <summary>
		''' Returns a DataTable of the records.
		''' A Where clause may be specified in the where parameter.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

			
			Return CustomerTreeTable.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
			
		End Function


        ''' <summary>
        ''' Delete records from the database.  These records are
        ''' marked for deletion and the actual delete is made once
        ''' the transaction has been committed.
        ''' </summary>
        Public Shared Sub DeleteRecords(ByVal [where] As String)

			' Nothing is deleted when where is null or contains a 0 length string.
			If [where] Is Nothing OrElse [where].Trim = "" Then
				' A blank where clause returns without deleting anything. This is the opposite of
				' GetRecords, where blank means every row.
				Return
			End If

            Dim whereFilter As New BaseClasses.Data.SqlFilter([where])
            ' Rows are only marked here, and the delete happens when the transaction commits.
            CustomerTreeTable.Instance.DeleteRecordList(whereFilter)

        End Sub

	    #End Region

		#Region "SQL export functions"

		''' <summary>
		''' Get the SQL statement that returns the rows that match the table's filters.
		''' </summary>
		''' <param name="where">Additional filter to apply</param>
		''' <returns>SQL select statement</returns>
        Public Shared Function Export(ByVal [where] As String) As String

	        Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
	        If Not [where] Is Nothing AndAlso [where].Trim <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If

            ' Returns SQL text. A blank where adds no filter beyond the table's own filters.
            Return CustomerTreeTable.Instance.ExportRecordData(whereFilter)

        End Function

	    #End Region

	End Class
	#End Region

	''' <summary>
	''' The CustomerTreeTable object represents the CustomerTree table
	''' in the database and is used to access records and table meta-data.
	''' </summary>
	<Serializable()> _
	Public Class CustomerTreeTable
		Inherits BaseCustomerTreeTable
		Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

		''' <summary>
		''' Serialization stores the helper type instead of this table, so deserializing yields the
		''' shared Instance rather than a second copy.
		''' </summary>
		Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
			info.SetType(GetType(CustomerTreeTable_SerializationHelper))
		End Sub

		''' <summary>
		''' Private, so Instance is the only object of this class.
		''' </summary>
		Private Sub New()
		End Sub

		''' <summary>
		''' Created once, when the class is first used.
		''' </summary>
		Public Shared ReadOnly Instance As New CustomerTreeTable

		<Serializable()> _
		Private Class CustomerTreeTable_SerializationHelper
			Implements System.Runtime.Serialization.IObjectReference

			Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
				' Every deserialized reference resolves to the one shared Instance.
				Return CustomerTreeTable.Instance
			End Function
		End Class
	End Class

End Namespace
