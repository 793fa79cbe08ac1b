' Gives data access to a six-column table through a pair of classes. The base class builds its
' table definition from an XML string, exposes typed column accessors, and offers shared query,
' count, delete and export helpers. The derived class holds the one shared instance. Every shared
' helper goes through that Instance, turning a raw where string into a SqlFilter (or no filter
' when it is blank) before calling the inherited PrimaryKeyTable methods. Serializing the instance
' writes only a helper type, so deserializing it gives back the same shared Instance.
#Region "Imports statements"

Option Strict On
Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Site

Imports ZenvoVo.Data

#End Region

Namespace Business
#Region "BaseRecruitingCurrentOpeningsDetailTable Base Class"

''' <summary>
''' The generated superclass for the <see cref="RecruitingCurrentOpeningsDetailTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="RecruitingCurrentOpeningsDetailTable"></see> class.
''' </remarks>
''' <seealso cref="RecruitingCurrentOpeningsDetailTable"></seealso>

<Serializable()> _
Public Class BaseRecruitingCurrentOpeningsDetailTable
	Inherits PrimaryKeyTable

	''' <summary>
	''' Instance field initializers, including TableDefinitionString, run after the implicit base
	''' constructor call and before this body, so Initialize can already read the XML string here.
	''' </summary>
	Protected Sub New()
        Initialize()
	End Sub

	#Region "Column Properties"

		
    ''' <summary>
    ''' Columns are fetched by position in the definition's ColumnList. Indexes 0 to 5 must
    ''' therefore follow the column order in the XML, or the cast to the declared column type fails
    ''' or returns the wrong column.
    ''' </summary>
    Public ReadOnly Property ID0Column() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property

	
    ''' <summary>
    ''' Shared name accessors read through the singleton Instance, so callers need no table
    ''' reference to get a column's UniqueName.
    ''' </summary>
    Public Shared ReadOnly Property ID0Name() As String
        Get
            Return RecruitingCurrentOpeningsDetailTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

		
    Public ReadOnly Property JobCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property JobCodeName() As String
        Get
            Return RecruitingCurrentOpeningsDetailTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

		
    Public ReadOnly Property ReferenceColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property ReferenceName() As String
        Get
            Return RecruitingCurrentOpeningsDetailTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

		
    Public ReadOnly Property RecruiterCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property RecruiterCodeName() As String
        Get
            Return RecruitingCurrentOpeningsDetailTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

		
    Public ReadOnly Property DepartmentCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(4), StringColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property DepartmentCodeName() As String
        Get
            Return RecruitingCurrentOpeningsDetailTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

		
    ''' <summary>
    ''' Column 5 is typed as ClobColumn, unlike the string columns around it, though NewRecord still
    ''' fills it with SetString.
    ''' </summary>
    Public ReadOnly Property JobDescriptionColumn() As ClobColumn
        Get
            Return CType(TableDefinition.ColumnList(5), ClobColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property JobDescriptionName() As String
        Get
            Return RecruitingCurrentOpeningsDetailTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

	
	#End Region	

	#Region "Convenience methods to get/set values of supported fields"

	#End Region	

    ''' <summary>
    ''' Builds all table metadata in a fixed order: parse the XML, create an empty TableDefinition,
    ''' fill it from the XML, read the connection name, then create the SQL adapter and copy its
    ''' metadata back into the definition.
    ''' </summary>
    Protected Overridable Sub Initialize()

        Dim defn As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

        TableDefinition = New TableDefinition()
        ' CreateQualifiedName joins the type name and the assembly name, giving
        ' "ZenvoVo.Business.RecruitingCurrentOpeningsDetailTable, App_Code".
        TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingCurrentOpeningsDetailTable")

        defn.InitializeTableDefinition(TableDefinition)
        ConnectionName = defn.GetConnectionName()
        RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingCurrentOpeningsDetailRecord")
        ApplicationName = "App_Code"
		
		DataAdapter = New RecruitingCurrentOpeningsDetailSqlTable()

        ' The adapter gets the same connection name the table read from the XML definition.
        DirectCast(DataAdapter, RecruitingCurrentOpeningsDetailSqlTable).ConnectionName = ConnectionName

        ' This must come after the adapter is created, because the definition takes its
        ' AdapterMetaData from that adapter.
        TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData


    End Sub


    ''' <summary>
    ''' Holds the XML that Initialize parses; each instance fills it from the definition class.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = RecruitingCurrentOpeningsDetailDefinition.GetXMLString()

	#Region "Get"

	
    ''' <summary>
    ''' Primary-key lookups delegate to the inherited GetRecordData and cast the result to the
    ''' record type, passing bMutable through unchanged.
    ''' </summary>
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As RecruitingCurrentOpeningsDetailRecord

        Return DirectCast(GetRecordData(id, bMutable), RecruitingCurrentOpeningsDetailRecord)

    End Function

	
    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As RecruitingCurrentOpeningsDetailRecord

        Return DirectCast(GetRecordData(id, bMutable), RecruitingCurrentOpeningsDetailRecord)

    End Function

	
    ''' <summary>
    ''' Every value, including the numeric key column and the CLOB column, is passed as a string and
    ''' set with SetString. Create then writes the record, and GetID returns its key.
    ''' </summary>
    Public Function NewRecord(ByVal ID0Value As String, ByVal JobCodeValue As String, ByVal ReferenceValue As String, ByVal RecruiterCodeValue As String, ByVal DepartmentCodeValue As String, ByVal JobDescriptionValue As String) As KeyValue
        Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
        rec.SetString(ID0Value, ID0Column)
        rec.SetString(JobCodeValue, JobCodeColumn)
        rec.SetString(ReferenceValue, ReferenceColumn)
        rec.SetString(RecruiterCodeValue, RecruiterCodeColumn)
        rec.SetString(DepartmentCodeValue, DepartmentCodeColumn)
        rec.SetString(JobDescriptionValue, JobDescriptionColumn)
        rec.Create()
        Return rec.GetID()
    End Function

	
    ''' <summary>
    ''' Fetches from the minimum page number at the maximum batch size, with no ordering.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String) As RecruitingCurrentOpeningsDetailRecord()
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

	
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As RecruitingCurrentOpeningsDetailRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As RecruitingCurrentOpeningsDetailRecord()


        Dim whereClause As SqlFilter

        ' Null, empty and whitespace-only strings all become a null filter; for example, "
        ' ".Trim() gives "".
        If (where Is Nothing OrElse where.Trim() = "") Then
            whereClause = Nothing
        Else
            whereClause = New SqlFilter(where)
        End If

        Dim _recList As ArrayList = RecruitingCurrentOpeningsDetailTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)

        ' ToArray with the record type builds a typed array, which is what lets the result be cast
        ' to the record array.
        Return CType(_recList.ToArray(Type.GetType("ZenvoVo.Business.RecruitingCurrentOpeningsDetailRecord")), RecruitingCurrentOpeningsDetailRecord())

    End Function

	
	
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereClause As SqlFilter = Nothing

        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            whereClause = New SqlFilter(where)
        End If

        Return RecruitingCurrentOpeningsDetailTable.Instance.GetRecordListCount(whereClause, Nothing)
    End Function

	
    ''' <summary>
    ''' The typed local makes the call bind to the shared overload that takes a sort order, not to
    ''' the instance GetRecord(String, Boolean).
    ''' </summary>
    Public Shared Function GetRecord(ByVal where As String) As RecruitingCurrentOpeningsDetailRecord
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As RecruitingCurrentOpeningsDetailRecord

        Dim whereClause As SqlFilter

        If (where Is Nothing OrElse where.Trim() = "") Then
            whereClause = Nothing
        Else
            whereClause = New SqlFilter(where)
        End If

        ' Requests the first page at the minimum batch size and returns its first row, or Nothing
        ' when no row matches.
        Dim _recList As ArrayList = RecruitingCurrentOpeningsDetailTable.Instance.GetRecordList(whereClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim _rec As RecruitingCurrentOpeningsDetailRecord = Nothing
        If (_recList.Count > 0) Then
            _rec = DirectCast(_recList(0), RecruitingCurrentOpeningsDetailRecord)
        End If

        Return _rec
    End Function

	
    ''' <summary>
    ''' Loads records through GetRecords, so the same blank-filter and paging rules apply, then
    ''' builds a DataTable from them.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        Return RecruitingCurrentOpeningsDetailTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

	
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Return RecruitingCurrentOpeningsDetailTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

	
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return RecruitingCurrentOpeningsDetailTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

	#End Region	

	#Region "Delete Records"

    Public Shared Sub DeleteRecords(ByVal where As String)

        ' A blank filter returns without deleting anything; only a non-blank where string reaches
        ' DeleteRecordList.
        If (where Is Nothing OrElse where.Trim() = "") Then
            Return
        End If     

        RecruitingCurrentOpeningsDetailTable.Instance.DeleteRecordList(New SqlFilter(where))

    End Sub

	#End Region

	#Region "Export"

    ''' <summary>
    ''' A blank where string exports with no filter, and ExportRecordData returns the result as one
    ''' string.
    ''' </summary>
    Public Shared Function Export(ByVal where As String) As String
        Dim whereClause As SqlFilter = Nothing

        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            whereClause = New SqlFilter(where)
        End If

        Return RecruitingCurrentOpeningsDetailTable.Instance.ExportRecordData(whereClause)
    End Function

	#End Region

End Class

''' <summary>
''' RecruitingCurrentOpeningsDetailTable provides access to the table and records in the database 
''' and is a point for customisation of the field validation code.
''' </summary>
''' <seealso cref="RecruitingCurrentOpeningsDetailRecord"></seealso>
''' <seealso cref="BaseRecruitingCurrentOpeningsDetailTable"></seealso>

<Serializable()> _
Public Class RecruitingCurrentOpeningsDetailTable
	Inherits BaseRecruitingCurrentOpeningsDetailTable
	Implements ISerializable, ISingleton


    #Region "Singleton Implementation"
    
		''' <summary>
		''' The single shared instance, created by the shared initializer; the private constructor
		''' stops other code from creating more.
		''' </summary>
		Public Shared Shadows ReadOnly Instance As RecruitingCurrentOpeningsDetailTable = New RecruitingCurrentOpeningsDetailTable


    #End Region


    #Region "Custom Serialization"
    
		''' <summary>
		''' Stands in for the table in a serialization stream; on deserialization, GetRealObject
		''' replaces it with the existing Instance.
		''' </summary>
		<Serializable()> _
		Private Class RecruitingCurrentOpeningsDetailTable_SerializationHelper
			Implements IObjectReference

			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
				Return RecruitingCurrentOpeningsDetailTable.Instance
			End Function
		End Class

		''' <summary>
		''' Writes no field data, only the helper type, so the stream holds a marker that resolves
		''' back to the singleton.
		''' </summary>
		Private Overloads Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
			info.SetType(GetType(RecruitingCurrentOpeningsDetailTable.RecruitingCurrentOpeningsDetailTable_SerializationHelper))
		End Sub


		Private Sub New()
			MyBase.New		
		End Sub

    #End Region


End Class
#End Region

End Namespace
