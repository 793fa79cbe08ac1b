Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data



Namespace Business

	''' <summary>
	''' The BaseRevisionTable class extends the Revision Table class.
	''' 
	''' </summary>
	<Serializable()> _
	Public Class BaseRevisionTable
		Inherits BaseClasses.Data.PrimaryKeyTable

#Region "Constructor and Initialization Logic"

    ''' <summary>
    ''' Instance field initializers run after the base constructor returns but before the rest of
    ''' New, so this string is already set when New calls Initialize. A subclass that overrides
    ''' Initialize would run its override before its own field initializers.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = RevisionDefinition.GetXMLString()

   	''' <summary>
    ''' The BaseRevisionTable Constructor (empty) initializes the Revision Table.
	''' 
    ''' </summary>

      Protected Sub New()

		' Initialize the table definition which contains the columns of the table.
		Me.Initialize()

      End Sub

	''' <summary>
	''' The Initialize method initializes the TableDefinition object for the table.
	''' 
	''' </summary>

     Protected Overridable Sub Initialize()
		' Create an XmlTableDefinition object based on the table definition XML definition
		Dim xmlDef As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)

		' Create a new TableDefinition object that will populated the XmlTableDefinition object.
		Me.TableDefinition = New BaseClasses.Data.TableDefinition
		' CreateQualifiedName puts the type first, so this yields
		' "GalveTor.Business.RevisionTable, App_Code", the same shape as RecordClassName below.
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.RevisionTable")

		' Populate the XmlTableDefinition object with the TableDefinition object.
		xmlDef.InitializeTableDefinition(Me.TableDefinition)

		' set the connection name that will be used to connect to the database.
		Me.ConnectionName = xmlDef.GetConnectionName()

		' set the name of the Record class.
		Me.RecordClassName = "GalveTor.Business.RevisionRecord, App_Code"

		' set the name of the Application.
		Me.ApplicationName = "App_Code"

		' Set the DataAdapter for the table.
		Me.DataAdapter = New GalveTor.Data.RevisionSqlTable

			' The adapter is built with its parameterless constructor, so the connection name read
			' from the table definition is assigned here, before AdapterMetaData is copied. The
			' cast throws InvalidCastException if RevisionSqlTable does not derive from
			' MicrosoftDynamicSQLAdapter.
			CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName

		' Tell the DataAdapter about the TableDefinition object.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData


    End Sub

#End Region

