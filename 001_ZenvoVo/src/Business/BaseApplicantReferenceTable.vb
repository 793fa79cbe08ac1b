#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls
#End Region

  
Namespace Business
  
#Region "BaseApplicantReferenceTable Class"

''' <summary>
'''  The generated superclass for the <see cref="ApplicantReferenceTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="ApplicantReferenceTable"></see> class.
''' </remarks>
''' <seealso cref="ApplicantReferenceTable"></seealso>
<Serializable()> _
Public class BaseApplicantReferenceTable
	Inherits PrimaryKeyTable

	''' <summary>
	''' VB runs field initializers after MyBase.New and before the rest of the constructor body, so
	''' this string is already set when Initialize parses it.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = ApplicantReferenceDefinition.GetXMLString()
		
	Protected Sub New() 
		MyBase.New()
		' Initialize is overridable and is called from this constructor. An override in a derived
		' class therefore runs before that class's own field initializers and constructor body.
		Initialize()
	End Sub
	
	''' <summary>
	'''  Initializes the fields of the table adapter.
	''' </summary>
	protected overridable Sub Initialize()
		Dim definition as XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
		' A new TableDefinition is created on every Initialize call. The class name is set next,
		' and then the XML definition fills in the columns.
		TableDefinition = new TableDefinition()
		TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantReferenceTable")
		definition.InitializeTableDefinition(Me.TableDefinition)
		
		' The connection name must be read before the adapter is created, because it is copied
		' onto the adapter two lines later.
		ConnectionName = definition.GetConnectionName()
		RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantReferenceRecord")
		ApplicationName = "App_Code"
	
		DataAdapter = New ApplicantReferenceSqlTable()
		' CType throws InvalidCastException if the adapter does not derive from
		' MicrosoftDynamicSQLAdapter.
		CType(DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = ConnectionName
		' This comes last because the metadata belongs to the adapter created just above. Moving
		' it earlier would copy the previous adapter's metadata, or Nothing.
		TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData

	End Sub

	#Region "Convenience methods to get values of fields"

	  Public ReadOnly Property ID0Column() As NumberColumn
	    Get
	      ' Columns are found by position, not by name: 0 ID0, 1 Name, 2 Title, 3 Company, 4
	      ' Address, 5 Phone. If the order in the XML definition changes, these casts either throw
	      ' InvalidCastException or quietly return the wrong column.
	      Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
	    End Get
 	  End Property

	Public Shared ReadOnly Property ID0Name() As String
		Get
			' Shared accessors go through ApplicantReferenceTable.Instance rather than Me. They
			' always read the column names from the shared instance's definition.
			Return ApplicantReferenceTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

 
	  Public ReadOnly Property NameColumn() As StringColumn
	    Get
	      Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
	    End Get
 	  End Property

	Public Shared ReadOnly Property NameName() As String
		Get
			Return ApplicantReferenceTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

 
	  Public ReadOnly Property TitleColumn() As StringColumn
	    Get
	      Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
	    End Get
 	  End Property

	Public Shared ReadOnly Property TitleName() As String
		Get
			Return ApplicantReferenceTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

 
	  Public ReadOnly Property CompanyColumn() As StringColumn
	    Get
	      Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
	    End Get
 	  End Property

	Public Shared ReadOnly Property CompanyName() As String
		Get
			Return ApplicantReferenceTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

 
	  Public ReadOnly Property AddressColumn() As StringColumn
	    Get
	      Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
	    End Get
 	  End Property

	Public Shared ReadOnly Property AddressName() As String
		Get
			Return ApplicantReferenceTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

 
	  Public ReadOnly Property PhoneColumn() As StringColumn
	    Get
	      Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
	    End Get
 	  End Property

	Public Shared ReadOnly Property PhoneName() As String
		Get
			Return ApplicantReferenceTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property


	#End Region
	
	#Region "Convenience methods to create a record in this table" 
		
	Public Function NewRecord(ByVal ID0Value As String, ByVal NameValue As String, ByVal TitleValue As String, ByVal CompanyValue As String, ByVal AddressValue As String, ByVal PhoneValue As String) as BaseClasses.Data.KeyValue
			Dim record As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
		
			' ID0 is a NumberColumn, but it is set through SetString, so turning the text into a
			' number is left to the record. All six values are set before Create.
			record.SetString(ID0Value, Me.ID0Column)
			record.SetString(NameValue, Me.NameColumn)
			record.SetString(TitleValue, Me.TitleColumn)
			record.SetString(CompanyValue, Me.CompanyColumn)
			record.SetString(AddressValue, Me.AddressColumn)
			record.SetString(PhoneValue, Me.PhoneColumn)
			record.Create()
			
			' The key is read only after Create has run, so it reflects the stored record.
			return record.GetID()
	End Function

	#End Region	

	#Region "Convenience methods to get a particular record or records of this table"

	'''<summary>
	''' Method to retrieve a record from the table given its primary key.  If no
	''' record is found with the given key, a <see cref="null" /> value is returned.
	'''</summary>
	'''<seealso cref="GetRecord(String, Boolean)"></seealso>
	''' <param name="id">The record's primary key</param>
	''' <param name="bMutable">If the returned record must be mutable</param>
	''' <returns>The <see cref="ApplicantReferenceRecord"></see> object</returns>
    ''' <remarks>If an in-memory copy of the record exists, then the unique instance of the record is 
    ''' returned.  Otherwise, the record data is read from the database and a new record object is returned.</remarks>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ApplicantReferenceRecord
		' CType of Nothing gives Nothing, so a missing key comes back as Nothing rather than an
		' exception.
		Return CType(Me.GetRecordData(id, bMutable), ApplicantReferenceRecord)
	End Function

	'''<summary>
	''' Method to retrieve a record from the table given its primary key.  If no
	''' record is found with the given key, a <see cref="null" /> value is returned.
	'''</summary>
	'''<seealso cref="GetRecord(String, Boolean)"></seealso>
	''' <param name="id">The record's KeyValue object for the primary key field</param>
	''' <param name="bMutable">If the returned record must be mutable</param>
	''' <returns>The <see cref="ApplicantReferenceRecord"></see> object</returns>
    ''' <remarks>If an in-memory copy of the record exists, then the unique instance of the record is 
    ''' returned.  Otherwise, the record data is read from the database and a new record object is returned.</remarks>
    Public Overloads Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As ApplicantReferenceRecord
		Return CType(Me.GetRecordData(id, bMutable), ApplicantReferenceRecord)
	End Function

	#End Region
		
	#Region "Convenience methods to get a collection of records" 

	'''<summary>
	''' Static method that returns a strongly-typed collection of <see cref="ApplicantReferenceRecord"></see> objects
	''' for all records that satisfy the given WHERE condition in the table.  
	'''</summary>
	'''<seealso cref="GetRecordList()"></seealso>
	''' <example>This example shows how to call the static method from an ASPX page:
	'''<code>
	'''  Dim recordList = ApplicantReferenceTable.GetRecords("")
	'''</code>
	''' </example>
	''' <param name="where">The string to use as the WHERE condition in filtering the records</param>
	''' <returns>A strongly-typed <see cref="ApplicantReferenceRecord"></see> object</returns>
    ''' <remarks>If an in-memory copy of the record exists, then the unique instance of the record is 
    ''' returned.  Otherwise, the record data is read from the database and a new record object is returned.</remarks>
	public shared Function GetRecords(ByVal [where] As String) As ApplicantReferenceRecord()
		' This reads the first page with the largest batch size, so a broad condition can load
		' many records into memory at once.
		Return GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

    '''<summary>
    ''' Static method that returns a strongly-typed collection of <see cref="ApplicantReferenceRecord"></see> objects
    ''' for all records that satisfy the given WHERE condition in the table.  
    '''</summary>
    '''<seealso cref="GetRecordList()"></seealso>
    ''' <example>This example shows how to call the static method from an ASPX page:
    '''<code>
    '''  Dim recordList = ApplicantReferenceTable.GetRecords("LastName = 'Smith'")
    '''</code>
    ''' </example>
    ''' <param name="where">The string to use as the WHERE condition in filtering the records</param>
    ''' <returns>A strongly-typed <see cref="ApplicantReferenceRecord"></see> object</returns>
    ''' <remarks>If an in-memory copy of the record exists, then the unique instance of the record is 
    ''' returned.  Otherwise, the record data is read from the database and a new record object is returned.</remarks>
	public shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ApplicantReferenceRecord()
		Return GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

    '''<summary>
    ''' Static method that returns a strongly-typed collection of <see cref="ApplicantReferenceRecord"></see> objects
    ''' for all records that satisfy the given WHERE condition in the table.  
    '''</summary>
    '''<seealso cref="GetRecordList()"></seealso>
    ''' <example>This example shows how to call the static method from an ASPX page:
    '''<code>
    '''  Dim recordList = ApplicantReferenceTable.GetRecords("LastName = 'Smith'", Nothing, 3, 50)
    '''  Dim firstRecord As ApplicantReferenceRecord
    '''  If recordList.Length > 0
    '''      firstRecord = recordList(0)
    '''  Else
    '''     firstRecord = Nothing
    '''  End If
    '''</code>
    ''' </example>
    ''' <param name="where">The string to use as the WHERE condition in filtering the records</param>
    ''' <param name="pageSize">The size of the page of records </param>
    ''' <param name="pageIndex">The page index (zero based) to use for returning a subset of records</param>
    ''' <returns>A strongly-typed <see cref="ApplicantReferenceRecord"></see> object</returns>
    ''' <remarks>If an in-memory copy of the record exists, then the unique instance of the record is 
    ''' returned.  Otherwise, the record data is read from the database and a new record object is returned.</remarks>
	public shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer,  ByVal pageSize As Integer) As ApplicantReferenceRecord()
		Dim filter as SqlFilter = Nothing
		' A condition that is Nothing, empty or only whitespace gives no filter, so every row
		' qualifies. GetRecordCount, GetRecord and Export use the same rule.
		If Not ([where] Is Nothing OrElse [where].Trim() = "") Then
			filter = New SqlFilter([where])
		End If

		Dim recList As ArrayList = ApplicantReferenceTable.Instance.GetRecordList(filter, orderBy, pageIndex, pageSize)
		' Type.GetType is given a name without an assembly part, so it searches only the calling
		' assembly and mscorlib. The record class must be compiled into the same assembly as this
		' code. When nothing matches, the result is an empty array, not Nothing.
		Return CType(recList.ToArray(Type.GetType("ZenvoVo.Business.ApplicantReferenceRecord")), ApplicantReferenceRecord())
	End Function
			
    '''<summary>
    ''' Gets the number of records in the table that satisfy a given condition.
    '''</summary>
    '''<seealso cref="GetRecordList()"></seealso>
    ''' <example>This example shows how to call the static method from an ASPX page:
    '''<code>
    '''  Dim recordCount = ApplicantReferenceTable.GetRecordCount( "LastName = 'Smith'")
    '''</code>
    ''' </example>
    ''' <param name="where">The string to use as the WHERE condition in filtering the records</param>
    ''' <returns>The number of records matching the WHERE condition</returns>
	public shared Function GetRecordCount(ByVal [where] As String) As Long
		Dim filter as SqlFilter = Nothing
		If Not ([where] Is Nothing OrElse [where].Trim() = "") Then
			filter = New SqlFilter([where])
		End If
		
		' The count uses the same filter rule as GetRecords, so an empty condition counts every
		' row in the table.
		return ApplicantReferenceTable.Instance.GetRecordListCount(filter, Nothing)
	End Function




	'''<summary>
	''' Static method that returns a strongly-typed single <see cref="ApplicantReferenceRecord"></see> object
	''' for the given WHERE condition in the table.
	'''<summary>
	'''<remarks>If an in-memory copy of the record exists, then the unique instance of the record is 
	''' returned.  Otherwise, the record data is read from the database and a new record object is returned.</remarks>
	''' <example>This example shows how to call the function from an ASPX page:
	'''<code>
	'''  Dim record = ApplicantReferenceTable.GetRecord("LastName = 'Smith'")
	'''</code>
    ''' </example>
	''' <param name="where">Use this string to filter the list of records returned as a SQL join criteria</param>
    ''' <returns>A <see cref="ApplicantReferenceRecord" /> object</returns>
    public Overloads shared Function GetRecord(ByVal [where] As String) As ApplicantReferenceRecord
	    ' Nothing means no sort order is given. When several rows match, which one is returned is
	    ' not fixed by this code.
	    Dim orderBy as BaseClasses.Data.SqlBuilderSortOrder = Nothing
		Return GetRecord([where], orderBy)
	End Function
    
    '''<summary>
	''' Static method that returns a strongly-typed single <see cref="ApplicantReferenceRecord"></see> object
	''' for the given WHERE condition in the table.
	'''<summary>
	'''<remarks>If an in-memory copy of the record exists, then the unique instance of the record is 
	''' returned.  Otherwise, the record data is read from the database and a new record object is returned.</remarks>
	''' <example>This example shows how to call the function from an ASPX page:
	'''<code>
	'''  Dim record = ApplicantReferenceTable.GetRecord("LastName = 'Smith'", Nothing)
	'''</code>
    ''' </example>
	''' <param name="where">Use this string to filter the list of records returned as a SQL join criteria</param>
	''' <param name="orderBy">Use this string to sort the list of records returned</param>
    ''' <returns>A <see cref="ApplicantReferenceRecord" /> object</returns>
    public Overloads shared Function GetRecord(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ApplicantReferenceRecord
		Dim filter as SqlFilter = Nothing
		If Not ([where] Is Nothing OrElse [where].Trim() = "") Then
			filter = New SqlFilter([where])
		End If

		' Only a minimum-size batch of the first page is fetched, because only one record is kept.
		' If nothing matches, Nothing is returned rather than an exception being thrown.
		Dim recArrayList As ArrayList = ApplicantReferenceTable.Instance.GetRecordList(filter, orderBy,  BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As ApplicantReferenceRecord = Nothing
		If recArrayList.Count > 0 Then 
			record = CType(recArrayList(0), ApplicantReferenceRecord)
		End If
		
		Return record
	End Function
	
	#End Region

	#Region "Convenience methods to get a dataset containing all the records in the table"
		
	'''<summary>
	''' Static method that returns a strongly-typed DataTable for all records in the table
	''' that satisfy the given WHERE condition.  
	''' The difference between this method and GetRecords() is that this method just returns
	''' all the rows in the table without "marshalling" the data into a strongly typed array.
	''' This is used for better performance and conserving memory when you do not need 
	''' strongly-typed record objects, but just need to get the data to fill some control or
	''' as an export feature.  Since, no record objects are instantiated, any changes to the data
	''' in the DataTable will not be saved in the database.
	''' 
	'''<summary>
	'''<example>This example shows how to call the static method from an ASPX page:
	'''<code>
	'''  Dim dt = ApplicantReferenceTable.GetDataTable("")
	'''</code>	   
	''' </example>
	Public Shared Function GetDataTable(ByVal [where] As String) As DataTable
		' The DataTable is built from the record array that GetRecords returns. The same filter,
		' sort and batch-size rules apply, and the one-argument form is limited to MAX_BATCH_SIZE
		' rows.
		Return ApplicantReferenceTable.Instance.CreateDataTable(GetRecords([where]), Nothing)
	End Function
    
    '''<summary>
	''' Static method that returns a strongly-typed DataTable for all records in the table
	''' that satisfy the given WHERE condition.  
	''' The difference between this method and GetRecords() is that this method just returns
	''' all the rows in the table without "marshalling" the data into a strongly typed array.
	''' This is used for better performance and conserving memory when you do not need 
	''' strongly-typed record objects, but just need to get the data to fill some control or
	''' as an export feature.  Since, no record objects are instantiated, any changes to the data
	''' in the DataTable will not be saved in the database.
	''' 
	'''<summary>
	'''<example>This example shows how to call the static method from an ASPX page:
	'''<code>
	'''  Dim dt = ApplicantReferenceTable.GetDataTable("", Nothing)
	'''</code>	   
	''' </example>
	Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
		Return ApplicantReferenceTable.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
	End Function
    
    '''<summary>
	''' Static method that returns a strongly-typed DataTable for the supplied range of records in the table.  
	''' The difference between this method and GetRecords() is that this method just returns
	''' the rows in the table without "marshalling" the data into a strongly typed array.
	''' This is used for better performance and conserving memory when you do not need 
	''' strongly-typed record objects, but just need to get the data to fill some control or
	''' as an export feature.  Since, no record objects are instantiated, any changes to the data
	''' in the DataTable will not be saved in the database.
	''' 
	'''<summary>
	'''<param name="pageIndex">The page index (zero based) to use for returning a subset of records</param>
	''' <param name="pageSize">The size of the page of records </param>
	'''<example>This example shows how to call the static method from an ASPX page:
	'''<code>
	'''  Dim dt = ApplicantReferenceTable.GetDataTable("", Nothing, 0, 50)
	'''</code>	   
	''' </example>
	Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		' pageIndex and pageSize are passed straight to GetRecords. For example, 0 and 50 ask for
		' the first 50 matching rows.
		Return ApplicantReferenceTable.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
	End Function
    
	
	#End Region
	
	#Region "Convenience methods to delete records from this table"

	'''<Summary>
	''' Deletes a list of records that satisfy a given condition.
	''' <remarks>This method creates an instance of <see cref="ApplicantReferenceRecord" /> 
	''' for each record and then calls the Delete method on the record.  
	''' If there is a 1-1 mapping between a record and a row in the database,
	''' it also checks any cascade delete depth specified in the relationship to cascade the
	'''  delete to child or related records.</remarks>
	''' <example>
	'''  ApplicantReferenceTable.DeleteRecords("LastName = 'Smith'")
	''' </example>
    ''' <param name="where">The string to use as the WHERE condition in deleting the records</param>
    '''<seealso cref="ApplicantReferenceRecord.Delete()"></seealso>
	Public Shared Sub DeleteRecords(ByVal [where] As String)
		
		' An empty or whitespace-only condition makes this return without deleting anything. Every
		' read method here treats the same input as "all rows", so this check is the only thing
		' stopping an empty condition from deleting the whole table.
		If ([where] Is Nothing OrElse [where].Trim() = "") Then
			Return 
		End If


		ApplicantReferenceTable.Instance.DeleteRecordList(New SqlFilter([where]))
	End Sub

	#End Region
	
	#Region "Convenience methods to export all the records in the table"

	'''<Summary>
	''' Static method that exports one or more records in the table.
	''' <example>
	''' <code>ApplicantReferenceTable.Export("")</code>
	''' </example>
	''' <param name="where">A string to use as the WHERE condition in filtering the records</param>
	''' <returns>A String containing the exported data</returns>
	Public Shared Function Export( ByVal [where] As String) As String

		Dim filter as SqlFilter = Nothing
		' With an empty condition the filter stays Nothing, and every row is exported.
		If Not ([where] Is Nothing OrElse [where].Trim() = "") Then
			filter = New SqlFilter([where])
		End If

		Return ApplicantReferenceTable.Instance.ExportRecordData(filter)
	End Function
	

	#End Region
		 
End Class
#End Region

End Namespace
