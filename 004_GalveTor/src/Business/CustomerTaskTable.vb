' Wraps the customer task table for the business layer. BaseCustomerTaskTable loads its column
' layout from an XML definition, attaches a CustomerTaskSqlTable adapter, and exposes typed column
' accessors by fixed position. Its shared helpers turn an optional where string into a SqlFilter
' and pass it to the single CustomerTaskTable.Instance for reading, counting, deleting and
' exporting records. CustomerTaskTable holds that one instance, and deserialization is redirected
' back to it.
#Region "Imports statements"

Option Strict On
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data


#End Region

  
Namespace Business
  
#Region "Base Table"
  
<Serializable()> _
Public Class BaseCustomerTaskTable
	Inherits PrimaryKeyTable

    ''' <summary>
    ''' Field initializers run before the constructor body, so the XML text is ready when Initialize
    ''' runs.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = CustomerTaskDefinition.GetXMLString()

	' constructor	
	'The default constructor is protected so that only this class or 
    'inheriting classes can call it
    Protected Sub New()
        ' initialize the table
        Me.Initialize()
    End Sub
    
    ''' <summary>
    ''' The order matters: the definition object must exist before the XML fills it, and the
    ''' connection name read from the XML is then copied onto the adapter. The adapter must exist
    ''' before its metadata can go onto the definition.
    ''' </summary>
    Protected Overridable Sub Initialize()
    
        ' the table definition is read from its XML description
        Dim xmlDefinition As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = New TableDefinition()
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerTaskTable")
        xmlDefinition.InitializeTableDefinition(Me.TableDefinition)
        Me.ConnectionName = xmlDefinition.GetConnectionName()
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CustomerTaskRecord")
        Me.ApplicationName = "App_Code"

        ' an adapter is instantiated
        ' the adapter meta data is set on the table definition
        Me.DataAdapter = New CustomerTaskSqlTable()
		CType(Me.DataAdapter, CustomerTaskSqlTable).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

    End Sub
        
    ' Column properties
    Public ReadOnly Property CustomerCodeColumn() As StringColumn
        Get
            ' Each column property reads a fixed position in ColumnList, so positions 0 to 6 must
            ' follow the XML definition's column order. If the column at a position has a
            ' different type, CType throws.
            Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
        End Get
    End Property
		
	Public Shared ReadOnly Property CustomerCodeName() As String
        Get
            ' The shared name lookups always go through the singleton's definition, whichever
            ' instance the caller holds.
            Return CustomerTaskTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property
			
    Public ReadOnly Property TaskIDColumn() As NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), NumberColumn)
        End Get
    End Property
		
	Public Shared ReadOnly Property TaskIDName() As String
        Get
            Return CustomerTaskTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property
			
    Public ReadOnly Property TaskDescriptionColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property
		
	Public Shared ReadOnly Property TaskDescriptionName() As String
        Get
            Return CustomerTaskTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property
			
    Public ReadOnly Property TaskDateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), DateColumn)
        End Get
    End Property
		
	Public Shared ReadOnly Property TaskDateName() As String
        Get
            Return CustomerTaskTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property
			
    Public ReadOnly Property CustomerContactColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
        End Get
    End Property
		
	Public Shared ReadOnly Property CustomerContactName() As String
        Get
            Return CustomerTaskTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property
			
    Public ReadOnly Property SalesRepresentativeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
        End Get
    End Property
		
	Public Shared ReadOnly Property SalesRepresentativeName() As String
        Get
            Return CustomerTaskTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property
			
    Public ReadOnly Property ExplanationsColumn() As ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), ClobColumn)
        End Get
    End Property
		
	Public Shared ReadOnly Property ExplanationsName() As String
        Get
            Return CustomerTaskTable.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property
			
	
	''' <summary>
	''' Both overloads pass through to GetRecordData and cast the result to the record type.
	''' </summary>
	Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As CustomerTaskRecord            
        Return CType(GetRecordData(id, bMutable), CustomerTaskRecord)
    End Function
    
    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As CustomerTaskRecord
        Return CType(GetRecordData(id, bMutable), CustomerTaskRecord)
    End Function
    
    
    ''' <summary>
    ''' Every value, including the date, is applied with SetString, leaving conversion to each
    ''' column. TaskID is not assigned here. The new key is read from the record only after Create
    ''' has run.
    ''' </summary>
    Public Function NewRecord(ByVal CustomerCodeValue As String, ByVal TaskDescriptionValue As String, ByVal TaskDateValue As String, ByVal CustomerContactValue As String, ByVal SalesRepresentativeValue As String, ByVal ExplanationsValue As String) As KeyValue
        Dim r as IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
        r.SetString(CustomerCodeValue, Me.CustomerCodeColumn)
        r.SetString(TaskDescriptionValue, Me.TaskDescriptionColumn)
        r.SetString(TaskDateValue, Me.TaskDateColumn)
        r.SetString(CustomerContactValue, Me.CustomerContactColumn)
        r.SetString(SalesRepresentativeValue, Me.SalesRepresentativeColumn)
        r.SetString(ExplanationsValue, Me.ExplanationsColumn)
    
        r.Create()
        Return r.GetID()
    End Function

    ''' <summary>
    ''' Without sort or paging arguments, the result is the first page, capped at MAX_BATCH_SIZE
    ''' rows.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String) As CustomerTaskRecord()
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As CustomerTaskRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As CustomerTaskRecord()
        Dim whereFilter As SqlFilter = Nothing
        ' A Nothing or whitespace-only where string means no filter. For example, "  " becomes
        ' Nothing and selects all rows on the page.
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        Dim recList As ArrayList = CustomerTaskTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' The untyped ArrayList is copied into an array of the record type so it can be cast to
        ' CustomerTaskRecord().
        Return CType(recList.ToArray(System.Type.GetType("GalveTor.Business.CustomerTaskRecord")), CustomerTaskRecord())
    End Function

    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        ' The count uses the same blank-means-everything filter rule as GetRecords.
        Return CustomerTaskTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

    Public Shared Function GetRecord(ByVal where As String) As CustomerTaskRecord
        ' A typed variable, rather than a bare Nothing, steers the call to the sort-order
        ' overload; a bare Nothing could also match GetRecord(String, Boolean).
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As CustomerTaskRecord
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        ' Only a page of MIN_BATCH_SIZE rows is requested, and the first row is taken. If no row
        ' matches, Nothing is returned.
        Dim recList As ArrayList = CustomerTaskTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim rec As CustomerTaskRecord = Nothing
        If recList.Count > 0 Then
            rec = CType(recList(0), CustomerTaskRecord)
        End If
        Return rec
    End Function

    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        ' Records are fetched through GetRecords first, so these tables follow the same filtering
        ' and paging rules.
        Return CustomerTaskTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Return CustomerTaskTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return CustomerTaskTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    Public Shared Sub DeleteRecords(ByVal where As String)
        ' Unlike the read helpers, a blank where string deletes nothing. An empty filter never
        ' reaches DeleteRecordList.
        If where Is Nothing OrElse where.Trim() = "" Then
            Return
        End If
        CustomerTaskTable.Instance.DeleteRecordList(New SqlFilter(where))
    End Sub

    Public Shared Function Export(ByVal where As String) As String
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        ' A blank where string passes a Nothing filter, so every record goes to the export.
        Return CustomerTaskTable.Instance.ExportRecordData(whereFilter)
    End Function

	End Class
	
#End Region

	
#Region "Table"

<Serializable()> _
Public Class CustomerTaskTable
	Inherits BaseCustomerTaskTable
	Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

	' Static variable to hold the singleton instance
    Public Shared ReadOnly Instance As CustomerTaskTable = New CustomerTaskTable()
    
    ' Private constructor for singleton pattern
	Private Sub New()
		MyBase.New()        
	End Sub
	
	#Region "ISerializable Members"
	
	''' <summary>
	''' Serialization records only the helper type and no table state.
	''' </summary>
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(CustomerTaskTable_SerializationHelper))
	End Sub
	
	<Serializable()> _
	Private Class CustomerTaskTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference
		''' <summary>
		''' On deserialization, the helper is replaced by the existing singleton, so deserialized
		''' references point to CustomerTaskTable.Instance.
		''' </summary>
		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			Return CustomerTaskTable.Instance
		End Function
	End Class	
	
	#End Region
	
End Class
	
#End Region
    
End Namespace
