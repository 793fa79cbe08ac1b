' Stand-in for the outside runtime library BaseClasses: the SQL adapters. The program names SQL Server; this stand-in
' runs the same queries on SQLite (Mono.Data.Sqlite) through the connection string the configuration names.
Imports System.Configuration
Imports System.Globalization
Imports Mono.Data.Sqlite
Imports BaseClasses.Data

Namespace BaseClasses.Data.SqlProvider

    Public Class SqlBuilder
    End Class

    Public Class MicrosoftDynamicSQLAdapter
        Implements IRelationalDataAdapter

        Private _connectionName As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            _connectionName = connectionName
        End Sub

        Public Property ConnectionName() As String
            Get
                Return _connectionName
            End Get
            Set(ByVal value As String)
                _connectionName = value
            End Set
        End Property

        Public ReadOnly Property AdapterMetaData() As Object Implements IRelationalDataAdapter.AdapterMetaData
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>Opens the configured database; |DataDirectory| is the site's App_Data unless the domain sets another.</summary>
        Friend Function Open() As SqliteConnection
            Dim cs As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(ConnectionName)
            If cs Is Nothing Then Throw New ConfigurationErrorsException("No connection string named '" & ConnectionName & "' is configured.")
            Dim dataDir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If dataDir Is Nothing Then dataDir = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data")
            Dim con As New SqliteConnection(cs.ConnectionString.Replace("|DataDirectory|", dataDir))
            con.Open()
            Return con
        End Function

        Private Shared Function Q(ByVal name As String) As String
            Return "[" & name & "]"
        End Function

        ''' <summary>The FROM clause: the table under its alias, or for a query each table that its columns name.</summary>
        Private Shared Function FromClause(ByVal table As BaseTable, ByRef joinSql As String, ByVal params As List(Of Object)) As String
            Dim td As TableDefinition = table.TableDefinition
            Dim vt As VirtualTable = TryCast(table, VirtualTable)
            If vt Is Nothing Then Return Q(td.TableName) & " AS " & Q(td.TableAliasName)
            Dim mainName As String = td.TableName
            Dim mainAlias As String = td.TableAliasName
            If td.VirtualFromClauseTable IsNot Nothing Then mainName = td.VirtualFromClauseTable.TableName
            If td.VirtualFromClauseTableAlias IsNot Nothing Then mainAlias = td.VirtualFromClauseTableAlias
            Dim parts As New List(Of String)
            parts.Add(Q(mainName) & " AS " & Q(mainAlias))
            Dim seen As New List(Of String)
            seen.Add(mainAlias.ToLowerInvariant())
            For Each c As BaseColumn In td.ColumnList
                If Not seen.Contains(c.TableAlias.ToLowerInvariant()) Then
                    seen.Add(c.TableAlias.ToLowerInvariant())
                    parts.Add(Q(c.TableAlias) & " AS " & Q(c.TableAlias))
                End If
            Next
            If vt.InnerFilter IsNot Nothing Then joinSql = vt.InnerFilter.GetSql(params)
            Return String.Join(", ", parts.ToArray())
        End Function

        Private Shared Function WhereClause(ByVal table As BaseTable, ByVal filter As BaseFilter, ByVal params As List(Of Object), ByRef from As String) As String
            Dim joinSql As String = ""
            from = FromClause(table, joinSql, params)
            Dim conds As New List(Of String)
            If joinSql <> "" Then conds.Add("(" & joinSql & ")")
            If filter IsNot Nothing Then
                Dim s As String = filter.GetSql(params)
                If s IsNot Nothing AndAlso s.Trim() <> "" Then conds.Add("(" & s & ")")
            End If
            If conds.Count = 0 Then Return ""
            Return " WHERE " & String.Join(" AND ", conds.ToArray())
        End Function

        Private Function Command(ByVal con As SqliteConnection, ByVal sql As String, ByVal params As List(Of Object)) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, con)
            For i As Integer = 0 To params.Count - 1
                Dim v As Object = params(i)
                ' SQLite has no date or boolean type, so this stub sends a DateTime as invariant
                ' text in yyyy-MM-dd HH:mm:ss form and a Boolean as 1 or 0. SQL Server, which the
                ' program names, has datetime and bit types for such values.
                If TypeOf v Is DateTime Then v = CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                If TypeOf v Is Boolean Then v = If(CBool(v), 1, 0)
                cmd.Parameters.AddWithValue("@p" & i, If(v Is Nothing, DBNull.Value, v))
            Next
            Return cmd
        End Function

        Friend Function SelectRows(ByVal table As BaseTable, ByVal filter As BaseFilter, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As List(Of Object())
            Dim params As New List(Of Object)
            Dim cols As New List(Of String)
            For Each c As BaseColumn In table.TableDefinition.ColumnList
                cols.Add(Q(c.TableAlias) & "." & Q(c.Name))
            Next
            Dim from As String = Nothing
            Dim where As String = WhereClause(table, filter, params, from)
            Dim sql As String = "SELECT " & String.Join(", ", cols.ToArray()) & " FROM " & from & where
            If orderBy IsNot Nothing AndAlso orderBy.Items.Count > 0 Then
                Dim ob As New List(Of String)
                For Each item As KeyValuePair(Of BaseColumn, Boolean) In orderBy.Items
                    ob.Add(Q(item.Key.TableAlias) & "." & Q(item.Key.Name) & If(item.Value, " ASC", " DESC"))
                Next
                sql &= " ORDER BY " & String.Join(", ", ob.ToArray())
            End If
            If pageSize > 0 AndAlso pageSize < BaseTable.MAX_BATCH_SIZE Then
                ' LIMIT and OFFSET are SQLite syntax, which SQL Server does not accept. With page
                ' size 10 and page index 2, the offset is (2 - 0) * 10 = 20, so rows 21 to 30 come
                ' back. A page size of 0 or MAX_BATCH_SIZE adds no clause and returns every row.
                sql &= " LIMIT " & pageSize & " OFFSET " & (CLng(Math.Max(0, pageIndex - BaseTable.MIN_PAGE_NUMBER)) * pageSize)
            End If
            Dim rows As New List(Of Object())
            Using use As New Lease(Me), cmd As SqliteCommand = Command(use.Con, sql, params), r As SqliteDataReader = cmd.ExecuteReader()
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    For i As Integer = 0 To r.FieldCount - 1
                        row(i) = If(r.IsDBNull(i), Nothing, RawValue(r, i))
                    Next
                    rows.Add(row)
                End While
            End Using
            Return rows
        End Function

        ''' <summary>Reads a value as stored, without the provider's own conversion of declared types (it reads a REAL
        ''' column as a Single, which loses digits).</summary>
        Private Shared Function RawValue(ByVal r As SqliteDataReader, ByVal i As Integer) As Object
            Try
                If r.GetFieldType(i) Is GetType(Single) Then Return r.GetDouble(i)
                Return r.GetValue(i)
            Catch ex As FormatException
                Return r.GetString(i)
            End Try
        End Function

        Friend Function CountRows(ByVal table As BaseTable, ByVal filter As BaseFilter) As Long
            Dim params As New List(Of Object)
            Dim from As String = Nothing
            Dim where As String = WhereClause(table, filter, params, from)
            Using use As New Lease(Me), cmd As SqliteCommand = Command(use.Con, "SELECT COUNT(*) FROM " & from & where, params)
                Return Convert.ToInt64(cmd.ExecuteScalar())
            End Using
        End Function

        Friend Sub DeleteRows(ByVal table As BaseTable, ByVal filter As BaseFilter)
            Dim params As New List(Of Object)
            Dim td As TableDefinition = table.TableDefinition
            Dim where As String = ""
            If filter IsNot Nothing Then
                Dim s As String = filter.GetSql(params)
                If s IsNot Nothing AndAlso s.Trim() <> "" Then where = " WHERE " & s
            End If
            ' The alias is kept so that given SQL naming alias.column still applies.
            Dim sql As String = "DELETE FROM " & Q(td.TableName) & " WHERE rowid IN (SELECT " & Q(td.TableAliasName) & ".rowid FROM " & Q(td.TableName) & " AS " & Q(td.TableAliasName) & where & ")"
            Using use As New Lease(Me), cmd As SqliteCommand = Command(use.Con, sql, params)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Friend Sub InsertRow(ByVal rec As BaseRecord)
            Dim td As TableDefinition = rec.Table.TableDefinition
            Dim names As New List(Of String), marks As New List(Of String), params As New List(Of Object)
            Dim identity As BaseColumn = Nothing
            For Each c As BaseColumn In td.ColumnList
                If c.IsIdentity Then
                    identity = c
                    Continue For
                End If
                names.Add(Q(c.Name))
                marks.Add("@p" & params.Count)
                params.Add(rec.Values(c.Index))
            Next
            Dim sql As String = "INSERT INTO " & Q(td.TableName) & " (" & String.Join(", ", names.ToArray()) & ") VALUES (" & String.Join(", ", marks.ToArray()) & ")"
            Using use As New Lease(Me)
                Using cmd As SqliteCommand = Command(use.Con, sql, params)
                    cmd.ExecuteNonQuery()
                End Using
                If identity IsNot Nothing Then
                    ' last_insert_rowid is SQLite's function for the last inserted row id. It has
                    ' to run on the same connection as the INSERT, which is why both commands
                    ' share one Lease.
                    Using cmd As New SqliteCommand("SELECT last_insert_rowid()", use.Con)
                        rec.Values(identity.Index) = Convert.ToInt64(cmd.ExecuteScalar())
                    End Using
                End If
            End Using
        End Sub

        Friend Sub UpdateRow(ByVal rec As BaseRecord)
            Dim td As TableDefinition = rec.Table.TableDefinition
            Dim sets As New List(Of String), params As New List(Of Object)
            For Each c As BaseColumn In td.ColumnList
                If c.IsIdentity Then Continue For
                sets.Add(Q(c.Name) & " = @p" & params.Count)
                params.Add(rec.Values(c.Index))
            Next
            Dim conds As New List(Of String)
            Dim keys As List(Of BaseColumn) = td.KeyColumns
            For i As Integer = 0 To keys.Count - 1
                conds.Add(BaseFilter.Compare(Q(keys(i).Name), BaseFilter.ComparisonOperator.EqualsTo, rec.OriginalKey(i), params))
            Next
            If conds.Count = 0 Then Throw New InvalidOperationException("A record of " & td.TableName & " has no key and cannot be updated.")
            Dim sql As String = "UPDATE " & Q(td.TableName) & " SET " & String.Join(", ", sets.ToArray()) & " WHERE " & String.Join(" AND ", conds.ToArray())
            Using use As New Lease(Me), cmd As SqliteCommand = Command(use.Con, sql, params)
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class

    ''' <summary>One transaction on one connection for every statement run while it is open, so that a save stores all
    ''' of its rows or none. Disposed without Commit, it rolls back.</summary>
    Friend NotInheritable Class SaveTransaction
        Implements IDisposable

        <ThreadStatic()> Private Shared _current As SaveTransaction
        Private _con As SqliteConnection
        Private _tx As SqliteTransaction

        Friend Sub New()
            _current = Me
        End Sub

        ''' <summary>The open transaction's connection, begun by its first statement; Nothing outside a transaction.</summary>
        Friend Shared Function Connection(ByVal adapter As MicrosoftDynamicSQLAdapter) As SqliteConnection
            Dim t As SaveTransaction = _current
            If t Is Nothing Then Return Nothing
            If t._con Is Nothing Then
                t._con = adapter.Open()
                t._tx = t._con.BeginTransaction()
            End If
            Return t._con
        End Function

        Friend Sub Commit()
            If _tx IsNot Nothing Then _tx.Commit()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _current = Nothing
            If _con IsNot Nothing Then _con.Dispose()
        End Sub
    End Class

    ''' <summary>A statement's connection: the open save transaction's, else its own, closed after the statement.</summary>
    Friend NotInheritable Class Lease
        Implements IDisposable

        Friend ReadOnly Con As SqliteConnection
        Private ReadOnly _own As Boolean

        Friend Sub New(ByVal adapter As MicrosoftDynamicSQLAdapter)
            Con = SaveTransaction.Connection(adapter)
            _own = Con Is Nothing
            If _own Then Con = adapter.Open()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _own Then Con.Dispose()
        End Sub
    End Class

    Public Class DynamicSQLServerAdapter
        Inherits MicrosoftDynamicSQLAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub
    End Class

End Namespace
