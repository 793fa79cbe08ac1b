#Region "Imports statements"

Option Strict On

Imports System
Imports Microsoft.VisualBasic
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data

Imports GalveTor.Business

#End Region


Namespace Business


#Region "Base DistributionTable Class"


''' <summary>
''' The generated superclass for the <see cref="DistributionTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="DistributionTable"></see> class.
''' </remarks>
''' <seealso cref="DistributionTable"></seealso>

<Serializable()> _
Public Class BaseDistributionTable
	Inherits PrimaryKeyTable
	
#Region "Shared declarations for active production pattern"

    ''' <summary>
    ''' This instance field is set after the base constructor returns but before the rest of New
    ''' runs, so Initialize sees it assigned when New calls it.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = DistributionDefinition.GetXMLString()

	Protected Sub New()
	
		Initialize()
		
	End Sub
	
	''' <summary>
	''' Overridable and called from the constructor. An override in a further subclass runs before
	''' that subclass's own field initializers, so it sees those fields unset.
	''' </summary>
	Protected Overridable Sub Initialize()
	
		Dim definition As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

        Me.TableDefinition = New TableDefinition()
		' CreateQualifiedName joins type and assembly names, e.g.
		' "GalveTor.Business.DistributionTable, App_Code". The namespace and class names here must
		' match the real ones for the type to be found by name.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.DistributionTable")
		definition.InitializeTableDefinition(Me.TableDefinition)
		
		Me.ConnectionName = definition.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.DistributionRecord")
	    
		Me.ApplicationName = "App_Code"

		' DataAdapter is held as its base type, so the cast is needed to reach ConnectionName. It
		' must follow the ConnectionName read above.
		DataAdapter = New GalveTor.Data.DistributionSqlTable()
		DirectCast(DataAdapter, GalveTor.Data.DistributionSqlTable).ConnectionName = Me.ConnectionName
		
		Me.TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
	
	End Sub
#End Region

	
#Region "Convenience methods to get/set values of fields"


    Public ReadOnly Property DocumentNoColumn() As StringColumn
        Get
            ' Columns are taken by position and cast with a run-time check. If the definition's
            ' column order or types change, these accessors return the wrong column or throw
            ' InvalidCastException.
            Return CType(TableDefinition.ColumnList(0), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field DocumentNo
    ''' </summary>
    ''' <returns>Name of the column DocumentNo</returns>

    Public Shared ReadOnly Property DocumentNoName() As String
        Get
            ' Going through Instance means the first call creates the singleton and loads its
            ' table definition.
            Return DistributionTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    Public ReadOnly Property RevisionNoColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field RevisionNo
    ''' </summary>
    ''' <returns>Name of the column RevisionNo</returns>

    Public Shared ReadOnly Property RevisionNoName() As String
        Get
            Return DistributionTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    Public ReadOnly Property RecipientColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field Recipient
    ''' </summary>
    ''' <returns>Name of the column Recipient</returns>

    Public Shared ReadOnly Property RecipientName() As String
        Get
            Return DistributionTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

    Public ReadOnly Property ReadDateColumn() As DateColumn
        Get
            Return CType(TableDefinition.ColumnList(3), DateColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field ReadDate
    ''' </summary>
    ''' <returns>Name of the column ReadDate</returns>

    Public Shared ReadOnly Property ReadDateName() As String
        Get
            Return DistributionTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

    Public ReadOnly Property NoteColumn() As StringColumn
        Get
            Return CType(TableDefinition.ColumnList(4), StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' Gets the column name of the column associated with the data field Note
    ''' </summary>
    ''' <returns>Name of the column Note</returns>

    Public Shared ReadOnly Property NoteName() As String
        Get
            Return DistributionTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

#End Region	

#Region "Convenience methods to create new records"

    ''' <summary>
    ''' bMutable is passed through unchanged. DirectCast throws InvalidCastException if the returned
    ''' record is not a DistributionRecord.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As DistributionRecord
        Return DirectCast(MyBase.GetRecordData(id, bMutable), DistributionRecord)
    End Function

    Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As DistributionRecord

        Return DirectCast(MyBase.GetRecordData(id, bMutable), DistributionRecord)

    End Function

    ''' <summary>
    '''  Creates a new instance of an empty record, sets its data from the passed
    '''  in values and inserts it into the database
    ''' </summary>
    ''' <returns>KeyValue containing a proposed primary key value for a record.  Note
    ''' that the primary key value is not guaranteed to be unique until you call 
    ''' PrimaryKey.CheckUnique(IDvalue) or until the end user clicks on a Save button
    ''' on a page that contains a Save control.</returns>
    Public Function NewRecord(ByVal DocumentNoValue As String, ByVal RevisionNoValue As String, ByVal RecipientValue As String, ByVal ReadDateValue As String, ByVal NoteValue As String) As KeyValue

        ' CreateRecord's result must implement IPrimaryKeyRecord, or CType throws
        ' InvalidCastException.
        Dim NewRec As IPrimaryKeyRecord = CType(CreateRecord(), IPrimaryKeyRecord)

		' All five values, ReadDate included, are passed as strings and matched to fields by the
		' column accessors. A shift in column positions changes which field receives which value.
		NewRec.SetString(DocumentNoValue, DocumentNoColumn)
		NewRec.SetString(RevisionNoValue, RevisionNoColumn)
		NewRec.SetString(RecipientValue, RecipientColumn)
		NewRec.SetString(ReadDateValue, ReadDateColumn)
		NewRec.SetString(NoteValue, NoteColumn)
        NewRec.Create()

        Return NewRec.GetID()

    End Function

