#Region "Imports statements"

Option Strict On

Imports BaseClasses
Imports System
Imports System.Collections
Imports System.Web

Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Util

#End Region

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="EquipmentCalibrationTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="EquipmentCalibrationTable"></see> class.
''' </remarks>
''' <seealso cref="EquipmentCalibrationTable"></seealso>

<Serializable()> _
Public Class BaseEquipmentCalibrationTable
	Inherits PrimaryKeyTable

	''' <summary>
	''' Holds the xml definition of the table.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = EquipmentCalibrationDefinition.GetXMLString()

	''' <summary>
	''' Initializes a new instance of the <seealso cref="BaseEquipmentCalibrationTable"></seealso> class.
	''' </summary>
	''' <remarks>
	''' The <see cref="Initialize"></see> method is called to initialize the new instance
	''' </remarks>
	Protected Sub New()
		' TableDefinitionString here is an instance field. Visual Basic runs instance field
		' initializers right after the base constructor, so the field is already set when
		' Initialize runs. An override of Initialize still runs before any derived class field
		' initializers.
		Call Me.Initialize()
	End Sub

	''' <summary>
	''' Initializes the fields and properties of the <see cref="BaseEquipmentCalibrationTable"></see> class.
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim definitionData As New XmlTableDefinition(TableDefinitionString)

		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = _
			System.Reflection.Assembly.CreateQualifiedName("App_Code", _
				"GalveTor.Business.EquipmentCalibrationTable")
		definitionData.InitializeTableDefinition(Me.TableDefinition)

		Me.ConnectionName = definitionData.GetConnectionName()
		' CreateQualifiedName gives "GalveTor.Business.EquipmentCalibrationRecord, App_Code".
		' Keep both the type name and the assembly name in step with the record class that
		' GetRecord casts to.
		Me.RecordClassName = _
			System.Reflection.Assembly.CreateQualifiedName("App_Code", _
				"GalveTor.Business.EquipmentCalibrationRecord")
		Me.ApplicationName = "App_Code"

		Me.DataAdapter = New GalveTor.Data.EquipmentCalibrationSqlTable()
		DirectCast(Me.DataAdapter, GalveTor.Data.EquipmentCalibrationSqlTable).ConnectionName = Me.ConnectionName
		' Taken after the adapter is created above; before that, DataAdapter is Nothing.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

	End Sub ' New

	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property EquipmentCodeColumn() As StringColumn
		Get
			' Column positions 0 to 5 must match the definition order. DirectCast throws
			' InvalidCastException if a position holds another column type.
			Return DirectCast(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property EquipmentCodeName() As String
		Get
			Return(EquipmentCalibrationTable.Instance.TableDefinition.ColumnList(0).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property CalibrationDateColumn() As DateColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(1), DateColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property CalibrationDateName() As String
		Get
			Return(EquipmentCalibrationTable.Instance.TableDefinition.ColumnList(1).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property CalibrationTitleColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(2), StringColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property CalibrationTitleName() As String
		Get
			Return(EquipmentCalibrationTable.Instance.TableDefinition.ColumnList(2).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property CalibrationNoColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(3), StringColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property CalibrationNoName() As String
		Get
			Return(EquipmentCalibrationTable.Instance.TableDefinition.ColumnList(3).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property CalibrationByColumn() As StringColumn
		Get
			Return DirectCast(Me.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property CalibrationByName() As String
		Get
			Return(EquipmentCalibrationTable.Instance.TableDefinition.ColumnList(4).UniqueName)
		End Get
	End Property
	''' <summary>
	''' This property is auto generated.

	Public ReadOnly Property NotesColumn() As ClobColumn
		Get
			' Notes is the only ClobColumn here. The record class reads and writes it both through
			' GetLongText and SetText and through plain GetValue and SetValue.
			Return DirectCast(Me.TableDefinition.ColumnList(5), ClobColumn)
		End Get
	End Property


	''' <summary>
	''' This is a convenience property that provides 
	''' direct access to the column defined
	''' by this class.
	''' </summary>
	Public Shared ReadOnly Property NotesName() As String
		Get
			Return(EquipmentCalibrationTable.Instance.TableDefinition.ColumnList(5).UniqueName)
		End Get
	End Property
	
#Region "Convenience Methods"
	''' <summary>
	''' DirectCast needs the loaded record to be an EquipmentCalibrationRecord, which
	''' RecordClassName sets up. A Nothing result passes through as Nothing.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As EquipmentCalibrationRecord
		Return DirectCast(MyBase.GetRecordData(id, bMutable), EquipmentCalibrationRecord)
	End Function

	Public Overloads Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As EquipmentCalibrationRecord
		Return DirectCast(MyBase.GetRecordData(id, bMutable), EquipmentCalibrationRecord)
	End Function

	''' <summary>
	''' Every value, the date included, is passed as text through SetString, so no conversion
	''' happens in this method. Notes is set with SetString, not SetText.
	''' </summary>
	Public Function NewRecord(ByVal EquipmentCodeValue As String, ByVal CalibrationDateValue As String, ByVal CalibrationTitleValue As String, ByVal CalibrationNoValue As String, ByVal CalibrationByValue As String, ByVal NotesValue As String) As BaseClasses.Data.KeyValue
		Dim newRec As IPrimaryKeyRecord = DirectCast(Me.CreateRecord(), IPrimaryKeyRecord)

		newRec.SetString(EquipmentCodeValue, EquipmentCodeColumn)
		newRec.SetString(CalibrationDateValue, CalibrationDateColumn)
		newRec.SetString(CalibrationTitleValue, CalibrationTitleColumn)
		newRec.SetString(CalibrationNoValue, CalibrationNoColumn)
		newRec.SetString(CalibrationByValue, CalibrationByColumn)
		newRec.SetString(NotesValue, NotesColumn)
		newRec.Create()
		' GetID is read only after Create, so the key returned is the one the record holds after
		' insertion.
		Return newRec.GetID()
	End Function

	''' <summary>
	''' Returns an Array of <see cref="EquipmentCalibrationRecord"></see> objects.
	''' </summary>
	''' <param name="where">The where clause used to filter the records.</param>
	''' <returns>An Array <see cref="EquipmentCalibrationRecord"></see> objects.</returns>
	''' <remarks>The number of records returned by this method is limited to
	''' <see cref="BaseTable.MAX_BATCH_SIZE"></see>. It is also possible that more record
	''' could meet the <paramref name="where"></paramref> criteria
	''' than were returned, even though the number of returned records is less
	''' than <see cref="BaseTable.MAX_BATCH_SIZE"></see>. If you want to ensure 
	''' that all matching records are retrieved, use the 
	''' <see cref="GetRecords(String, SqlBuilderSortOrder, Integer, Integer)">GetRecords</see> 
	''' method.</remarks>
	''' <seealso cref="EquipmentCalibrationRecord"></seealso>
	''' <seealso cref="BaseTable.MAX_BATCH_SIZE"></seealso>
	''' <seealso cref="GetRecords(String, SqlBuilderSortOrder, Integer, Integer)"></seealso>
	Public Shared Function GetRecords(ByVal where As string) As EquipmentCalibrationRecord()
		' Returns only the first page of at most MAX_BATCH_SIZE rows, so more rows may match than
		' are returned.
		Return GetRecords (where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Returns an Array of <see cref="EquipmentCalibrationRecord"></see> objects.
	''' </summary>
	''' <param name="where">The where clause used to filter the records</param>
	''' <param name="orderBy">The where clause used to sort the result records before returning them</param>
	''' <returns>An Array <see cref="EquipmentCalibrationRecord"></see> objects.</returns>
	''' <remarks>The number of records returned by this method is limited to
	''' <see cref="BaseTable.MAX_BATCH_SIZE"></see>. It is also possible that more record
	''' could meet the <paramref name="where"></paramref> criteria
	''' than were returned, even though the number of returned records is less
	''' than <see cref="BaseTable.MAX_BATCH_SIZE"></see>. If you want to ensure 
	''' that all matching records are retrieved, use the 
	''' <see cref="GetRecords(String, SqlBuilderSortOrder, Integer, Integer)">GetRecords</see> 
	''' method.</remarks>
	''' <seealso cref="EquipmentCalibrationRecord"></seealso>
	''' <seealso cref="BaseTable.MAX_BATCH_SIZE"></seealso>
	''' <seealso cref="GetRecords(String, SqlBuilderSortOrder, Integer, Integer)"></seealso>
	Public Shared Function GetRecords(ByVal where As string, ByVal orderBy As SqlBuilderSortOrder) As EquipmentCalibrationRecord()
		Return GetRecords (where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Returns an Array of <see cref="EquipmentCalibrationRecord"></see> objects.
	''' </summary>
	''' <param name="where">The where clause used to filter the records</param>
	''' <param name="orderBy">The where clause used to sort the result records before returning them</param>
	''' <returns>An Array <see cref="EquipmentCalibrationRecord"></see> objects.</returns>
	''' <seealso cref="EquipmentCalibrationRecord"></seealso>
	''' <seealso cref="GetRecordCount"></seealso>
	Public Shared Function GetRecords(ByVal where As string, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EquipmentCalibrationRecord()
		Dim whereFilter As SqlFilter = Nothing
		' A where that is Nothing, empty or only whitespace gives no filter, so every row
		' qualifies. For example, "  " reads the whole table within the page limits.
		If (where IsNot Nothing) AndAlso (where.Trim() <> "") Then
			whereFilter = New SqlFilter(where)
		End If
		Dim recList As ArrayList = EquipmentCalibrationTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
		' Type.GetType with a name that has no assembly part searches only the calling assembly
		' and mscorlib. If the record type is not found, it returns Nothing and ToArray throws.
		Return DirectCast(recList.ToArray(System.Type.GetType("GalveTor.Business.EquipmentCalibrationRecord")), EquipmentCalibrationRecord())
	End Function

	''' <summary>
	''' Returns the total number of records that fit the criteria.
	''' </summary>
	''' <param name="where">The where clause.</param>
	''' <returns>The total number of records that fit the criteria.</returns>
	''' <seealso cref="GetRecords(String, SqlBuilderSortOrder, Integer, Integer)"></seealso>
	Public Shared Function GetRecordCount(ByVal where As String) As Long
		Dim whereFilter As SqlFilter = Nothing
		If (where IsNot Nothing) AndAlso (where.Trim <> "") Then
			whereFilter = New SqlFilter(where)
		End If
		' The count applies no paging, so it can exceed the length of any array from GetRecords.
		' The cast to SqlBuilderSortOrder picks the overload by type.
		Return EquipmentCalibrationTable.Instance.GetRecordListCount(whereFilter, CType(Nothing,SqlBuilderSortOrder))
	End Function

	''' <summary>
	''' Gets a record from the EquipmentCalibration table
	''' </summary>
	''' <param name="where">The where clause used to filter the records</param>
	''' <returns>An <see cref="EquipmentCalibrationRecord"></see> record.</returns>
	Public Overloads Shared Function GetRecord(ByVal where As String) As EquipmentCalibrationRecord
		' A typed Nothing picks the (String, SqlBuilderSortOrder) overload. A bare Nothing would
		' also convert to Boolean and match GetRecord(String, Boolean).
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord (where, orderBy)
	End Function

	''' <summary>
	''' Gets a record from the EquipmentCalibration table
	''' </summary>
	''' <param name="where">The where clause used to filter the records</param>
	''' <param name="orderBy">The order by clause used to sort the result records before returning them</param>
	''' <returns>An <see cref="EquipmentCalibrationRecord"></see> record.</returns>
	Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EquipmentCalibrationRecord
		Dim whereFilter As SqlFilter = Nothing
		If (where IsNot Nothing) AndAlso (where.Trim <> "") Then
			whereFilter = New SqlFilter(where)
		End If
		' Reads only the first page of MIN_BATCH_SIZE rows and returns its first record. With no
		' match the result is Nothing; with several matches the others are ignored without error.
		Dim records As ArrayList = EquipmentCalibrationTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As EquipmentCalibrationRecord = Nothing
		If records.Count > 0 Then
			record = DirectCast(records(0), EquipmentCalibrationRecord)
		End If
		return record
	End Function

	''' <summary>
	''' Returns a DataTable of records that match the where clause.
	''' </summary>
	''' <param name="where">The where clause used to filter the records.</param>
	''' <returns>A DataTable with the requested records.</returns>
	''' <remarks>This method creates an untyped dataset, which is
	''' not sortable or serializable. When serializing a DataTable returned by this method, the method <see cref="CreateDataTable(BaseRecord[], String)">CreateDataTable</see> should be used instead. Because the number of records returned by this method
	''' is limited by <see cref="BaseTable.MAX_BATCH_SIZE"></see> and because RecordLists
	''' are fixed in size, this method should be used for small tables only
	''' or for situations where <paramref name="where"></paramref> is constrained.</remarks>
	''' <seealso cref="EquipmentCalibrationRecord"></seealso>
	Public Shared Function GetDataTable(ByVal where As String) As DataTable
		' The DataTable holds only the capped first page returned by GetRecords.
		return EquipmentCalibrationTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function

	''' <summary>
	''' Returns a DataTable of records that match the where clause.
	''' </summary>
	''' <param name="where">The where clause.</param>
	''' <param name="orderBy">The order by clause.</param>
	''' <returns>A DataTable with the requested records.</returns>
	''' <remarks>This method creates an untyped dataset, which is
	''' not sortable or serializable. When serializing a DataTable returned by this method, the method <see cref="CreateDataTable(BaseRecord[], String)">CreateDataTable</see> should be used instead. Because the number of records returned by this method
	''' is limited by <see cref="BaseTable.MAX_BATCH_SIZE"></see> and because RecordLists
	''' are fixed in size, this method should be used for small tables only
	''' or for situations where <paramref name="where"></paramref> is constrained.</remarks>
	''' <seealso cref="EquipmentCalibrationRecord"></seealso>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		return EquipmentCalibrationTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function

	''' <summary>
	''' Returns a DataTable of records that match the where clause.
	''' </summary>
	''' <param name="where">The where clause used to filter the records.</param>
	''' <param name="orderBy">The order by clause used to sort the result records before returning them</param>
	''' <returns>A DataTable with the requested records.</returns>
	''' <remarks>This method creates an untyped dataset, which is
	''' not sortable or serializable. When serializing a DataTable returned by this method, the method <see cref="CreateDataTable(BaseRecord[], String)">CreateDataTable</see> should be used instead. Because the number of records returned by this method
	''' is limited by <see cref="BaseTable.MAX_BATCH_SIZE"></see> and because RecordLists
	''' are fixed in size, this method should be used for small tables only
	''' or for situations where <paramref name="where"></paramref> is constrained.</remarks>
	''' <seealso cref="EquipmentCalibrationRecord"></seealso>
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		return EquipmentCalibrationTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function

	''' <summary>
	''' Deletes the <see cref="EquipmentCalibrationRecord"></see> records that match the where clause.
	''' </summary>
	''' <param name="where">The where clause used to delete the records.</param>
	''' <remarks>
	''' Note that this method uses the filter given by <paramref name="where"/>
	''' to delete the records and works irrespective of MAX_BATCH_SIZE.
	''' </remarks>
	Public Shared Sub DeleteRecords(ByVal where As String)
		' Unlike the readers above, a blank where deletes nothing instead of matching every row.
		If (where Is Nothing) OrElse (where.Trim() = "")
			return
		End If
		' Deletes by filter in one call, without the MAX_BATCH_SIZE limit that bounds the readers.
		EquipmentCalibrationTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub

#End Region


    Public Shared Function Export(ByVal where As String) As String
        Dim whereFilter As SqlFilter = Nothing
        If (where IsNot Nothing) AndAlso (where.Trim() <> "") Then
            whereFilter = New SqlFilter(where)
        End If
        ' A blank where means no filter here, so the export covers every row, with no paging.
        Return EquipmentCalibrationTable.Instance.ExportRecordData(whereFilter)
    End Function

End Class
End Namespace