#Region "Public Properties"

   	''' <summary>
	''' This property provides direct access to the value of the record's Document_No field.
	''' 
	''' </summary>
    Public ReadOnly Property DocumentNoColumn() As BaseClasses.Data.StringColumn
      Get
        ' ColumnList is positional: index 0 must stay the Document_No column, and every index
        ' below must match the column order in the table definition. A column of another type
        ' makes the CType throw InvalidCastException.
        Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.StringColumn)
      End Get
    End Property

    Public Shared ReadOnly Property DocumentNoName() As String
      Get
        ' Shared, so it needs no table reference; reading it goes through RevisionTable.Instance,
        ' which builds the singleton on first use. It must use the same index as DocumentNoColumn.
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Revision_No field.
	''' 
	''' </summary>
    Public ReadOnly Property RevisionNoColumn() As BaseClasses.Data.StringColumn
      Get
        ' Each Column and Name pair reads the same index. If the definition's column order
        ' changes, both members and the parameter order of NewRecord must change with it.
        Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
      End Get
    End Property

    Public Shared ReadOnly Property RevisionNoName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Created field.
	''' 
	''' </summary>
    Public ReadOnly Property CreatedColumn() As BaseClasses.Data.DateColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.DateColumn)
      End Get
    End Property

    Public Shared ReadOnly Property CreatedName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Date_of_Change field.
	''' 
	''' </summary>
    Public ReadOnly Property DateOfChangeColumn() As BaseClasses.Data.DateColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.DateColumn)
      End Get
    End Property

    Public Shared ReadOnly Property DateOfChangeName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Summary_of_Change field.
	''' 
	''' </summary>
    Public ReadOnly Property SummaryOfChangeColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(4), BaseClasses.Data.StringColumn)
      End Get
    End Property

    Public Shared ReadOnly Property SummaryOfChangeName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Revision_Detail field.
	''' 
	''' </summary>
    Public ReadOnly Property RevisionDetailColumn() As BaseClasses.Data.ClobColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(5), BaseClasses.Data.ClobColumn)
      End Get
    End Property

    Public Shared ReadOnly Property RevisionDetailName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Training_Needed field.
	''' 
	''' </summary>
    Public ReadOnly Property TrainingNeededColumn() As BaseClasses.Data.BooleanColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(6), BaseClasses.Data.BooleanColumn)
      End Get
    End Property

    Public Shared ReadOnly Property TrainingNeededName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(6), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Training_Duration field.
	''' 
	''' </summary>
    Public ReadOnly Property TrainingDurationColumn() As BaseClasses.Data.NumberColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(7), BaseClasses.Data.NumberColumn)
      End Get
    End Property

    Public Shared ReadOnly Property TrainingDurationName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(7), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's EmailListTo field.
	''' 
	''' </summary>
    Public ReadOnly Property EmailListToColumn() As BaseClasses.Data.EmailColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(8), BaseClasses.Data.EmailColumn)
      End Get
    End Property

    Public Shared ReadOnly Property EmailListToName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(8), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's EmailListCC field.
	''' 
	''' </summary>
    Public ReadOnly Property EmailListCCColumn() As BaseClasses.Data.EmailColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(9), BaseClasses.Data.EmailColumn)
      End Get
    End Property

    Public Shared ReadOnly Property EmailListCCName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(9), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's EmailSubject field.
	''' 
	''' </summary>
    Public ReadOnly Property EmailSubjectColumn() As BaseClasses.Data.EmailColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(10), BaseClasses.Data.EmailColumn)
      End Get
    End Property

    Public Shared ReadOnly Property EmailSubjectName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(10), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's EmailMessage field.
	''' 
	''' </summary>
    Public ReadOnly Property EmailMessageColumn() As BaseClasses.Data.ClobColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(11), BaseClasses.Data.ClobColumn)
      End Get
    End Property

    Public Shared ReadOnly Property EmailMessageName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(11), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's FilePath field.
	''' 
	''' </summary>
    Public ReadOnly Property FilePathColumn() As BaseClasses.Data.StringColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(12), BaseClasses.Data.StringColumn)
      End Get
    End Property

    Public Shared ReadOnly Property FilePathName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(12), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Draft field.
	''' 
	''' </summary>
    Public ReadOnly Property DraftColumn() As BaseClasses.Data.BooleanColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(13), BaseClasses.Data.BooleanColumn)
      End Get
    End Property

    Public Shared ReadOnly Property DraftName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(13), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

   	''' <summary>
    ''' This property provides direct access to the value of the record's Expired field.
	''' 
	''' </summary>
    Public ReadOnly Property ExpiredColumn() As BaseClasses.Data.BooleanColumn
      Get
        Return CType(Me.TableDefinition.ColumnList(14), BaseClasses.Data.BooleanColumn)
      End Get
    End Property

    Public Shared ReadOnly Property ExpiredName() As String
      Get
        Return CType(RevisionTable.Instance.TableDefinition.ColumnList(14), BaseClasses.Data.BaseColumn).UniqueName
      End Get
    End Property

#End Region

