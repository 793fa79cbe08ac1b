#Region "Namespaces"

Imports System
Imports BaseClasses.Data

#End Region

Namespace Business

#Region "BaseCorrectiveActionsView Class"

''' <summary>
''' The generated superclass for the <see cref="CorrectiveActionsView"></see> class.
'''
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, use the methods in the <see cref="CorrectiveActionsView"></see> class.
''' </remarks>
''' <seealso cref="CorrectiveActionsView"></seealso>

<Serializable()> _
Public Class BaseCorrectiveActionsView
	Inherits BaseClasses.Data.KeylessTable

    ''' <summary>
    ''' Field initializers run before the constructor body, so this string is already set when the
    ''' constructor calls Initialize. An override of Initialize in a subclass runs before that
    ''' subclass's own field initializers, so the override must not rely on them.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = CorrectiveActionsDefinition.GetXMLString()

    ' Constructor
    Protected Sub New()
        ' For CorrectiveActionsView this runs only for the singleton, because that class's
        ' constructor is private.
        Initialize()
    End Sub

    ''' <summary>
    ''' The steps depend on each other. The definition object must exist before the XML fills it.
    ''' The connection name must be read before it is handed to the adapter. The adapter must exist
    ''' before its metadata is copied into the definition.
    ''' </summary>
    Protected Overridable Sub Initialize()
        Dim definition As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)

        Me.TableDefinition = New BaseClasses.Data.TableDefinition
        ' Yields "GalveTor.Business.CorrectiveActionsView, App_Code". The text must change if the
        ' class is renamed or moved to another namespace or assembly.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CorrectiveActionsView")

        ' Fills the column list from the XML. Every positional column accessor below depends on
        ' the order defined there.
        definition.InitializeTableDefinition(Me.TableDefinition)

        ' The connection name comes from the XML definition, not from this class, and the adapter
        ' below is given the same name.
        Me.ConnectionName = definition.GetConnectionName()

        ' Records are created from this name, so it must stay in step with the
        ' CorrectiveActionsRecord class name.
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.CorrectiveActionsRecord")

        Me.ApplicationName = "App_Code"

        Me.DataAdapter = New GalveTor.Data.CorrectiveActionsSqlView()
        ' DirectCast throws InvalidCastException if the adapter is ever replaced by a type that
        ' does not derive from MicrosoftDynamicSQLAdapter.
        DirectCast(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName

        ' Must run after the adapter is assigned, since the metadata is read from it.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData

    End Sub

#Region "Convenience methods to get/set values of fields"

	''' <summary>
	''' Every column accessor below reads ColumnList by position. Indexes 0 through 22 must follow
	''' the column order in the definition, so inserting or reordering a column there shifts every
	''' later index. If the stored column type does not match the declared return type, the
	''' conversion fails when the property is read.
	''' </summary>
	Public ReadOnly Property CARNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(0)
		End Get
	End Property

    ''' <summary>
    ''' The shared name properties go through CorrectiveActionsView.Instance, so the first call
    ''' builds the singleton and runs Initialize.
    ''' </summary>
    Public Shared ReadOnly Property CARNoName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property TypeColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(1)
		End Get
	End Property

    Public Shared ReadOnly Property TypeName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property CategoryColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(2)
		End Get
	End Property

    Public Shared ReadOnly Property CategoryName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property SubjectOfCARColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(3)
		End Get
	End Property

    Public Shared ReadOnly Property SubjectOfCARName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property PriorityColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(4)
		End Get
	End Property

    Public Shared ReadOnly Property PriorityName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property DepartmentNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(5)
		End Get
	End Property

    Public Shared ReadOnly Property DepartmentNoName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	''' <summary>
	''' Indexes 6 to 9 are the date columns and return DateColumn rather than StringColumn.
	''' </summary>
	Public ReadOnly Property ActivatingDateColumn() As BaseClasses.Data.DateColumn
		Get
			Return Me.TableDefinition.ColumnList(6)
		End Get
	End Property

    Public Shared ReadOnly Property ActivatingDateName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(6), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property ResponseRequiredDateColumn() As BaseClasses.Data.DateColumn
		Get
			Return Me.TableDefinition.ColumnList(7)
		End Get
	End Property

    Public Shared ReadOnly Property ResponseRequiredDateName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(7), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property ResponseDateColumn() As BaseClasses.Data.DateColumn
		Get
			Return Me.TableDefinition.ColumnList(8)
		End Get
	End Property

    Public Shared ReadOnly Property ResponseDateName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(8), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property ClosingDateColumn() As BaseClasses.Data.DateColumn
		Get
			Return Me.TableDefinition.ColumnList(9)
		End Get
	End Property

    Public Shared ReadOnly Property ClosingDateName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(9), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property OriginatorColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(10)
		End Get
	End Property

    Public Shared ReadOnly Property OriginatorName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(10), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property PartNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(11)
		End Get
	End Property

    Public Shared ReadOnly Property PartNoName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(11), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property AssignedToColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(12)
		End Get
	End Property

    Public Shared ReadOnly Property AssignedToName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(12), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property OriginatorsCompanyColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(13)
		End Get
	End Property

    Public Shared ReadOnly Property OriginatorsCompanyName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(13), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property InspectionReportNoColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(14)
		End Get
	End Property

    Public Shared ReadOnly Property InspectionReportNoName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(14), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property RecipientNameColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(15)
		End Get
	End Property

    Public Shared ReadOnly Property RecipientNameName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(15), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property ResponsibleManagerColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(16)
		End Get
	End Property

    Public Shared ReadOnly Property ResponsibleManagerName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(16), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property StatusColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(17)
		End Get
	End Property

    Public Shared ReadOnly Property StatusName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(17), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property DepartmentNameColumn() As BaseClasses.Data.StringColumn
		Get
			Return Me.TableDefinition.ColumnList(18)
		End Get
	End Property

    Public Shared ReadOnly Property DepartmentNameName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(18), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	''' <summary>
	''' Indexes 19 to 22 are large text columns and return ClobColumn.
	''' </summary>
	Public ReadOnly Property ConcernDetailsColumn() As BaseClasses.Data.ClobColumn
		Get
			Return Me.TableDefinition.ColumnList(19)
		End Get
	End Property

    Public Shared ReadOnly Property ConcernDetailsName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(19), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property RootCauseColumn() As BaseClasses.Data.ClobColumn
		Get
			Return Me.TableDefinition.ColumnList(20)
		End Get
	End Property

    Public Shared ReadOnly Property RootCauseName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(20), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property CorrectiveActionColumn() As BaseClasses.Data.ClobColumn
		Get
			Return Me.TableDefinition.ColumnList(21)
		End Get
	End Property

    Public Shared ReadOnly Property CorrectiveActionName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(21), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

	Public ReadOnly Property ReviewColumn() As BaseClasses.Data.ClobColumn
		Get
			Return Me.TableDefinition.ColumnList(22)
		End Get
	End Property

    Public Shared ReadOnly Property ReviewName() As String
        Get
            Return DirectCast(CorrectiveActionsView.Instance.TableDefinition.ColumnList(22), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

#End Region

#Region "Convenience methods to get field names"

#End Region

#Region "Custom Methods"

	''' <summary>
	''' Causes an array of records corresponding to the SQL WHERE clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <returns>An array of matching records from the database.</returns>
	''' <remarks>
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetRecords(ByVal where As String) As CorrectiveActionsRecord()
		' Uses the first page with the largest batch size, so the result holds at most
		' MAX_BATCH_SIZE records.
		Return GetRecords(where, Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Causes an array of records corresponding to the SQL WHERE clause and the SQL ORDER BY clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <param name="orderBy">A SQL ORDER BY clause used to order the records. This should NOT start with the "ORDER BY" keywords.</param>
	''' <returns>An array of matching records from the database.</returns>
	''' <remarks>
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CorrectiveActionsRecord()
		' Same cap as the one-argument overload. When orderBy is Nothing, the row order is left to
		' the database.
		Return GetRecords(where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Causes an array of records corresponding to the SQL WHERE clause and the SQL ORDER BY clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <param name="orderBy">A SQL ORDER BY clause used to order the records. This should NOT start with the "ORDER BY" keywords.</param>
	''' <param name="pageIndex">The page index, used to generate pages of records. This parameter indicates the "page" of records to retrieve.</param>
	''' <param name="pageSize">The page size, used to generate pages of records. This parameter indicates the maximum number of records in a "page" of records.</param>
	''' <returns>A page of matching records from the database.</returns>
	''' <remarks>
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As CorrectiveActionsRecord()
		Dim qfilter As BaseClasses.Data.SqlFilter = Nothing
		' A where that is Nothing, empty or only whitespace leaves qfilter as Nothing, so no
		' filter is passed. GetRecordCount, GetRecord and Export repeat the same rule.
		If (where IsNot Nothing AndAlso where.Trim <> "") Then
			qfilter = New BaseClasses.Data.SqlFilter(where)
		End If

		Dim list As ArrayList = CorrectiveActionsView.Instance.GetRecordList(qfilter, orderBy, pageIndex, pageSize)

		' The ArrayList holds Object, so its contents are copied into a typed array before the
		' cast to CorrectiveActionsRecord(). An empty list gives an empty array, not Nothing.
		Return  DirectCast(list.ToArray(Type.GetType("GalveTor.Business.CorrectiveActionsRecord")), CorrectiveActionsRecord())
	End Function

	''' <summary>
	''' Returns the number of records that match the given where clause.
	''' </summary>
	''' <param name="where">A SQL where clause to filter the records to be counted.</param>
	''' <returns>The number of records.</returns>
    Public Shared Function GetRecordCount(ByVal where As String) As Long
		Dim qfilter As BaseClasses.Data.SqlFilter = Nothing
		If (where IsNot Nothing AndAlso where.Trim <> "") Then
			qfilter = New BaseClasses.Data.SqlFilter(where)
		End If

		' Counting uses the same blank-where rule as GetRecords.
		Return CorrectiveActionsView.Instance.GetRecordListCount(qfilter, Nothing)
	End Function

	''' <summary>
	''' Causes a record corresponding to the SQL WHERE clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <returns>A record from the database.</returns>
	''' <remarks>
	''' If more than one record matches, the first record returned by the database is provided.<br />
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetRecord(ByVal where As String) As CorrectiveActionsRecord
		' The typed Nothing selects the two-argument overload. With no sort order, the database
		' decides which matching row comes first.
		Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing

		Return GetRecord(where, orderBy)
	End Function

	''' <summary>
	''' Causes a record corresponding to the SQL WHERE clause and the SQL ORDER BY clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <param name="orderBy">A SQL ORDER BY clause used to order the records. This should NOT start with the "ORDER BY" keywords.</param>
	''' <returns>A record from the database.</returns>
	''' <remarks>
	''' If more than one record matches, the first record returned by the database is provided.<br />
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As CorrectiveActionsRecord
		Dim qfilter As BaseClasses.Data.SqlFilter = Nothing
		If (where IsNot Nothing AndAlso where.Trim <> "") Then
			qfilter = New BaseClasses.Data.SqlFilter(where)
		End If

		' Requests only the smallest batch from the first page, since only the first row is used.
		Dim list As ArrayList = CorrectiveActionsView.Instance.GetRecordList(qfilter, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)

		Dim match As CorrectiveActionsRecord = Nothing
		' When nothing matches, the method returns Nothing rather than throwing, so callers must
		' check the result.
		If list.Count > 0 Then
			match = DirectCast(list(0), CorrectiveActionsRecord)
		End If

		Return match
	End Function

	''' <summary>
	''' Causes a DataTable of records corresponding to the SQL WHERE clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <returns>A DataTabled filled with records from the database.</returns>
	''' <remarks>
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable
		' Built on GetRecords, so the same batch size cap and blank-where rule apply to the table.
		Return CorrectiveActionsView.Instance.CreateDataTable(GetRecords(where), Nothing)
	End Function

	''' <summary>
	''' Causes a DataTable of records corresponding to the SQL WHERE clause and the SQL ORDER BY clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <param name="orderBy">A SQL ORDER BY clause used to order the records. This should NOT start with the "ORDER BY" keywords.</param>
	''' <returns>A DataTabled filled with records from the database.</returns>
	''' <remarks>
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As System.Data.DataTable
		Return CorrectiveActionsView.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
	End Function

	''' <summary>
	''' Causes a DataTable of records corresponding to the SQL WHERE clause and the SQL ORDER BY clause to be returned from the database.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <param name="orderBy">A SQL ORDER BY clause used to order the records. This should NOT start with the "ORDER BY" keywords.</param>
	''' <param name="pageIndex">The page index, used to generate pages of records. This parameter indicates the "page" of records to retrieve.</param>
	''' <param name="pageSize">The page size, used to generate pages of records. This parameter indicates the maximum number of records in a "page" of records.</param>
	''' <returns>A DataTabled filled with records from the database.</returns>
	''' <remarks>
	''' This methods causes an immediate round trip to the database.
	''' </remarks>

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
		' The page arguments pass straight through to GetRecords, so the table holds one page of
		' records.
		Return CorrectiveActionsView.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
	End Function

	''' <summary>
	''' Causes all records that match the give where clause be deleted from the database.
	''' </summary>
	''' <param name="where">A SQL where clause used to filter the records to be deleted.</param>
	''' <remarks>
	''' To preview the records that will be deleted, call <see cref="GetRecords(String)"/> using the same filter.
	''' </remarks>

    Public Shared Sub DeleteRecords(ByVal where As String)
		' Unlike the other methods, a blank where does not mean "no filter" here. Nothing, empty
		' or whitespace-only input returns without deleting anything, so a blank filter never
		' reaches DeleteRecordList.
		If where Is Nothing OrElse where.Trim = "" Then
			Return
		End If

		' Only reached with non-blank text, so qfilter is never Nothing here.
		Dim qfilter As BaseClasses.Data.SqlFilter = New BaseClasses.Data.SqlFilter(where)

		CorrectiveActionsView.Instance.DeleteRecordList(qfilter)
	End Sub

	''' <summary>
	''' Export records matching a where clause as XML.
	''' </summary>
	''' <param name="where">A SQL WHERE clause used to filter records. This should NOT start with the "WHERE" keyword.</param>
	''' <returns>An XML string containing the record data.</returns>
    Public Shared Function [Export](ByVal where As String) As String
        Dim qfilter As BaseClasses.Data.SqlFilter = Nothing
        If (where IsNot Nothing AndAlso where.Trim <> "") Then
            qfilter = New BaseClasses.Data.SqlFilter(where)
        End If

        ' A blank where passes Nothing, the same as in GetRecords. All matching data comes back as
        ' one string.
        Return CorrectiveActionsView.Instance.ExportRecordData(qfilter)
    End Function

#End Region

End Class

#End Region

End Namespace
