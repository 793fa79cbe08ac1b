#Region "Imports statements"

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region

Namespace Business

#Region "Section 2: Do not modify this section."

''' <summary>
''' The generated superclass for the <see cref="ApplicantExperianceTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="ApplicantExperianceTable"></see> class.
''' </remarks>
''' <seealso cref="ApplicantExperianceTable"></seealso>
<Serializable()>  _
Public Class BaseApplicantExperianceTable
    Inherits PrimaryKeyTable
    ''' <summary>
    ''' VB runs this field initializer after MyBase.New() and before Initialize is called, so
    ''' Initialize can rely on it. If Initialize ran from a base constructor, this string would
    ''' still be Nothing.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = ApplicantExperianceDefinition.GetXMLString()
    
    
    
#Region "Constructor"
    Protected Sub New()
        MyBase.New()
        Me.Initialize()
    End Sub
    
    ''' <summary>
    ''' The order matters here. The definition is filled first. The connection name is read from it
    ''' next. The adapter is created and given that connection. Only then is the adapter metadata
    ''' copied onto the definition.
    ''' </summary>
    Protected Overridable Sub Initialize()
        Dim def as XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = new TableDefinition
        ' Both class names are resolved in the App_Code assembly. Moving these classes to another
        ' assembly requires changing these strings and ApplicationName together.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantExperianceTable")
        
        def.InitializeTableDefinition(Me.TableDefinition)
        
        Me.ConnectionName = def.GetConnectionName()
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantExperianceRecord")
        Me.ApplicationName = "App_Code"
        Me.DataAdapter = New ZenvoVo.Data.ApplicantExperianceSqlTable()
        ' This cast throws if the adapter created above is not a MicrosoftDynamicSQLAdapter. The
        ' connection name must be set here before the adapter is used.
        CType(Me.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

    End Sub

#End Region
  
    
    ' Column singletons for performance and property access.
    Public ReadOnly Property ID0Column() As NumberColumn
        Get
            ' Each column property depends on the column order in the definition XML: 0 ID0, 1
            ' Date1, 2 Date2, 3 Experiance, 4 Explanation. Reordering the XML makes these casts
            ' fail or return the wrong column.
            Return CType(Me.TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property
    
    ' Returns the column unique name
    Public Shared ReadOnly Property ID0Name() As String
        Get
            ' The shared name properties read through the singleton Instance, so they need no
            ' table object from the caller.
            Return ApplicantExperianceTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property
    
    ' Column singletons for performance and property access.
    Public ReadOnly Property Date1Column() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), DateColumn)
        End Get
    End Property
    
    ' Returns the column unique name
    Public Shared ReadOnly Property Date1Name() As String
        Get
            Return ApplicantExperianceTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property
    
    ' Column singletons for performance and property access.
    Public ReadOnly Property Date2Column() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), DateColumn)
        End Get
    End Property
    
    ' Returns the column unique name
    Public Shared ReadOnly Property Date2Name() As String
        Get
            Return ApplicantExperianceTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property
    
    ' Column singletons for performance and property access.
    Public ReadOnly Property ExperianceColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property
    
    ' Returns the column unique name
    Public Shared ReadOnly Property ExperianceName() As String
        Get
            Return ApplicantExperianceTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property
    
    ' Column singletons for performance and property access.
    Public ReadOnly Property ExplanationColumn() As ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), ClobColumn)
        End Get
    End Property
    
    ' Returns the column unique name
    Public Shared ReadOnly Property ExplanationName() As String
        Get
            Return ApplicantExperianceTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property
    
  
    '
    ' Methods to support getting a record from the DB.
    '
  
    '
    ' Returns the record from a data source given the unique id for this table
    '
    Public Function GetRecord(ByVal id As String, ByVal bMutable as Boolean) As ApplicantExperianceRecord
        Dim record As BaseClasses.Data.BaseRecord = MyBase.GetRecordData(id, bMutable)
        Return CType(record, ApplicantExperianceRecord)
    
    End Function
    '
    ' Returns the record from a data source given the unique id (as a KeyValue) for this table
    '
    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable as Boolean) As ApplicantExperianceRecord
        Dim record As BaseClasses.Data.BaseRecord = MyBase.GetRecordData(id, bMutable)
        Return CType(record, ApplicantExperianceRecord)
    
    End Function
    
    ' Creates and saves a new record from the given column values and returns its key.
    Public Function NewRecord(ByVal ID0Value as String, ByVal Date1Value as String, ByVal Date2Value as String, ByVal ExperianceValue as String, ByVal ExplanationValue as String) As KeyValue
        ' Every value is passed as a string and converted by the column. Create saves the row at
        ' once, and the method returns the key of the new row.
        Dim record As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
        
        record.SetString(ID0Value, ID0Column)
        record.SetString(Date1Value, Date1Column)
        record.SetString(Date2Value, Date2Column)
        record.SetString(ExperianceValue, ExperianceColumn)
        record.SetString(ExplanationValue, ExplanationColumn)
        
        record.Create()
        Return record.GetID()
    End Function
    
#Region "Custom Methods"

    '
    ' Static methods to support getting a record list from the DB.
    '
    
    ''' <summary>
    ''' Returns an array of ApplicantExperianceRecord records that match the given where clause, sort expressions, starting point and maximum number of records returned.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String) As ApplicantExperianceRecord()
        ' This overload returns only the first page of at most MAX_BATCH_SIZE rows, not
        ' necessarily every matching row.
        Return GetRecords(where, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
    End Function
    
    ''' <summary>
    ''' Returns an array of ApplicantExperianceRecord records that match the given where clause, sort expressions, starting point and maximum number of records returned.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ApplicantExperianceRecord()
        Return GetRecords(where, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
    End Function
      
    ''' <summary>
    ''' Returns an array of ApplicantExperianceRecord records that match the given where clause, sort expressions, starting point and maximum number of records returned.
    ''' </summary>
    public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex as Integer, ByVal pageSize as Integer) As ApplicantExperianceRecord()
        Dim sqlFilter As SqlFilter = Nothing
        ' A where clause that is Nothing, empty or only whitespace gives no filter, so every row
        ' matches.
        If Not (where Is Nothing OrElse where.Trim() = "") then
            sqlFilter = new SqlFilter(where)
        End If
        
        Dim recordList As ArrayList = ApplicantExperianceTable.Instance.GetRecordList(sqlFilter, orderBy, pageIndex, pageSize)
        Return CType(recordList.ToArray(Type.GetType("ZenvoVo.Business.ApplicantExperianceRecord")), ApplicantExperianceRecord())
    End Function

    
    ''' <summary>
    ''' Returns the number of ApplicantExperianceRecord records that match the given where clause.
    ''' </summary>
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim sqlFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") then
            sqlFilter = new SqlFilter(where)
        End If
        
        ' A blank where clause counts the whole table.
        Return ApplicantExperianceTable.Instance.GetRecordListCount(sqlFilter, Nothing)
    End Function

    
    ''' <summary>
    ''' Returns the first ApplicantExperianceRecord that matches the given where clause, or Nothing.
    ''' </summary>
    Public Shared Function GetRecord(ByVal where As String) As ApplicantExperianceRecord
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

    ''' <summary>
    ''' Returns the first ApplicantExperianceRecord that matches the given where clause and sort order, or Nothing.
    ''' </summary>
    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ApplicantExperianceRecord
        Dim sqlFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") then
            sqlFilter = new SqlFilter(where)
        End If
        
        ' Only the first page of MIN_BATCH_SIZE rows is fetched, and its first row is returned.
        ' With no orderBy, which row comes first is up to the data source. If nothing matches, the
        ' method returns Nothing.
        Dim recordList As ArrayList = ApplicantExperianceTable.Instance.GetRecordList(sqlFilter, orderBy, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)
        Dim record As ApplicantExperianceRecord = Nothing
        If recordList.Count > 0 Then
            record = CType(recordList(0), ApplicantExperianceRecord)
        End If
        Return record
    End Function
    
    ''' <summary>
    ''' Returns a DataTable of ApplicantExperianceRecord records that match the given where clause, sort expressions, starting point and maximum number of records returned.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        ' The DataTable holds only what GetRecords returned, so it has the same page limit.
        Return ApplicantExperianceTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    ''' <summary>
    ''' Returns a DataTable of ApplicantExperianceRecord records that match the given where clause, sort expressions, starting point and maximum number of records returned.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Return ApplicantExperianceTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function
    
    ''' <summary>
    ''' Returns a DataTable of ApplicantExperianceRecord records that match the given where clause, sort expressions, starting point and maximum number of records returned.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize as Integer) As DataTable
        Return ApplicantExperianceTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    ''' <summary>
    ''' Deletes the ApplicantExperianceRecord records that match the given where clause.
    ''' </summary>
    Public Shared Sub DeleteRecords(ByVal where As String) 
        ' A blank where clause deletes nothing. It never turns into an unfiltered delete of the
        ' whole table.
        If Not (where Is Nothing OrElse where.Trim() = "") then
            Dim sqlFilter As New SqlFilter(where)
            ApplicantExperianceTable.Instance.DeleteRecordList(sqlFilter)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike DeleteRecords, a blank where clause here exports every row.
    ''' </summary>
    Public Shared Function Export(ByVal where As String) As String
        Dim sqlFilter As SqlFilter = Nothing
        If Not (where Is Nothing OrElse where.Trim() = "") then
            sqlFilter = new SqlFilter(where)
        End If
        
        Return ApplicantExperianceTable.Instance.ExportRecordData(sqlFilter)
    End Function
    
#End Region

End Class

#End Region

#Region "Table Singleton"

''' <summary>
''' Singleton table class. The only instance is the shared Instance field.
''' </summary>
<Serializable()>  _
Public Class ApplicantExperianceTable
    Inherits BaseApplicantExperianceTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton
            
    
    ''' <summary>
    ''' Serialization writes only the helper type, not this object's state.
    ''' </summary>
    Private Sub GetObjectData(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        info.SetType(GetType(ApplicantExperianceTable.ApplicantExperianceTable_SerializationHelper))
    End Sub
    
    ''' <summary>
    ''' On deserialization the helper resolves to the existing Instance, so no second table object
    ''' ever appears.
    ''' </summary>
    <Serializable()> Private Class ApplicantExperianceTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference

        Public Overridable Function GetRealObject(context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return ApplicantExperianceTable.Instance
        End Function
    End Class
	
	''' <summary>
	''' The private constructor keeps other code from creating more instances.
	''' </summary>
	Private Sub New()
        MyBase.New()
		
	End Sub
	
    ''' <summary>
    ''' This is created once, when the type is first used. Initialize runs through the base
    ''' constructor at that point.
    ''' </summary>
    Public Shared ReadOnly Instance As ApplicantExperianceTable = New ApplicantExperianceTable()
    
End Class
#End Region

End Namespace