#End Region

#Region "Convenience methods to operate on all records"

     Public Overloads Shared Function GetRecords(ByVal where As String) As DistributionRecord()
        ' Starts at the first page with the largest batch size, so one call returns as many
        ' matching rows as a single batch allows.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DistributionRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DistributionRecord()
        Dim whereFilter As SqlFilter = Nothing
        ' A Nothing, empty or whitespace-only where leaves the filter unset, so the query covers
        ' every row. Otherwise the text is used as the filter condition as given.
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If
        Dim recordList As ArrayList = DistributionTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' Type.GetType with no assembly part searches only the calling assembly and mscorlib, so
        ' DistributionRecord must compile into this assembly. If it returns Nothing, ToArray
        ' throws ArgumentNullException.
        Return CType(recordList.ToArray(Type.GetType("GalveTor.Business.DistributionRecord")), DistributionRecord())
    End Function

    Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If

        Return DistributionTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

    Public Overloads Shared Function GetRecord(ByVal where As String) As DistributionRecord
        ' The typed local pins the call to the sort-order overload. A bare Nothing could also
        ' match the instance GetRecord(String, Boolean).
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

	Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DistributionRecord

        Dim whereFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If
        ' Reads one row at the smallest batch size and keeps the first, returning Nothing when
        ' none match. Without orderBy, the database decides which matching row comes first.
        Dim recordList As ArrayList = DistributionTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

        Dim record As DistributionRecord = Nothing
        If recordList.Count > 0 Then
            record = CType(recordList(0), DistributionRecord)
        End If

        Return record
    End Function

    Public Overloads Shared Function GetDataTable(ByVal where As String) As DataTable
        Return DistributionTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Return DistributionTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return DistributionTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    ''' <summary>
    ''' Unlike the read, count and export methods, where a blank filter means every row, a blank or
    ''' whitespace-only filter here deletes nothing.
    ''' </summary>
    Public Overloads Shared Sub DeleteRecords(ByVal where As String)

        If (where Is Nothing OrElse where.Trim() = "") Then
            Return
        End If


        DistributionTable.Instance.DeleteRecordList(New SqlFilter(where))
    End Sub

    Public Overloads Shared Function Export(ByVal where As String) As String
        Dim whereFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") Then
            whereFilter = New SqlFilter(where)
        End If
        Return DistributionTable.Instance.ExportRecordData(whereFilter)
    End Function

#End Region
	
End Class
#End Region
	
#Region "DistributionTable Class"


''' <summary>
''' Represents the Distribution table
''' </summary>
<Serializable()> _
Public Class DistributionTable
	Inherits BaseDistributionTable
	Implements ISingleton, System.Runtime.Serialization.ISerializable
	
#Region "Constructor"

	Private Sub New()
		' This class is implemented as a singleton - using a shared readonly instance of 
		' a class introduces some interesting versioning scenerios.  For example, private
		' constructors can not be changed to protected or public.  Also, adding a non-private
		' constructor introduces an ambiquity with the default constructor - which if called
		' results in a runtime MissingMethodException in the DbObjectFactory.
		
	End Sub
	
#End Region
	
#Region "Singleton Instance"

    ''' <summary>
    ''' Created once per application domain and shared by every request, so state changed on it is
    ''' seen by all callers.
    ''' </summary>
    Public Shared ReadOnly Instance As DistributionTable = new DistributionTable()
	
#End Region	

#Region "Serialization"
	
	''' <summary>
	''' Only the helper type is written, not this object's state. On deserialization the helper
	''' resolves back to the existing Instance, so there is still one instance per application
	''' domain.
	''' </summary>
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(DistributionTable.DistributionTable_SerializationHelper))
	End Sub
	
	<System.Serializable()> _
	Private Class DistributionTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference
		
		''' <summary>
		''' Returns the live shared instance, not a copy.
		''' </summary>
		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			Return DistributionTable.Instance
		End Function
	End Class
	
#End Region

End Class
#End Region

End Namespace