#Region "Public Methods"

	''' <summary>
	''' This method is called to get the records for the table.
	''' 
	''' </summary>
   Public Function [GetRecord](ByVal id As String, ByVal bMutable As Boolean) As RevisionRecord
		' The cast relies on RecordClassName in Initialize naming RevisionRecord; a record of
		' another type throws InvalidCastException. bMutable is passed straight through.
		Return CType(Me.GetRecordData(id, bMutable), RevisionRecord)
   End Function
   ''' <summary>
   ''' Same lookup, keyed by a KeyValue such as the one NewRecord returns.
   ''' </summary>
   Public Function [GetRecord](ByVal id As KeyValue, ByVal bMutable As Boolean) As RevisionRecord
		Return CType(Me.GetRecordData(id, bMutable), RevisionRecord)
   End Function

	''' <summary>
	''' Every value is passed as a string to SetString together with its column, so the dates, the
	''' booleans and the duration all arrive as text. Parameters follow column order 0 to 14.
	''' </summary>
	Public Function [NewRecord](ByVal DocumentNoValue As String, ByVal RevisionNoValue As String, ByVal CreatedValue As String, ByVal DateOfChangeValue As String, ByVal SummaryOfChangeValue As String, ByVal RevisionDetailValue As String, ByVal TrainingNeededValue As String, ByVal TrainingDurationValue As String, ByVal EmailListToValue As String, ByVal EmailListCCValue As String, ByVal EmailSubjectValue As String, ByVal EmailMessageValue As String, ByVal FilePathValue As String, ByVal DraftValue As String, ByVal ExpiredValue As String) As BaseClasses.Data.KeyValue
      Dim newRec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)

      Call newRec.SetString(DocumentNoValue, DocumentNoColumn())

      Call newRec.SetString(RevisionNoValue, RevisionNoColumn())

      Call newRec.SetString(CreatedValue, CreatedColumn())

      Call newRec.SetString(DateOfChangeValue, DateOfChangeColumn())

      Call newRec.SetString(SummaryOfChangeValue, SummaryOfChangeColumn())

      Call newRec.SetString(RevisionDetailValue, RevisionDetailColumn())

      Call newRec.SetString(TrainingNeededValue, TrainingNeededColumn())

      Call newRec.SetString(TrainingDurationValue, TrainingDurationColumn())

      Call newRec.SetString(EmailListToValue, EmailListToColumn())

      Call newRec.SetString(EmailListCCValue, EmailListCCColumn())

      Call newRec.SetString(EmailSubjectValue, EmailSubjectColumn())

      Call newRec.SetString(EmailMessageValue, EmailMessageColumn())

      Call newRec.SetString(FilePathValue, FilePathColumn())

      Call newRec.SetString(DraftValue, DraftColumn())

      Call newRec.SetString(ExpiredValue, ExpiredColumn())

      ' GetID is read only after Create, so the returned key is the one for the row just written.
      newRec.Create()
      Return newRec.GetID()
    End Function

   	''' <summary>
	''' This method is called to get a filtered, sorted and paginated list of  RevisionRecord.
	''' 
	''' </summary>
   	''' <param name="where">A classic ADO-style parameterized where clause filter. The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
    Public Shared Function [GetRecords](ByVal where As String) As RevisionRecord()
        ' No sort order, the first page and the largest batch size, so at most MAX_BATCH_SIZE
        ' records come back.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

   	''' <summary>
	''' This method is called to get a filtered, sorted and paginated list of  RevisionRecord.
	''' 
	''' </summary>
   	''' <param name="where">A classic ADO-style parameterized where clause filter. The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
   	''' <param name="orderBy">A string that has the comma delimited list of columns and sort order to sort by. E.g. "last_name asc, first_name desc". If only the column name is specified and no order (asc/desc) then ascending sort order is automatically picked up. E.g. "last_name, first_name desc"</param>
    Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As RevisionRecord()
        ' Same limits as above, with the caller's sort order applied.
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

   	''' <summary>
    ''' This method is called to get a filtered, sorted and paginated list of  RevisionRecord.
	''' 
	''' </summary>
   	''' <param name="where">A classic ADO-style parameterized where clause filter. The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
   	''' <param name="orderBy">A string that has the comma delimited list of columns and sort order to sort by. E.g. "last_name asc, first_name desc". If only the column name is specified and no order (asc/desc) then ascending sort order is automatically picked up. E.g. "last_name, first_name desc"</param>
   	''' <param name="pageIndex">An integer that represents the page to return.  This is 1-based.</param>
   	''' <param name="pageSize">An integer that represents the page size (AKA batch size)</param>
    Public Shared Function [GetRecords](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As RevisionRecord()

        ' A null, empty or whitespace-only where leaves the filter as Nothing instead of building
        ' an empty WhereClause. The count, single-record and export methods apply the same test.
        Dim whereFilter As WhereClause = Nothing
        If Not where Is Nothing AndAlso where.Trim <> "" Then
            whereFilter = New WhereClause()
            whereFilter.AddFilter(where)
        End If

        Dim recList As ArrayList = RevisionTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' Type.GetType with a name that has no assembly part searches only the calling assembly
        ' and mscorlib. If RevisionRecord moved to another assembly it would return Nothing, and
        ' ToArray would then throw ArgumentNullException.
        Return CType(recList.ToArray(System.Type.GetType("GalveTor.Business.RevisionRecord")), RevisionRecord())
    End Function

    Public Shared Function [GetRecordCount](ByVal where As String) As Int64

        Dim whereFilter As WhereClause = Nothing
        If Not where Is Nothing AndAlso where.Trim <> "" Then
            whereFilter = New WhereClause()
            whereFilter.AddFilter(where)
        End If

        ' No paging arguments are passed, so the count covers every match, not one page.
        Return RevisionTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

   	''' <summary>
	''' This method is called to get the first matching RevisionRecord.  This method
	''' is useful when you are retrieving a single record by key.
	''' 
	''' </summary>
   	''' <param name="where">A classic ADO-style parameterized where clause filter.  The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
    Public Shared Function [GetRecord](ByVal where As String) As RevisionRecord

        ' A typed Nothing selects the shared GetRecord(String, SqlBuilderSortOrder) overload. A
        ' bare Nothing literal also converts to Boolean and could match the instance
        ' GetRecord(String, Boolean).
        Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

   	''' <summary>
    ''' This method is called to get the first matching RevisionRecord.  This method
	''' is useful when you are retrieving a single record by key.
	''' 
	''' </summary>
   	''' <param name="where">A classic ADO-style parameterized where clause filter.  The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
   	''' <param name="orderBy">A string that has the comma delimited list of columns and sort order to sort by. E.g. "last_name asc, first_name desc". If only the column name is specified and no order (asc/desc) then ascending sort order is automatically picked up. E.g. "last_name, first_name desc"</param>

    Public Shared Function [GetRecord](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As RevisionRecord

        Dim whereFilter As WhereClause = Nothing
        If Not where Is Nothing AndAlso where.Trim <> "" Then
            whereFilter = New WhereClause()
            whereFilter.AddFilter(where)
        End If

        ' Only MIN_BATCH_SIZE rows are fetched and the first one is kept. When several rows match,
        ' orderBy decides which one is returned.
        Dim recList As ArrayList = RevisionTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim rec As RevisionRecord = Nothing
        ' When nothing matches, the method returns Nothing instead of throwing.
        If recList.Count > 0 Then
            rec = CType(recList(0), RevisionRecord)
        End If

        Return rec
    End Function

    ''' <summary>
    ''' This method is called to get the string value of records between ranges.
    ''' </summary>
    ''' <param name="where">A classic ADO-style parameterized where clause filter.  The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
    ''' <returns>A DataTable containing all the records meeting the filter criteria.
    ''' </returns>
    Public Shared Function [GetDataTable](ByVal where As String) As DataTable
        ' This goes through GetRecords(where), so the table holds at most MAX_BATCH_SIZE rows from
        ' the first page.
        Return RevisionTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function

    ''' <summary>
    ''' This method is called to get the string value of records between ranges.
    ''' </summary>
    ''' <param name="where">A classic ADO-style parameterized where clause filter.  The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
	''' <param name="orderBy">A string that has the comma delimited list of columns and sort order to sort by. E.g. "last_name asc, first_name desc". If only the column name is specified and no order (asc/desc) then ascending sort order is automatically picked up. E.g. "last_name, first_name desc"</param>
    ''' <returns>A DataTable containing all the records meeting the filter criteria.
    ''' </returns>
    Public Shared Function [GetDataTable](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
        Return RevisionTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function

    ''' <summary>
    ''' This method is called to get the string value of records between ranges.
    ''' </summary>
    ''' <param name="where">A classic ADO-style parameterized where clause filter.  The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
	''' <param name="orderBy">A string that has the comma delimited list of columns and sort order to sort by. E.g. "last_name asc, first_name desc". If only the column name is specified and no order (asc/desc) then ascending sort order is automatically picked up. E.g. "last_name, first_name desc"</param>
   	''' <param name="pageIndex">An integer that represents the page to return.  This is 1-based.</param>
   	''' <param name="pageSize">An integer that represents the page size (AKA batch size)</param>
    ''' <returns>A DataTable containing the requested page of records meeting the filter criteria.
    ''' </returns>
    Public Shared Function [GetDataTable](ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return RevisionTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function

    Public Shared Sub [DeleteRecords](ByVal where as String)
        ' A null or blank where deletes nothing and returns silently. Callers must pass a filter
        ' to remove any rows.
        If where Is Nothing OrElse where.Trim = "" Then
            Return
        End If

        Dim whereFilter As WhereClause = New WhereClause()
        whereFilter.AddFilter(where)
        RevisionTable.Instance.DeleteRecordList(whereFilter)
    End Sub

   	''' <summary>
	''' This method is called to get a filtered , sorted and paginated list of  RevisionRecord.
	''' 
	''' </summary>
   	''' <param name="where">A classic ADO-style parameterized where clause filter.  The clause represents the body of a SQL where clause.  The values are replaced with parameter to guard against injection attacks.</param>
    Public Shared Function [Export](ByVal where As String) As String

        Dim whereFilter As WhereClause = Nothing
        If Not where Is Nothing AndAlso where.Trim <> "" Then
            whereFilter = New WhereClause()
            whereFilter.AddFilter(where)
        End If

		' Export takes no sort or paging arguments. A null or blank where is passed on as Nothing.
		Return RevisionTable.Instance.ExportRecordData(whereFilter)
    End Function

#End Region

End Class

    ''' <summary>
	''' The Revision class extends the BaseRevisionTable class.
	''' 
    ''' </summary>
    <Serializable> _
    Public Class RevisionTable
      Inherits BaseRevisionTable
        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton


       ''' <summary>
      ''' This method is called by the .Net framework during serialization.
      ''' </summary>
      ''' <param name="info">The serialization info</param>
      ''' <param name="context">The streaming context.</param>
      ''' <remarks>Special handling is needed when typed datasets contain 
      ''' relationships because they cannot be serialized by the framework. 
      ''' This method adds special handling for tables with relationships.
      ''' </remarks>
      Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData

         ' Only the helper type is recorded, with no field data. On deserialization the helper's
         ' GetRealObject swaps in RevisionTable.Instance, so the process keeps a single table
         ' object.
         info.SetType(GetType(RevisionTable.RevisionTable_SerializationHelper))

      End Sub

      'Private constructor for singleton pattern
      Private Sub New()
         ' Private, so Instance, built once by the shared initializer, is the only RevisionTable.
         ' MyBase.New runs Initialize.
         MyBase.New()

      End Sub

		''' <summary>
		''' The constant represents the singleton instance of the typed Table object.
		''' </summary>
      Public Shared ReadOnly Instance As RevisionTable = New RevisionTable()

		
      ''' <summary>
      ''' Must be Serializable because it is the type written in place of the table.
      ''' </summary>
      <Serializable()> _
      Private Class RevisionTable_SerializationHelper
         Implements System.Runtime.Serialization.IObjectReference

         Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject

            ' Returns the existing singleton instead of a new table, so deserialized references
            ' are the same object as Instance.
            Return RevisionTable.Instance

         End Function

      End Class

		
	End Class


End Namespace
