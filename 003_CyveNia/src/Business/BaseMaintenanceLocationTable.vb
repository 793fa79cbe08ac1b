' Provides data access for maintenance location rows. Construction builds a table definition from
' an XML schema string, attaches a SQL adapter and the record class to it, and exposes the four
' columns by position. Instance members act on this object, while every shared helper goes through
' MaintenanceLocationTable.Instance, so those helpers need that singleton to construct without
' error. The shared helpers turn a where string into a SqlFilter only when it is not blank, then
' pass it to the inherited list, count, delete or export operation.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data.SqlProvider
Imports System
Imports System.Collections

Imports BaseClasses
Imports BaseClasses.Data
Imports System.Data.SqlClient

Imports CyveNia.Business


#End Region

  
Namespace Business
  
'
' This object represents the properties and methods of a MaintenanceLocation.
'
<Serializable()> _
Public Class BaseMaintenanceLocationTable
	Inherits BaseClasses.Data.PrimaryKeyTable

#Region "Schema Initialization"
	
    ''' <summary>
    ''' VB runs field initializers right after the MyBase.New call, so this string is already set
    ''' when the constructor calls Initialize.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = MaintenanceLocationDefinition.GetXMLString()
	
#End Region
	
#Region "Constructor"

	''' <summary>
	''' Protected, so instances come only from derived classes, and each one leaves the constructor
	''' with its definition, connection and adapter wired.
	''' </summary>
	Protected Sub New()
	    MyBase.New()
  
        Initialize()
		
	End Sub

    ''' <summary>
    ''' The order matters: the connection name is read from the parsed definition before it is
    ''' copied onto the adapter, and the adapter must exist before its AdapterMetaData is stored in
    ''' TableDefinition.
    ''' </summary>
    Protected Overridable Sub Initialize()
		
		Dim definition As New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
		
		Me.TableDefinition = New BaseClasses.Data.TableDefinition()
		' CreateQualifiedName joins the two parts into an assembly-qualified name, here
		' "CyveNia.Business.MaintenanceLocationTable, App_Code".
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceLocationTable")
		definition.InitializeTableDefinition(Me.TableDefinition)
        Me.ConnectionName = definition.GetConnectionName()
	
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "CyveNia.Business.MaintenanceLocationRecord")		
        Me.ApplicationName = "App_Code"
		
		' The adapter is given the same connection name as the table, so both resolve the same
		' named connection.
		Me.DataAdapter = new CyveNia.Data.MaintenanceLocationSqlTable()
		DirectCast(Me.DataAdapter, CyveNia.Data.MaintenanceLocationSqlTable).ConnectionName = Me.ConnectionName
				
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

    End Sub
	
#End Region

