' Exposes the document table's column metadata and typed data access on top of the PrimaryKeyTable
' framework. Construction runs Initialize, which builds the TableDefinition from the XML string of
' DocumentDefinition. It then sets the connection, the record type and the DocumentSqlTable
' adapter, and copies the adapter metadata back into the definition. Instance properties return
' the 25 columns by fixed position in ColumnList, while every shared name property and shared
' query helper goes through the DocumentTable.Instance singleton. The shared helpers turn a raw
' where string into an SqlFilter, or Nothing when blank, call the singleton's list, count, delete
' or export routine, and cast the results to DocumentRecord.
Option Strict On
Option Explicit On


Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data.OrderByItem.OrderDir
Imports GalveTor.Business
Imports GalveTor.Data

Namespace Business
  

''' <summary>
''' Marked serializable; the concrete DocumentTable derives from it and supplies the Instance that
''' the shared members below use.
''' </summary>
<Serializable()> _
Public Class BaseDocumentTable
        Inherits PrimaryKeyTable
	
    ' Variable containing table definition
    Private ReadOnly TableDefinitionString As String = DocumentDefinition.GetXMLString()

    ' constructor
    Protected Sub New()
        ' Runs after the TableDefinitionString field initializer, so the XML definition is already
        ' set when Initialize parses it.
        Initialize()
    End Sub

    ''' <summary>
    ''' Overridable, so a derived table can change setup; the steps below depend on order, because
    ''' each uses state set by an earlier one.
    ''' </summary>
    Protected Overridable Sub Initialize()
        ' Instantiate the XmlTableDefinition
        Dim tableDef As New XmlTableDefinition(TableDefinitionString)
		
        ' Instantiate this RelationalDbDataTable's TableDefinition
        Me.TableDefinition = New TableDefinition()
        ' CreateQualifiedName yields the text "GalveTor.Business.DocumentTable, App_Code", which
        ' names the concrete table type in the App_Code assembly rather than this base class.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.DocumentTable")
		
        ' Fills the newly created TableDefinition from the parsed XML; the positional ColumnList
        ' lookups further down depend on the column order this produces.
        tableDef.InitializeTableDefinition(Me.TableDefinition)
        ' Initialize ConnectionName
        Me.ConnectionName = tableDef.GetConnectionName()


        ' Names DocumentRecord as the record type, which matches the DocumentRecord casts in
        ' GetRecord and GetRecords.
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.DocumentRecord")


        ' Matches the App_Code assembly name used in the qualified class names above.
        Me.ApplicationName = "App_Code"

        ' The adapter is created after ConnectionName has been read, so its own ConnectionName can
        ' be copied from the table's on the next line.
        Me.DataAdapter = New GalveTor.Data.DocumentSqlTable
        ' The cast reaches the DocumentSqlTable-specific ConnectionName through the base-typed
        ' DataAdapter property, which Option Strict requires.
        CType(Me.DataAdapter, GalveTor.Data.DocumentSqlTable).ConnectionName = Me.ConnectionName

        ' initialize metadata
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub
	
    ''' <summary>Get column Document_No from DocumentNoColumn</summary>
    Public ReadOnly Property DocumentNoColumn() As StringColumn
        Get
            ' Columns are read by position, from index 0 here through 24 for ExpiredColumn. If the
            ' XML definition reorders columns or changes a column's type, CType throws
            ' InvalidCastException or the property returns the wrong column.
            Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property DocumentNoName() As String
        Get
            ' Shared, so there is no Me; it reads UniqueName from the DocumentTable.Instance
            ' singleton's definition at the same index 0 as DocumentNoColumn. Every Name property
            ' below follows the same pattern.
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    ''' <summary>Get column Document_Title from DocumentTitleColumn</summary>
    Public ReadOnly Property DocumentTitleColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property DocumentTitleName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    ''' <summary>Get column CategoryID from CategoryIDColumn</summary>
    Public ReadOnly Property CategoryIDColumn() As NumberColumn
        Get
            ' Index 2 is the only NumberColumn. Indices 7 and 8 are DateColumn, 13 and 15 are
            ' ClobColumn, 16 to 24 are BooleanColumn, and the rest are StringColumn.
            Return CType(Me.TableDefinition.ColumnList(2), NumberColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property CategoryIDName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

    ''' <summary>Get column Document_Type from DocumentTypeColumn</summary>
    Public ReadOnly Property DocumentTypeColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property DocumentTypeName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

    ''' <summary>Get column Project_Number from ProjectNumberColumn</summary>
    Public ReadOnly Property ProjectNumberColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property ProjectNumberName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(4).UniqueName
        End Get
    End Property

    ''' <summary>Get column Code1 from Code1Column</summary>
    Public ReadOnly Property Code1Column() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property Code1Name() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(5).UniqueName
        End Get
    End Property

    ''' <summary>Get column Code2 from Code2Column</summary>
    Public ReadOnly Property Code2Column() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property Code2Name() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(6).UniqueName
        End Get
    End Property

    ''' <summary>Get column Release_Date from ReleaseDateColumn</summary>
    Public ReadOnly Property ReleaseDateColumn() As DateColumn
        Get
            ' First of the two DateColumn positions (7 and 8); the others around them are text or
            ' flag columns.
            Return CType(Me.TableDefinition.ColumnList(7), DateColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property ReleaseDateName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(7).UniqueName
        End Get
    End Property

    ''' <summary>Get column Last_Update from LastUpdateColumn</summary>
    Public ReadOnly Property LastUpdateColumn() As DateColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(8), DateColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property LastUpdateName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(8).UniqueName
        End Get
    End Property

    ''' <summary>Get column Frequency from FrequencyColumn</summary>
    Public ReadOnly Property FrequencyColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(9), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property FrequencyName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(9).UniqueName
        End Get
    End Property

    ''' <summary>Get column Retain from RetainColumn</summary>
    Public ReadOnly Property RetainColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(10), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property RetainName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(10).UniqueName
        End Get
    End Property

    ''' <summary>Get column Author_Name from AuthorNameColumn</summary>
    Public ReadOnly Property AuthorNameColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(11), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property AuthorNameName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(11).UniqueName
        End Get
    End Property

    ''' <summary>Get column Department_No from DepartmentNoColumn</summary>
    Public ReadOnly Property DepartmentNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(12), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property DepartmentNoName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(12).UniqueName
        End Get
    End Property

    ''' <summary>Get column Document_Note from DocumentNoteColumn</summary>
    Public ReadOnly Property DocumentNoteColumn() As ClobColumn
        Get
            ' Index 13 is a ClobColumn rather than a StringColumn, so casting it to StringColumn
            ' elsewhere would throw.
            Return CType(Me.TableDefinition.ColumnList(13), ClobColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property DocumentNoteName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(13).UniqueName
        End Get
    End Property

    ''' <summary>Get column Search_Keywords from SearchKeywordsColumn</summary>
    Public ReadOnly Property SearchKeywordsColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(14), StringColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property SearchKeywordsName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(14).UniqueName
        End Get
    End Property

    ''' <summary>Get column Copy_Locations from CopyLocationsColumn</summary>
    Public ReadOnly Property CopyLocationsColumn() As ClobColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(15), ClobColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property CopyLocationsName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(15).UniqueName
        End Get
    End Property

    ''' <summary>Get column Draft from DraftColumn</summary>
    Public ReadOnly Property DraftColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(16), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property DraftName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(16).UniqueName
        End Get
    End Property

    ''' <summary>Get column Link from LinkColumn</summary>
    Public ReadOnly Property LinkColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(17), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property LinkName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(17).UniqueName
        End Get
    End Property

    ''' <summary>Get column Scanned from ScannedColumn</summary>
    Public ReadOnly Property ScannedColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(18), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property ScannedName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(18).UniqueName
        End Get
    End Property

    ''' <summary>Get column Report from ReportColumn</summary>
    Public ReadOnly Property ReportColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(19), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property ReportName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(19).UniqueName
        End Get
    End Property

    ''' <summary>Get column Diagram from DiagramColumn</summary>
    Public ReadOnly Property DiagramColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(20), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property DiagramName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(20).UniqueName
        End Get
    End Property

    ''' <summary>Get column Folder from FolderColumn</summary>
    Public ReadOnly Property FolderColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(21), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property FolderName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(21).UniqueName
        End Get
    End Property

    ''' <summary>Get column Web from WebColumn</summary>
    Public ReadOnly Property WebColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(22), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property WebName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(22).UniqueName
        End Get
    End Property

    ''' <summary>Get column Project from ProjectColumn</summary>
    Public ReadOnly Property ProjectColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(23), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property ProjectName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(23).UniqueName
        End Get
    End Property

    ''' <summary>Get column Expired from ExpiredColumn</summary>
    Public ReadOnly Property ExpiredColumn() As BooleanColumn
        Get
            ' Index 24 is the highest position used, so the table definition must supply at least
            ' 25 columns for every accessor to work.
            Return CType(Me.TableDefinition.ColumnList(24), BooleanColumn)
        End Get
    End Property

    ''' <summary>Get column name as string</summary>
    Public Shared ReadOnly Property ExpiredName() As String
        Get
            Return GalveTor.Business.DocumentTable.Instance.TableDefinition.ColumnList(24).UniqueName
        End Get
    End Property


    ''' <summary>
    ''' Gets a record from the datasource as DocumentRecord
    ''' </summary>
    Public Shadows Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As DocumentRecord
        ' Shadows hides every inherited GetRecord overload by name. bMutable passes straight to
        ' GetRecordData, and only the result type changes, through a cast that throws if the
        ' record is not a DocumentRecord.
        Return CType(MyBase.GetRecordData(id, bMutable), DocumentRecord)
    End Function
    ''' <summary>
    ''' Same as the String overload, but takes an already built KeyValue, such as the one NewRecord
    ''' returns.
    ''' </summary>
    Public Shadows Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As DocumentRecord
        Return CType(MyBase.GetRecordData(id, bMutable), DocumentRecord)
    End Function
          

    ''' <summary>
    ''' Creates and persists a new DocumentRecord and returns its key
    ''' </summary>
    Public Function NewRecord(ByVal DocumentNoValue As String, ByVal DocumentTitleValue As String, ByVal CategoryIDValue As String, ByVal DocumentTypeValue As String, ByVal ProjectNumberValue As String, ByVal Code1Value As String, ByVal Code2Value As String, ByVal ReleaseDateValue As String, ByVal LastUpdateValue As String, ByVal FrequencyValue As String, ByVal RetainValue As String, ByVal AuthorNameValue As String, ByVal DepartmentNoValue As String, ByVal DocumentNoteValue As String, ByVal SearchKeywordsValue As String, ByVal CopyLocationsValue As String, ByVal DraftValue As String, ByVal LinkValue As String, ByVal ScannedValue As String, ByVal ReportValue As String, ByVal DiagramValue As String, ByVal FolderValue As String, ByVal WebValue As String, ByVal ProjectValue As String, ByVal ExpiredValue As String) As KeyValue
        ' CreateRecord gives a new record bound to this table; Create at the end of this method is
        ' the persisting step.
        Dim newRec As IPrimaryKeyRecord = Me.CreateRecord()

        ' set the values
        newRec.SetString(DocumentNoValue, DocumentNoColumn)

        newRec.SetString(DocumentTitleValue, DocumentTitleColumn)

        ' Every argument arrives as text, including numbers, dates and flags. SetString receives
        ' the target column, so turning CategoryIDValue into a value for the NumberColumn is left
        ' to SetString.
        newRec.SetString(CategoryIDValue, CategoryIDColumn)

        newRec.SetString(DocumentTypeValue, DocumentTypeColumn)

        newRec.SetString(ProjectNumberValue, ProjectNumberColumn)

        newRec.SetString(Code1Value, Code1Column)

        newRec.SetString(Code2Value, Code2Column)

        newRec.SetString(ReleaseDateValue, ReleaseDateColumn)

        newRec.SetString(LastUpdateValue, LastUpdateColumn)

        newRec.SetString(FrequencyValue, FrequencyColumn)

        newRec.SetString(RetainValue, RetainColumn)

        newRec.SetString(AuthorNameValue, AuthorNameColumn)

        newRec.SetString(DepartmentNoValue, DepartmentNoColumn)

        newRec.SetString(DocumentNoteValue, DocumentNoteColumn)

        newRec.SetString(SearchKeywordsValue, SearchKeywordsColumn)

        newRec.SetString(CopyLocationsValue, CopyLocationsColumn)

        ' The flag columns from Draft to Expired are also set from strings, in the same column
        ' order as the accessors above.
        newRec.SetString(DraftValue, DraftColumn)

        newRec.SetString(LinkValue, LinkColumn)

        newRec.SetString(ScannedValue, ScannedColumn)

        newRec.SetString(ReportValue, ReportColumn)

        newRec.SetString(DiagramValue, DiagramColumn)

        newRec.SetString(FolderValue, FolderColumn)

        newRec.SetString(WebValue, WebColumn)

        newRec.SetString(ProjectValue, ProjectColumn)

        newRec.SetString(ExpiredValue, ExpiredColumn)

        ' Persists the record after all 25 values have been assigned above.
        newRec.Create()
        ' Returns the key of the record just created, which the KeyValue overload of GetRecord
        ' accepts.
        Return newRec.GetID()
    End Function

    '  
    ' Convenience method which returns a typed DocumentRecord array instead of an ArrayList
    '
    Public Shared Shadows Function GetRecords(ByVal where As String) As DocumentRecord()
        ' Requests page MIN_PAGE_NUMBER with MAX_BATCH_SIZE rows and no ordering, by delegating to
        ' the four-argument overload.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    ' 
    ' Convenience method which returns a typed DocumentRecord array instead of an ArrayList
    ' 
    Public Shared Shadows Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DocumentRecord()
         ' Same first page and batch size as the one-argument form, but with the caller's sort
         ' order.
         Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    '  
    ' Convenience method which returns a typed DocumentRecord array instead of an ArrayList
    '
    Public Shared Shadows Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DocumentRecord()
        ' Create the filter for the where clause.
        Dim filter As SqlFilter = Nothing
        ' A where that is Nothing, empty or only whitespace, for example "   " which trims to "",
        ' leaves filter as Nothing. Only a non-blank clause becomes an SqlFilter, and the same
        ' check recurs in GetRecordCount and Export.
        If Not where Is Nothing AndAlso where.Trim <> "" Then
            filter = New SqlFilter(where)
        End If

        ' Runs on the singleton, since this method is shared, and gets back an untyped ArrayList.
        Dim recordList As ArrayList = GalveTor.Business.DocumentTable.Instance.GetRecordList(filter, orderBy, pageIndex, pageSize)
        ' ToArray with a type builds a DocumentRecord array and throws InvalidCastException if any
        ' element is not a DocumentRecord.
        Return CType(recordList.ToArray(GetType(GalveTor.Business.DocumentRecord)), DocumentRecord())
    End Function
    '  
    ' Returns the number of records matching the where clause
    '
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        ' Create the filter for the where clause.
        Dim filter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim <> "" Then
            filter = New SqlFilter(where)
        End If

        ' Uses the same blank-to-Nothing filter rule as GetRecords and passes Nothing as the
        ' second argument, so no ordering is supplied for the count.
        Return GalveTor.Business.DocumentTable.Instance.GetRecordListCount(filter, Nothing)
    End Function
    '  
    ' Convenience method which returns a DocumentRecord instead of an ArrayList
    '
    Public Shared Shadows Function GetRecord(ByVal where As String) As DocumentRecord
    Dim collection As DocumentRecord()

        ' Asks for only MIN_BATCH_SIZE rows on the first page, because just the first match is
        ' returned.
        collection = GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        ' No match yields Nothing rather than an exception. When several records match, only the
        ' first returned is kept; the orderBy overload controls which one that is.
        If collection.Length = 0 Then
            Return Nothing
        End If
        Return collection(0)
    End Function
    ' 
    ' Convenience method which returns DocumentRecord instead of an ArrayList
    ' 
    Public Shared Shadows Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DocumentRecord
        Dim collection As DocumentRecord()

        ' Same as the one-argument form, except that orderBy decides which matching record comes
        ' first.
        collection = GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        If collection.Length = 0 Then
            Return Nothing
        End If
        Return collection(0)
    End Function
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        ' Loads records through GetRecords, so at most one MAX_BATCH_SIZE page, and then has the
        ' singleton convert them into a DataTable.
        Return GalveTor.Business.DocumentTable.Instance.CreateDataTable(GetRecords(where), Nothing)
    End Function
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
        Return GalveTor.Business.DocumentTable.Instance.CreateDataTable(GetRecords(where, orderBy), Nothing)
    End Function
    ''' <summary>
    ''' Paged form: pageIndex and pageSize pass through GetRecords unchanged, so callers can page
    ''' the DataTable output.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return GalveTor.Business.DocumentTable.Instance.CreateDataTable(GetRecords(where, orderBy, pageIndex, pageSize), Nothing)
    End Function
    Public Shared Sub DeleteRecords(ByVal where As String)
          ' Unlike the other helpers, a blank where returns at once instead of becoming a Nothing
          ' filter, so DeleteRecords("") or DeleteRecords(Nothing) deletes no rows.
          If where Is Nothing OrElse where.Trim = "" Then
            Return
          End If
          Dim filter As New SqlFilter(where)
				
          ' Hands the non-blank filter to the singleton's DeleteRecordList.
          GalveTor.Business.DocumentTable.Instance.DeleteRecordList(filter)
    End Sub

    Public Overloads Shared Function Export(ByVal where As String) As String
        ' Create the filter for the where clause.
        Dim filter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim <> "" Then
            filter = New SqlFilter(where)
        End If
        
        ' Keeps the blank-to-Nothing rule, so unlike DeleteRecords, a blank where still reaches
        ' ExportRecordData, with a Nothing filter.
        Return GalveTor.Business.DocumentTable.Instance.ExportRecordData(filter)
    End Function
        
End Class
End Namespace
