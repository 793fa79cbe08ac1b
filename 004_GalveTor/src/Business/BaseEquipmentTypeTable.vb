Imports System
Imports System.Web.UI
Imports System.ComponentModel.Design
Imports System.Reflection
Imports System.Runtime.Serialization

Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

#Region " BaseEquipmentTypeTable "

' Base Class for EquipmentTypeTable 
<Serializable()> _
Public class BaseEquipmentTypeTable
	Inherits PrimaryKeyTable
	
	
	''' <summary>
	''' The XML definition is read when the field is initialised, which is before the constructor
	''' body calls Initialize, so Initialize can rely on it.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = EquipmentTypeDefinition.GetXMLString

	Protected Sub New() 
		Initialize()
	End Sub
	
	''' <summary>
	''' The order matters: TableDefinition must exist before the XML fills it, and ConnectionName
	''' must be set before it is copied to the adapter.
	''' </summary>
	Protected overridable Sub Initialize()
		Dim definition As New XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = New TableDefinition()
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EquipmentTypeTable")
		definition.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = definition.GetConnectionName()
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EquipmentTypeRecord")
        Me.ApplicationName = "App_Code"
		Me.DataAdapter = new GalveTor.Data.EquipmentTypeSqlTable()
		' The adapter must derive from MicrosoftDynamicSQLAdapter or this cast throws
		' InvalidCastException.
		CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		' The adapter has to be created first, because its metadata is copied into the finished
		' definition here.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub
	
	
	' Property to provide direct typed access to columns
	Public ReadOnly Property TypeCodeColumn() As StringColumn
		Get
			' Columns are found by position: 0 is TypeCode, 1 is TypeName and 2 is Notes,
			' following the XML definition. If the columns are reordered there, these accessors
			' point at other columns or the casts fail.
			Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property
	
	''' <summary>
	''' This property is Shared and has no Me, so it reads the column through the singleton
	''' Instance.
	''' </summary>
	Public Shared ReadOnly Property TypeCodeName() As String
		Get
			Return GalveTor.Business.EquipmentTypeTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property
	' Property to provide direct typed access to columns
	Public ReadOnly Property TypeNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property
	
	Public Shared ReadOnly Property TypeNameName() As String
		Get
			Return GalveTor.Business.EquipmentTypeTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property
	' Property to provide direct typed access to columns
	Public ReadOnly Property NotesColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), ClobColumn)
		End Get
	End Property
	
	Public Shared ReadOnly Property NotesName() As String
		Get
			Return GalveTor.Business.EquipmentTypeTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property
	
	''' <summary>
	''' Gets the record given an Id from the EquipmentTypes table.
	''' </summary>
	''' <param name="id">A string containing the id of the record to get.</param>
	''' <param name="bMutable">A boolean indicating whether the record is mutable.</param>
	''' <returns>An EquipmentTypeRecord object</returns>
	Public Function GetRecord(ByVal id as String, ByVal bMutable as Boolean) As EquipmentTypeRecord 
		Return CType(Me.GetRecordData(id, bMutable), EquipmentTypeRecord)
	End Function
	
	''' <summary>
	''' Gets the record given an Id from the EquipmentTypes table.
	''' </summary>
	''' <param name="id">A KeyValue object containing the id of the record to get.</param>
	''' <param name="bMutable">A boolean indicating whether the record is mutable.</param>
	''' <returns>An EquipmentTypeRecord object</returns>
	Public Function GetRecord(ByVal id as KeyValue, ByVal bMutable as Boolean) As EquipmentTypeRecord 
		Return CType(Me.GetRecordData(id, bMutable), EquipmentTypeRecord)
	End function
	
	
	''' <summary>
	''' Creates and saves the record in one call and returns its new key. All three values are
	''' stored as strings.
	''' </summary>
	Public Function NewRecord ( _
			ByVal TypeCodeValue as String, _
			ByVal TypeNameValue as String, _
			ByVal NotesValue as String _
		) As KeyValue
	
		Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
		newRec.SetString(TypeCodeValue, Me.TypeCodeColumn)
		newRec.SetString(TypeNameValue, Me.TypeNameColumn)
		newRec.SetString(NotesValue, Me.NotesColumn)
		newRec.Create()
		Return newRec.GetID()
	End Function
	
	' Retrieves an array of records that satisfy the CriteriaClause.
	Public Shared Function GetRecords(ByVal [where] as String) As EquipmentTypeRecord()
		' Returns one page of at most MAX_BATCH_SIZE rows, starting at MIN_PAGE_NUMBER, in no set
		' order.
		Return GalveTor.Business.EquipmentTypeTable.GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function
	
	' Retrieves an array of records that satisfy the CriteriaClause and sorted per the OrderBy specifications.
	Public Shared Function GetRecords(ByVal [where] as String, ByVal orderBy as SqlBuilderSortOrder) As EquipmentTypeRecord()
		Return GalveTor.Business.EquipmentTypeTable.GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function
	
	' Retrieves an array of records that satisfy the CriteriaClause and sorted per the OrderBy specifications.
	Public Shared Function GetRecords(ByVal [where] as String, ByVal orderBy as SqlBuilderSortOrder, ByVal pageIndex as Integer, ByVal pageSize as Integer) As EquipmentTypeRecord()
        Dim criteriaFilter As SqlFilter = Nothing 
		' A where clause that is Nothing, empty or only whitespace gives no filter, so every row
		' matches.
		If Not [where] Is Nothing AndAlso [where].Trim <> "" then
			criteriaFilter = new SqlFilter([where])
		End If
		
		Dim recList As ArrayList = GalveTor.Business.EquipmentTypeTable.Instance.GetRecordList(criteriaFilter, orderBy, pageIndex, pageSize)
		' Type.GetType with an unqualified name searches only the executing assembly and mscorlib.
		Return CType(recList.ToArray(Type.GetType("GalveTor.Business.EquipmentTypeRecord")), EquipmentTypeRecord())
	End Function

	Public Shared Function GetRecordCount( ByVal [where] As String ) As Long
        Dim criteriaFilter As SqlFilter = Nothing 
		If Not [where] Is Nothing AndAlso [where].Trim <> "" then
			criteriaFilter = new SqlFilter([where])
		End If

		' Takes no paging arguments, so the count covers every matching row, not a single page.
		Return GalveTor.Business.EquipmentTypeTable.Instance.GetRecordListCount(criteriaFilter, Nothing)
	End Function
	
	' Retrieves a single record that satisfies the CriteriaClause.		
	Public Shared Function GetRecord(ByVal [where] as String) As EquipmentTypeRecord
        Dim orderBy As SqlBuilderSortOrder = Nothing 
		Return GalveTor.Business.EquipmentTypeTable.GetRecord([where], orderBy)
	End Function
	
	' Retrieves a single record that satisfies the CriteriaClause and sorted per the OrderBy 	
	Public Shared Function GetRecord(ByVal [where] as String, ByVal orderBy as SqlBuilderSortOrder) As EquipmentTypeRecord
        Dim criteriaFilter As SqlFilter = Nothing 
		If Not [where] Is Nothing AndAlso [where].Trim <> "" then
			criteriaFilter = new SqlFilter([where])
		End If
		
		' Retrieve the record from the database.
		Dim recList As ArrayList = GalveTor.Business.EquipmentTypeTable.Instance.GetRecordList(criteriaFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim rec As EquipmentTypeRecord = Nothing
		' When no row matches, the result is Nothing rather than an exception.
		If recList.Count > 0 Then
			rec = CType(recList(0), EquipmentTypeRecord)
		End If
		Return rec
	End Function
	
	' Retrieves an array of records from dataset that satisfy the CriteriaClause and sorted per the OrderBy	
	Public Shared Function GetDataTable(ByVal [where] as String) As DataTable 
		' Call the overload
		Dim recordArray() As EquipmentTypeRecord = GalveTor.Business.EquipmentTypeTable.GetRecords([where])
		' The table is built from the same page that GetRecords returns, so it is limited to
		' MAX_BATCH_SIZE rows.
		Return GalveTor.Business.EquipmentTypeTable.Instance.CreateDataTable(recordArray, Nothing)
	End Function
	
	' Retrieves an array of records from dataset that satisfy the CriteriaClause and sorted per the OrderBy	
	Public Shared Function GetDataTable(ByVal [where] as String, ByVal orderBy as SqlBuilderSortOrder) As DataTable 
		Dim recordArray() As EquipmentTypeRecord = GalveTor.Business.EquipmentTypeTable.GetRecords([where], orderBy)
		Return GalveTor.Business.EquipmentTypeTable.Instance.CreateDataTable(recordArray, Nothing)
	End Function
 
	' Retrieves an array of records from dataset that satisfy the CriteriaClause and sorted per the OrderBy	
	Public Shared Function GetDataTable(ByVal [where] as String, ByVal orderBy as SqlBuilderSortOrder, ByVal pageIndex as Integer, ByVal pageSize as Integer) As DataTable 
		Dim recordArray() As EquipmentTypeRecord = GalveTor.Business.EquipmentTypeTable.GetRecords([where], orderBy, pageIndex, pageSize)
		Return GalveTor.Business.EquipmentTypeTable.Instance.CreateDataTable(recordArray, Nothing)
	End Function
	
	' Deletes a list of records fulfilling the CriteriaClause
	Public Shared Sub DeleteRecords(ByVal [where] as String)
		' A blank clause deletes nothing and returns. This is the reverse of the readers, where a
		' blank clause matches every row.
		If [where] Is Nothing OrElse [where].Trim = "" then
			Return
		End If
		
        GalveTor.Business.EquipmentTypeTable.Instance.DeleteRecordList(new SqlFilter([where]))
	End Sub
	
	Public Shared Function Export( _
			ByVal [where] as String _
		) As String
		
        Dim criteriaFilter As SqlFilter = Nothing 
		' A blank clause exports every row.
		If Not [where] Is Nothing AndAlso [where].Trim <> "" then
			criteriaFilter = new SqlFilter([where])
		End If
		
		Return GalveTor.Business.EquipmentTypeTable.Instance.ExportRecordData(criteriaFilter)
	End Function 
	
	
End Class
#End Region

#Region " EquipmentTypeTable "

''' <summary>
''' This is the single shared table object. Serialisation resolves back to Instance, so
''' deserialising never creates a second one.
''' </summary>
<Serializable()> _
Public Class EquipmentTypeTable
	Inherits BaseEquipmentTypeTable
    Implements ISerializable, ISingleton
	

    ' Make Serializable
    Protected Sub GetObjectData(info As SerializationInfo, context As StreamingContext) Implements ISerializable.GetObjectData
        ' Only the helper type is written. On deserialisation the helper replaces itself with the
        ' existing Instance.
        info.SetType(GetType(EquipmentTypeTable_SerializationHelper))
    End Sub
	
	' Make Serializable
	<Serializable()> Private Class EquipmentTypeTable_SerializationHelper
		Implements IObjectReference
		''' <summary>
		''' No state from the stream is restored. The caller gets whatever Instance holds in this
		''' process.
		''' </summary>
		Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
			Return GalveTor.Business.EquipmentTypeTable.Instance
		End Function
	End Class
	
	''' <summary>
	''' The constructor is private, so Instance is the only object of this class.
	''' </summary>
	Private Sub New()
		' Make sure we only access it through the singleton Instance
	End Sub
	
   ' Only one instance of the table object is ever created
   Public Shared ReadOnly Instance As EquipmentTypeTable = New EquipmentTypeTable()

	
End Class
#End Region

End Namespace
