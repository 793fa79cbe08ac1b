' Gives data access to a three-column table that links a job code to a qualification code and a
' numeric degree. The base class loads its metadata from an XML definition in its constructor and
' offers typed column accessors plus shared helpers for reading, counting, deleting and exporting.
' The shared helpers act on the derived class's single Instance, and each turns a blank where
' string into no filter. Custom serialization makes any deserialized copy resolve to that same
' Instance.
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
#Region "BaseRecruitingJobQualificationTable Base Class"

''' <summary>
''' The generated superclass for the <see cref="RecruitingJobQualificationTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="RecruitingJobQualificationTable"></see> class.
''' </remarks>
''' <seealso cref="RecruitingJobQualificationTable"></seealso>

<Serializable()> _
Public Class BaseRecruitingJobQualificationTable
	Inherits PrimaryKeyTable

	''' <summary>
	''' Field initializers run before this body, so TableDefinitionString is set by the time
	''' Initialize runs.
	''' </summary>
	Protected Sub New()
        Initialize()
	End Sub

	#Region "Column Properties"

		
    ''' <summary>
    ''' Accessors index ColumnList by position, so 0, 1 and 2 must match the column order in the XML
    ''' definition.
    ''' </summary>
    Public ReadOnly Property JobCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(0), StringColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property JobCodeName() As String
        Get
            Return RecruitingJobQualificationTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

		
    Public ReadOnly Property QualificationCodeColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property QualificationCodeName() As String
        Get
            Return RecruitingJobQualificationTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

		
    ''' <summary>
    ''' Degree is a NumberColumn, yet NewRecord sets it from a string through SetString.
    ''' </summary>
    Public ReadOnly Property DegreeColumn() As NumberColumn
        Get
            Return CType(TableDefinition.ColumnList(2), NumberColumn)
        End Get
    End Property

	
    Public Shared ReadOnly Property DegreeName() As String
        Get
            Return RecruitingJobQualificationTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

	
	#End Region	

	#Region "Convenience methods to get/set values of supported fields"

	#End Region	

    ''' <summary>
    ''' The adapter is created after the definition has been filled from the XML, and its metadata
    ''' is then copied into the definition, so these steps cannot be reordered.
    ''' </summary>
    Protected Overridable Sub Initialize()

        Dim defn As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

        TableDefinition = New TableDefinition()
        ' CreateQualifiedName gives "ZenvoVo.Business.RecruitingJobQualificationTable, App_Code".
        TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingJobQualificationTable")

        defn.InitializeTableDefinition(TableDefinition)
        ConnectionName = defn.GetConnectionName()
        RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.RecruitingJobQualificationRecord")
        ApplicationName = "App_Code"
		
		DataAdapter = New RecruitingJobQualificationSqlTable()

        ' The adapter uses the same connection name the definition supplied.
        DirectCast(DataAdapter, RecruitingJobQualificationSqlTable).ConnectionName = ConnectionName

        ' This depends on the adapter assigned just above.
        TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData


    End Sub


    ''' <summary>
    ''' Holds the XML parsed by Initialize, taken from the definition class.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = RecruitingJobQualificationDefinition.GetXMLString()

	#Region "Get"

	
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As RecruitingJobQualificationRecord

        Return DirectCast(GetRecordData(id, bMutable), RecruitingJobQualificationRecord)

    End Function

	
    ''' <summary>
    ''' Both GetRecord overloads differ only in key type; each casts the result of GetRecordData to
    ''' the record type.
    ''' </summary>
    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As RecruitingJobQualificationRecord

        Return DirectCast(GetRecordData(id, bMutable), RecruitingJobQualificationRecord)

    End Function

	
    ''' <summary>
    ''' Sets all three columns through SetString, writes the row with Create, and returns the key
    ''' from GetID.
    ''' </summary>
    Public Function NewRecord(ByVal JobCodeValue As String, ByVal QualificationCodeValue As String, ByVal DegreeValue As String) As KeyValue
        Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
        rec.SetString(JobCodeValue, JobCodeColumn)
        rec.SetString(QualificationCodeValue, QualificationCodeColumn)
        rec.SetString(DegreeValue, DegreeColumn)
        rec.Create()
        Return rec.GetID()
    End Function

	
    Public Shared Function GetRecords(ByVal where As String) As RecruitingJobQualificationRecord()
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

	
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As RecruitingJobQualificationRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As RecruitingJobQualificationRecord()


        Dim whereClause As SqlFilter

        ' A null or whitespace-only where string means no filter, so the query is not restricted
        ' by a condition.
        If (where Is Nothing OrElse where.Trim() = "") Then
            whereClause = Nothing
        Else
            whereClause = New SqlFilter(where)
        End If

        Dim _recList As ArrayList = RecruitingJobQualificationTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)

        ' Converts the untyped ArrayList into an array of the record type so it can be cast to the
        ' return type.
        Return CType(_recList.ToArray(Type.GetType("ZenvoVo.Business.RecruitingJobQualificationRecord")), RecruitingJobQualificationRecord())

    End Function

	
	
    ''' <summary>
    ''' Applies the same blank-string rule as GetRecords and counts without any sort order.
    ''' </summary>
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereClause As SqlFilter = Nothing

        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            whereClause = New SqlFilter(where)
        End If

        Return RecruitingJobQualificationTable.Instance.GetRecordListCount(whereClause, Nothing)
    End Function

	
    Public Shared Function GetRecord(ByVal where As String) As RecruitingJobQualificationRecord
        Dim orderBy As SqlBuilderSortOrder = Nothing
        ' A typed Nothing selects the sort-order overload instead of the instance
        ' GetRecord(String, Boolean).
        Return GetRecord(where, orderBy)
    End Function

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As RecruitingJobQualificationRecord

        Dim whereClause As SqlFilter

        If (where Is Nothing OrElse where.Trim() = "") Then
            whereClause = Nothing
        Else
            whereClause = New SqlFilter(where)
        End If

        ' Fetches only the minimum batch from the first page; the result is the first row or
        ' Nothing on no match.
        Dim _recList As ArrayList = RecruitingJobQualificationTable.Instance.GetRecordList(whereClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim _rec As RecruitingJobQualificationRecord = Nothing
        If (_recList.Count > 0) Then
            _rec = DirectCast(_recList(0), RecruitingJobQualificationRecord)
        End If

        Return _rec
    End Function

	
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        Return RecruitingJobQualificationTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

	
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Return RecruitingJobQualificationTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

	
    ''' <summary>
    ''' Builds the DataTable from GetRecords, so paging and filtering follow that method's rules.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return RecruitingJobQualificationTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

	#End Region	

	#Region "Delete Records"

    Public Shared Sub DeleteRecords(ByVal where As String)

        ' Returns early on a blank filter, so no delete is issued without a condition.
        If (where Is Nothing OrElse where.Trim() = "") Then
            Return
        End If     

        RecruitingJobQualificationTable.Instance.DeleteRecordList(New SqlFilter(where))

    End Sub

	#End Region

	#Region "Export"

    ''' <summary>
    ''' Builds the filter only for a non-blank where string, then returns the export text from
    ''' ExportRecordData.
    ''' </summary>
    Public Shared Function Export(ByVal where As String) As String
        Dim whereClause As SqlFilter = Nothing

        If (Not where Is Nothing AndAlso where.Trim() <> "") Then
            whereClause = New SqlFilter(where)
        End If

        Return RecruitingJobQualificationTable.Instance.ExportRecordData(whereClause)
    End Function

	#End Region

End Class

''' <summary>
''' RecruitingJobQualificationTable provides access to the table and records in the database 
''' and is a point for customisation of the field validation code.
''' </summary>
''' <seealso cref="RecruitingJobQualificationRecord"></seealso>
''' <seealso cref="BaseRecruitingJobQualificationTable"></seealso>

<Serializable()> _
Public Class RecruitingJobQualificationTable
	Inherits BaseRecruitingJobQualificationTable
	Implements ISerializable, ISingleton


    #Region "Singleton Implementation"
    
		''' <summary>
		''' The single shared instance used by every shared helper above.
		''' </summary>
		Public Shared Shadows ReadOnly Instance As RecruitingJobQualificationTable = New RecruitingJobQualificationTable


    #End Region


    #Region "Custom Serialization"
    
		<Serializable()> _
		Private Class RecruitingJobQualificationTable_SerializationHelper
			Implements IObjectReference

			''' <summary>
			''' Returns the existing singleton, so deserialization never leaves a second table
			''' object in use.
			''' </summary>
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
				Return RecruitingJobQualificationTable.Instance
			End Function
		End Class

		''' <summary>
		''' Records only the helper type in the stream; no table state is written.
		''' </summary>
		Private Overloads Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
			info.SetType(GetType(RecruitingJobQualificationTable.RecruitingJobQualificationTable_SerializationHelper))
		End Sub


		Private Sub New()
			MyBase.New		
		End Sub

    #End Region


End Class
#End Region

End Namespace