#Region "Public Static Columns "

	''' <summary>
	''' Column getters index ColumnList by position (0 code, 1 name, 2 notes, 3 department), so they
	''' rely on the schema listing the columns in that order; a different column class at an index
	''' makes CType throw.
	''' </summary>
	Public ReadOnly Property LocationCodeColumn As BaseClasses.Data.StringColumn
        Get
            Return CType(MyBase.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
        End Get
    End Property
	
    ''' <summary>
    ''' Shared, so it cannot use Me and reads the column's UniqueName from the singleton's
    ''' definition instead.
    ''' </summary>
    Public Shared ReadOnly Property LocationCodeName As String
        Get
            Return CType(MaintenanceLocationTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property
	
	Public ReadOnly Property LocationNameColumn As BaseClasses.Data.StringColumn
        Get
            Return CType(MyBase.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
        End Get
    End Property
	
    Public Shared ReadOnly Property LocationNameName As String
        Get
            Return CType(MaintenanceLocationTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property
	
	Public ReadOnly Property NotesColumn As BaseClasses.Data.ClobColumn
        Get
            Return CType(MyBase.TableDefinition.ColumnList(2), BaseClasses.Data.ClobColumn)
        End Get
    End Property
	
    Public Shared ReadOnly Property NotesName As String
        Get
            Return CType(MaintenanceLocationTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property
	
	Public ReadOnly Property DepartmentCodeColumn As BaseClasses.Data.StringColumn
        Get
            Return CType(MyBase.TableDefinition.ColumnList(3), BaseClasses.Data.StringColumn)
        End Get
    End Property
	
    Public Shared ReadOnly Property DepartmentCodeName As String
        Get
            Return CType(MaintenanceLocationTable.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property
	

#End Region

#Region "Convenience methods to get/set values of fields without requiring to get the record"

	''' <summary>
	''' Gets a record from the MaintenanceLocation table by its primary key.
	''' </summary>
	''' <remarks></remarks>
	''' <returns>MaintenanceLocationRecord</returns>
	Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As MaintenanceLocationRecord
	
	    ' CType passes Nothing through unchanged but throws if the base returns a record of
	    ' another class.
	    Return CType(MyBase.GetRecordData(id, bMutable), MaintenanceLocationRecord)

	End Function

	''' <summary>
	''' Gets a record from the MaintenanceLocation table by its primary key.
	''' </summary>
	''' <remarks></remarks>
	''' <returns>MaintenanceLocationRecord</returns>
	Public Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As MaintenanceLocationRecord
	
	    Return CType(MyBase.GetRecordData(id, bMutable), MaintenanceLocationRecord)

	End Function
	
    ''' <summary>
    ''' Builds a new record, sets all four values as strings (Notes too, though its column is a
    ''' ClobColumn), writes it with Create and returns the key of the created row.
    ''' </summary>
    Public Function NewRecord(ByVal LocationCodeValue As String, ByVal LocationNameValue As String, ByVal NotesValue As String, ByVal DepartmentCodeValue As String) As BaseClasses.Data.KeyValue
        Dim newRec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)

		newRec.SetString(LocationCodeValue, LocationCodeColumn)
		newRec.SetString(LocationNameValue, LocationNameColumn)
		newRec.SetString(NotesValue, NotesColumn)
		newRec.SetString(DepartmentCodeValue, DepartmentCodeColumn)
        ' Create runs after every value is set so the row is written with them, and GetID is read
        ' only afterwards.
        newRec.Create()
        
        Return newRec.GetID()
    End Function

#End Region

#Region "Convenience methods to get a typed list of records"

    ''' <summary>
    ''' Defaults to the first page and the largest batch size the base table defines, with no sort
    ''' order.
    ''' </summary>
    Public Shared Function GetRecords(ByVal where As String) As MaintenanceLocationRecord()
        Return GetRecords(where, Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As MaintenanceLocationRecord()
        Return GetRecords(where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As MaintenanceLocationRecord()

        Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
        ' A null, empty or all-space where, such as "   ", leaves the filter Nothing, so
        ' GetRecordList receives no filter.
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New BaseClasses.Data.SqlFilter(where)
        End If

        Dim recList As ArrayList = MaintenanceLocationTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' The type name has no assembly part, so Type.GetType searches only the calling assembly
        ' and mscorlib; ToArray then yields an array typed as MaintenanceLocationRecord for the
        ' CType.
        Return CType(recList.ToArray(Type.GetType("CyveNia.Business.MaintenanceLocationRecord")), MaintenanceLocationRecord())
	End Function

    ''' <summary>
    ''' Counts with the same blank-where rule as GetRecords, passing Nothing in place of a sort
    ''' order.
    ''' </summary>
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New BaseClasses.Data.SqlFilter(where)
        End If

        Return MaintenanceLocationTable.Instance.GetRecordListCount(whereFilter, Nothing)
	End Function

#End Region
	
#Region "Convenience method to get a record"

    Public Shared Function GetRecord(ByVal where As String) As MaintenanceLocationRecord
        ' A variable typed as SqlBuilderSortOrder is passed, not a bare Nothing that would also
        ' convert to Boolean, so the call binds to the overload below and not to GetRecord(String,
        ' Boolean).
        Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
	End Function

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As MaintenanceLocationRecord

        Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New BaseClasses.Data.SqlFilter(where)
        End If

        ' Requests only the first page at the smallest batch size and returns its first record, or
        ' Nothing when no row matches.
        Dim recList As ArrayList = MaintenanceLocationTable.Instance.GetRecordList(whereFilter, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)
        If recList.Count > 0 Then
            Return CType(recList(0), MaintenanceLocationRecord)
        End If

        Return Nothing
    End Function

#End Region

#Region "GetDataTable methods to get a DataTable"

	''' <summary>
	''' Builds the DataTable from the typed array, so it shares the GetRecords defaults: a blank
	''' where returns all rows up to the maximum batch size.
	''' </summary>
	Public Shared Function GetDataTable(ByVal where As String) As DataTable

		Return MaintenanceLocationTable.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable

		Return MaintenanceLocationTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

		Return MaintenanceLocationTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function
	

#End Region

#Region "Convenience methods to delete one or more records"

    Public Shared Sub DeleteRecords(ByVal where As String)
        ' Unlike the other helpers, a blank where means delete nothing, not every row; only a
        ' non-blank where reaches DeleteRecordList.
        If where Is Nothing OrElse where.Trim() = "" Then
            ' nothing specified, so delete nothing
            return
        End If	

        Dim whereFilter As BaseClasses.Data.SqlFilter = new BaseClasses.Data.SqlFilter(where)
        MaintenanceLocationTable.Instance.DeleteRecordList(whereFilter)
    End Sub
	
#End Region

#Region "Convenience method to export records"

	''' <summary>
	''' Returns the exported text of the rows matching where, or of all rows when where is blank.
	''' </summary>
	Public Shared Function Export(ByVal where As String) As String
		Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			whereFilter = New BaseClasses.Data.SqlFilter(where)
		End If
		
		Return MaintenanceLocationTable.Instance.ExportRecordData(whereFilter)
	End Function
	
#End Region
	
End Class
End Namespace
