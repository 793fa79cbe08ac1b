Option Strict On
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlClient
Imports System.Reflection

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Business

    '/ <summary>
    '/ BaseApplicantQualificationTable provides a strongly-typed set of methods to access the underlying database table.
    '/ Each instance of this class has the capability to load any number of the records from this table at once (up to the maximum array
    '/ size allowed).
    '/ </summary>
    <Serializable()> _
    Public Class BaseApplicantQualificationTable
        Inherits BaseClasses.Data.PrimaryKeyTable

        ''' <summary>
        ''' Initialize runs inside the constructor, so the definition, connection and adapter are
        ''' all set before any record call. A subclass that overrides Initialize must do this same
        ''' setup.
        ''' </summary>
        Protected Sub New()
            MyBase.New
            Me.Initialize
        End Sub

        ''' <summary>
        ''' VB runs this field initializer after MyBase.New and before the rest of the constructor
        ''' body, so the XML string is already set when Initialize parses it.
        ''' </summary>
        Private Readonly TableDefinitionString As String = ApplicantQualificationDefinition.GetXMLString

        '/ <summary>
        '/ The initialization function.
        '/ </summary>
        Protected Overridable Sub Initialize()
            ' Create the Connection 
            Dim xmlDef As XmlTableDefinition = New XmlTableDefinition(Me.TableDefinitionString)
            Me.TableDefinition = New TableDefinition
            ' TableClassName is set before InitializeTableDefinition fills the rest of the
            ' definition from the XML.
            Me.TableDefinition.TableClassName = [Assembly].CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantQualificationTable")
            xmlDef.InitializeTableDefinition(Me.TableDefinition)
            ' The connection name is read from the XML definition, and the adapter below is given
            ' this same name.
            Me.ConnectionName = xmlDef.GetConnectionName
            Me.RecordClassName = [Assembly].CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantQualificationRecord")

            Me.ApplicationName = "App_Code"

            ' The adapter is stored under the IRelationalDataAdapter interface. Its ConnectionName
            ' has to be set through the concrete SQL Server type on the next line.
            Me.DataAdapter = New ZenvoVo.Data.ApplicantQualificationSqlTable
            CType(Me.DataAdapter,  ZenvoVo.Data.ApplicantQualificationSqlTable).ConnectionName = Me.ConnectionName

            ' Assign the DataAdapter's metadata to the table definition
            Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
             
        End Sub

        #Region "Convenience Methods to get/set column definitions"

        '/ <summary>
        '/ This read-only property returns the information about the ID0 column.
        '/ </summary>
        Public ReadOnly Property ID0Column() As BaseClasses.Data.NumberColumn
            Get                
                    ' Each column property reads ColumnList by position. Positions 0 to 3 must
                    ' match the column order in the XML definition, and CType throws
                    ' InvalidCastException if the column at that position is of another type.
                    Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
                             
            End Get
        End Property

        '/ <summary>
        '/ This read-only property returns the name of the ID0 column.
        '/ </summary>
        Public Overloads Shared ReadOnly Property ID0Name() As String
            Get
                ' The shared name getters go through ApplicantQualificationTable.Instance, so
                ' calling one of them builds that instance if it does not exist yet.
                Return ApplicantQualificationTable.Instance.TableDefinition.ColumnList(0).UniqueName
            End Get
        End Property
 
        '/ <summary>
        '/ This read-only property returns the information about the QualificationCode column.
        '/ </summary>
        Public ReadOnly Property QualificationCodeColumn() As BaseClasses.Data.StringColumn
            Get                
                    Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.StringColumn)
                             
            End Get
        End Property

        '/ <summary>
        '/ This read-only property returns the name of the QualificationCode column.
        '/ </summary>
        Public Overloads Shared ReadOnly Property QualificationCodeName() As String
            Get
                Return ApplicantQualificationTable.Instance.TableDefinition.ColumnList(1).UniqueName
            End Get
        End Property
 
        '/ <summary>
        '/ This read-only property returns the information about the Degree column.
        '/ </summary>
        Public ReadOnly Property DegreeColumn() As BaseClasses.Data.NumberColumn
            Get                
                    Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.NumberColumn)
                             
            End Get
        End Property

        '/ <summary>
        '/ This read-only property returns the name of the Degree column.
        '/ </summary>
        Public Overloads Shared ReadOnly Property DegreeName() As String
            Get
                Return ApplicantQualificationTable.Instance.TableDefinition.ColumnList(2).UniqueName
            End Get
        End Property
 
        '/ <summary>
        '/ This read-only property returns the information about the Explanations column.
        '/ </summary>
        Public ReadOnly Property ExplanationsColumn() As BaseClasses.Data.ClobColumn
            Get                
                    Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.ClobColumn)
                             
            End Get
        End Property

        '/ <summary>
        '/ This read-only property returns the name of the Explanations column.
        '/ </summary>
        Public Overloads Shared ReadOnly Property ExplanationsName() As String
            Get
                Return ApplicantQualificationTable.Instance.TableDefinition.ColumnList(3).UniqueName
            End Get
        End Property

        #End Region
 
        #Region "Convenience Methods to get/set records"

        '/ <summary>
        '/ Convenience method which returns a strongly-typed IRecord instance corresponding to the unique
        '/ primary key <i>ID</i>.
        '/ </summary>
        Public Function GetRecord(  ByVal id As String , ByVal bMutable as Boolean) As ApplicantQualificationRecord
            ' The cast throws InvalidCastException if the base class returns a record object of
            ' another class.
            Return CType(Me.GetRecordData(id, bMutable), ApplicantQualificationRecord)
        End Function

        '/ <summary>
        '/ Convenience method which returns a strongly-typed IRecord instance corresponding to the unique
        '/ primary key <i>ID</i>.
        '/ </summary>
        Public Function GetRecord(  ByVal id As BaseClasses.Data.KeyValue , ByVal bMutable as Boolean) As ApplicantQualificationRecord
            Return CType(Me.GetRecordData(id, bMutable), ApplicantQualificationRecord)
        End Function

        '/ <summary>
        '/ Convenience method which adds a new record to this table in the database, initialized with the provided
        '/ values.  The new record is returned as a strongly-typed IRecord instance.
        '/ </summary>
        Public Function NewRecord(  ByVal ID0Value As String , ByVal QualificationCodeValue As String , ByVal DegreeValue As String , ByVal ExplanationsValue As String ) As BaseClasses.Data.KeyValue
           
            ' Every value is passed as a string and parsed by SetString for its column, including
            ' the numeric ID0 and Degree columns. Create writes the row before GetID returns its
            ' key.
            Dim rec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord,BaseClasses.IPrimaryKeyRecord)
            rec.SetString(ID0Value, Me.ID0Column) 
            rec.SetString(QualificationCodeValue, Me.QualificationCodeColumn) 
            rec.SetString(DegreeValue, Me.DegreeColumn) 
            rec.SetString(ExplanationsValue, Me.ExplanationsColumn) 
            rec.Create
            Return rec.GetID
        End Function

        '/ <summary>
        '/ Convenience method which returns a strongly-typed array of IRecord instance corresponding to the 
        '/ records in this table which match the provided 'Where' clause.
        '/ </summary>
        '/ <param name="where">The "where clause" to use in choosing which records to return. 
        '/          If 'where' is passed as null or an empty string, all records are returned.</param>
        '/ <returns>Returns a strongly-typed array of IRecord instances corresponding to the 
        '/          records in this table which match the provided 'Where' clause.</returns>
        Public Shared Function GetRecords(ByVal where As String) As ApplicantQualificationRecord()
            ' The defaults are the first page and MAX_BATCH_SIZE, so the result is limited to one
            ' maximum-size batch.
            Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        '/ <summary>
        '/ Convenience method which returns a strongly-typed array of IRecord instance corresponding to the 
        '/ records in this table which match the provided 'Where' clause.
        '/ </summary>
        '/ <param name="where">The "where clause" to use in choosing which records to return. 
        '/          If 'where' is passed as null or an empty string, all records are returned.</param>
        '/ <param name="orderBy">Provides the column and order in which to sort the records returned before
        '/          returning them.</param>
        '/ <returns>Returns a strongly-typed array of IRecord instances corresponding to the 
        '/          records in this table which match the provided 'Where' clause.</returns>
        Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ApplicantQualificationRecord()
            Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
        End Function

        '/ <summary>
        '/ Convenience method which returns a strongly-typed array of IRecord instance corresponding to the 
        '/ records in this table which match the provided 'Where' clause.
        '/ </summary>
        '/ <param name="where">The "where clause" to use in choosing which records to return. 
        '/          If 'where' is passed as null or an empty string, all records are returned.</param>
        '/ <param name="orderBy">Provides the column and order in which to sort the records returned before
        '/          returning them.</param>
        '/ <param name="pageIndex">The "page number" within the entire set of records which match the 'where' parameter
        '/          which you want returned.   The first page is identified by the value 
        '/          <seealso cref="BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER"/>.</param>
        '/ <param name="pageSize">Specifies the maximum number of records returned in an internal batch by the method.
        '/          Legal values for this parameter are between 'MIN_BATCH_SIZE' and 'MAX_BATCH_SIZE' 
        '/          (see <seealso cref="BaseClasses.Data.BaseTable.MIN_BATCH_SIZE" />). 
        '/          However, it is important to note that the number of records returned by this method is limited to 
        '/          the maximum array size allowed (see <seealso cref="BaseClasses.Data.BaseTable.MAX_BATCH_SIZE" />).
        '/          This parameter does not limit the maximum number of records returned by this method.
        '/          It only controls how many records are requested at once in the internal database query.</param>
        '/ <returns>Returns a strongly-typed array of IRecord instances corresponding to the 
        '/          records in this table which match the provided 'Where' clause.</returns>
        Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ApplicantQualificationRecord()
            Dim myWhereClause As BaseClasses.Data.SqlFilter
            myWhereClause = Nothing
            ' A null, empty or all-blank where clause means no filter, and every record is
            ' returned.
            If where IsNot Nothing AndAlso where.Trim <> "" then
                 myWhereClause = New BaseClasses.Data.SqlFilter(where)
            End If
            ' pageIndex and pageSize are handed to GetRecordList unchanged; nothing here checks
            ' their range.
            Dim recList As ArrayList = ApplicantQualificationTable.Instance.GetRecordList(myWhereClause, orderBy, pageIndex, pageSize)
            Return CType(recList.ToArray(Type.GetType("ZenvoVo.Business.ApplicantQualificationRecord")), ApplicantQualificationRecord())
        End Function

        '/ <summary>
        '/ Gets the count of records which match the given filter.
        '/ </summary>
        '/ <param name="where">The 'where clause' to be used in the query.
        '/ This is the 'where' clause as would be used in a SQL Select statement,
        '/ without the "Select * From tablename Where" portion of the clause.
        '/ passed in to an SQL "Select * From TableName Where <i>where portion</i>"
        '/ statement.</param>
        '/ <returns>Returns an integer value for the count.</returns>
        Public Shared Function GetRecordCount(ByVal where As String) as Long
            Dim myWhereClause As BaseClasses.Data.SqlFilter
            myWhereClause = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" then
                 myWhereClause = New BaseClasses.Data.SqlFilter(where)
            End If
            ' The count uses only the filter. Paging does not limit it.
            Return ApplicantQualificationTable.Instance.GetRecordListCount(myWhereClause, Nothing)
        End Function

        '/ <summary>
        '/ Returns a sinlge strongly-typed IRecord instance of the table matching the passed 'Where' expression.
        '/ </summary>
        Public Shared Function GetRecord(ByVal where As String) As ApplicantQualificationRecord
            Dim myOrderClause As SqlBuilderSortOrder
            ' Passing Nothing for the order leaves the order of returned records to the database.
            ' That decides which record is "first" below.
            myOrderClause = Nothing
            Return GetRecord(where, myOrderClause)
        End Function

        '/ <summary>
        '/ Returns a single strongly-typed IRecord instance of the table matching the passed 'Where' expression.
        '/ </summary>
        Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As ApplicantQualificationRecord
            Dim myWhereClause As BaseClasses.Data.SqlFilter
            myWhereClause = Nothing
            If where IsNot Nothing AndAlso where.Trim <> "" then
                 myWhereClause = New BaseClasses.Data.SqlFilter(where)
            End If
            ' Only the first record is used, so only the first page is fetched, at MIN_BATCH_SIZE.
            Dim recList As ArrayList = ApplicantQualificationTable.Instance.GetRecordList(myWhereClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
                 
            Dim rec As ApplicantQualificationRecord = Nothing
            ' When no record matches, Nothing is returned; no exception is thrown.
            if recList.Count > 0 then 
                rec = CType(recList(0), ApplicantQualificationRecord)
            end if
            Return rec
        End Function

        '/ <summary>
        '/ Returns a DataTable corresponding to the the passed 'Where' expression.  You can bind the results to a screen
        '/ by specifying the DataSource array of the grid to the table returned by this method.
        '/ </summary>
        '/ <param name="where">The where clause to use when retrieving records,</param>
        '/ <returns>Returns a DataTable with the requested records</returns>
        Public Shared Function GetDataTable(ByVal where As String) As DataTable
            Dim recs() As ApplicantQualificationRecord 
            recs = GetRecords(where)
            ' The DataTable holds only what GetRecords(where) returns, which is the first
            ' MAX_BATCH_SIZE batch.
            Return ApplicantQualificationTable.Instance.CreateDataTable(recs, Nothing)
        End Function

        '/ <summary>
        '/ Returns a DataTable corresponding to the the passed 'Where' expression.  You can bind the results to a screen
        '/ by specifying the DataSource array of the grid to the table returned by this method.
        '/ </summary>
        '/ <param name="where">The where clause to use when retrieving records,</param>
        '/ <param name="orderBy">Provides the column and order in which to sort the records returned before
        '/          returning them.</param>
        '/ <returns>Returns a DataTable with the requested records</returns>
        Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
            Dim recs() As ApplicantQualificationRecord 
            recs = GetRecords(where, orderBy)
            Return ApplicantQualificationTable.Instance.CreateDataTable(recs, Nothing)
        End Function

        '/ <summary>
        '/ Returns a DataTable corresponding to the the passed 'Where' expression.  You can bind the results to a screen
        '/ by specifying the DataSource array of the grid to the table returned by this method.
        '/ </summary>
        '/ <param name="where">The where clause to use when retrieving records,</param>
        '/ <param name="orderBy">Provides the column and order in which to sort the records returned before
        '/          returning them.</param>
        '/ <param name="pageIndex">The "page number" within the entire set of records which match the 'where' parameter
        '/          which you want returned.   The first page is identified by the value 
        '/          <seealso cref="BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER"/>.</param>
        '/ <param name="pageSize">Specifies the maximum number of records returned in an internal batch by the method.
        '/          Legal values for this parameter are between 'MIN_BATCH_SIZE' and 'MAX_BATCH_SIZE' 
        '/          (see <seealso cref="BaseClasses.Data.BaseTable.MIN_BATCH_SIZE" />). 
        '/          However, it is important to note that the number of records returned by this method is limited to 
        '/          the maximum array size allowed (see <seealso cref="BaseClasses.Data.BaseTable.MAX_BATCH_SIZE" />).
        '/          This parameter does not limit the maximum number of records returned by this method.
        '/          It only controls how many records are requested at once in the internal database query.</param>
        '/ <returns>Returns a DataTable with the requested records</returns>
        Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
            Dim recs() As ApplicantQualificationRecord 
            recs = GetRecords(where, orderBy, pageIndex, pageSize)
            Return ApplicantQualificationTable.Instance.CreateDataTable(recs, Nothing)
        End Function
        
        '/ <summary>
        '/ Deletes zero or more records from the table that match the passed filter.
        '/ </summary>
        '/ <param name="where">The"where clause" to use in choosing which records to delete. 
        '/          This is the 'where' clause as would be used in a SQL Select statement,
        '/          without the "Select * From tablename Where" portion of the clause.</param>
        '/ <remarks>If 'where' is passed as null or an empty string, no records will be deleted.</remarks>
        Public Shared Sub DeleteRecords(ByVal where As String)
            ' Unlike the read methods, a null or blank filter deletes nothing here, so an empty
            ' where clause can never remove every row.
            If where Is Nothing OrElse where.Trim = "" then
                Return
            End If
            Dim myWhereClause As BaseClasses.Data.SqlFilter = New BaseClasses.Data.SqlFilter(where)
            ApplicantQualificationTable.Instance.DeleteRecordList(myWhereClause)
        End Sub
        
        '/ <summary>
        '/ Exports the records from the table that match the passed filter. If no filter is passed, then all the records
        '/ from the table are exported.
        '/ </summary>
        '/ <param name="where">The"where clause" to use in choosing which records to be exported. 
        '/     This is the 'where' clause as would be used in a SQL Select statement,
        '/     without the "Select * From tablename Where" portion of the clause.</param>
        Public Shared Function Export(ByVal where As String) As String
            Dim myWhereClause As BaseClasses.Data.SqlFilter 
            myWhereClause = Nothing
            ' A null or blank filter exports all records.
            If where IsNot Nothing AndAlso where.Trim <> "" then
                 myWhereClause = New BaseClasses.Data.SqlFilter(where)
            End If
            Return ApplicantQualificationTable.Instance.ExportRecordData(myWhereClause)
        End Function

        #End Region

    End Class
    
End Namespace
