' Stand-in for the outside runtime library BaseClasses: tables and records on the configured database.
Imports System.Globalization
Imports BaseClasses.Data.SqlProvider

Namespace BaseClasses.Data

    Public Interface IRelationalDataAdapter
        ReadOnly Property AdapterMetaData() As Object
    End Interface

    <Serializable()> _
    Public Class BaseTable
        Implements ITable

        ''' <summary>The first page; page numbers count from zero.</summary>
        Public Const MIN_PAGE_NUMBER As Integer = 0
        Public Const MIN_BATCH_SIZE As Integer = 1
        ''' <summary>A page size of this or more means no paging.</summary>
        Public Const MAX_BATCH_SIZE As Integer = Integer.MaxValue

        Private _definition As TableDefinition
        Private _connectionName As String
        Private _recordClassName As String
        Private _applicationName As String
        <NonSerialized()> Private _adapter As IRelationalDataAdapter

        Public Sub New()
        End Sub

        Public Property TableDefinition() As TableDefinition Implements ITable.TableDefinition
            Get
                Return _definition
            End Get
            Set(ByVal value As TableDefinition)
                _definition = value
            End Set
        End Property

        Public Property ConnectionName() As String
            Get
                Return _connectionName
            End Get
            Set(ByVal value As String)
                _connectionName = value
            End Set
        End Property

        Public Property RecordClassName() As String
            Get
                Return _recordClassName
            End Get
            Set(ByVal value As String)
                _recordClassName = value
            End Set
        End Property

        Public Property ApplicationName() As String
            Get
                Return _applicationName
            End Get
            Set(ByVal value As String)
                _applicationName = value
            End Set
        End Property

        Public Property DataAdapter() As IRelationalDataAdapter
            Get
                Return _adapter
            End Get
            Set(ByVal value As IRelationalDataAdapter)
                _adapter = value
            End Set
        End Property

        Friend ReadOnly Property Sql() As MicrosoftDynamicSQLAdapter
            Get
                Dim a As MicrosoftDynamicSQLAdapter = TryCast(_adapter, MicrosoftDynamicSQLAdapter)
                If a Is Nothing Then a = New MicrosoftDynamicSQLAdapter(ConnectionName)
                If a.ConnectionName Is Nothing OrElse a.ConnectionName = "" Then a.ConnectionName = ConnectionName
                Return a
            End Get
        End Property

        Public Function GetRecordList(ByVal filter As BaseFilter, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ArrayList Implements ITable.GetRecordList
            Dim list As New ArrayList()
            For Each row As Object() In Sql.SelectRows(Me, filter, orderBy, pageIndex, pageSize)
                list.Add(MakeRecord(row))
            Next
            Return list
        End Function

        Public Function GetRecordList(ByVal filter As BaseFilter, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRows As Integer) As ArrayList Implements ITable.GetRecordList
            totalRows = CInt(GetRecordListCount(filter, orderBy))
            Return GetRecordList(filter, orderBy, pageIndex, pageSize)
        End Function

        Public Function GetRecordListCount(ByVal filter As BaseFilter, ByVal orderBy As SqlBuilderSortOrder) As Long
            Return Sql.CountRows(Me, filter)
        End Function

        Public Sub DeleteRecordList(ByVal filter As BaseFilter)
            Sql.DeleteRows(Me, filter)
        End Sub

        ''' <summary>Export records to CSV: a header line of column names, then one line per matching record.</summary>
        Public Function ExportRecordData(ByVal filter As BaseFilter) As String
            Return ExportRecordData(filter, Nothing)
        End Function

        Public Function ExportRecordData(ByVal filter As BaseFilter, ByVal orderBy As SqlBuilderSortOrder) As String
            Dim sb As New System.Text.StringBuilder()
            Dim names As New List(Of String)
            For Each c As BaseColumn In TableDefinition.ColumnList
                names.Add(CsvField(c.Name))
            Next
            sb.Append(String.Join(",", names.ToArray())).Append(vbCrLf)
            For Each rec As BaseRecord In GetRecordList(filter, orderBy, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
                Dim fields As New List(Of String)
                For Each c As BaseColumn In TableDefinition.ColumnList
                    fields.Add(CsvField(rec.GetValue(c).ToString()))
                Next
                sb.Append(String.Join(",", fields.ToArray())).Append(vbCrLf)
            Next
            Return sb.ToString()
        End Function

        Private Shared Function CsvField(ByVal s As String) As String
            If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return s
            Return """" & s.Replace("""", """""") & """"
        End Function

        ''' <summary>An untyped DataTable with one column per table column and one row per record.</summary>
        Public Function CreateDataTable(ByVal records As BaseRecord(), ByVal x As String) As System.Data.DataTable
            Dim dt As New System.Data.DataTable(TableDefinition.TableName)
            For Each c As BaseColumn In TableDefinition.ColumnList
                dt.Columns.Add(c.Name, GetType(Object))
            Next
            If records IsNot Nothing Then
                For Each rec As BaseRecord In records
                    Dim row As System.Data.DataRow = dt.NewRow()
                    For Each c As BaseColumn In TableDefinition.ColumnList
                        Dim v As Object = rec.GetValue(c).Value
                        row(c.Name) = If(v Is Nothing, DBNull.Value, v)
                    Next
                    dt.Rows.Add(row)
                Next
            End If
            Return dt
        End Function

        Friend Function MakeRecord(ByVal row As Object()) As BaseRecord
            Dim rec As BaseRecord = NewRecordObject()
            For i As Integer = 0 To row.Length - 1
                rec.Values(i) = ReadValue(TableDefinition.ColumnList(i), row(i))
            Next
            rec.IsNew = False
            rec.OriginalKey = rec.KeyValues()
            Return rec
        End Function

        Private Shared Function ReadValue(ByVal col As BaseColumn, ByVal v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            ' This stub reads from SQLite, which gives back dates as text and booleans as
            ' integers, so values are turned back into the column's type here. For example, 1 in a
            ' boolean column becomes True, and a number read for a whole-number column becomes an
            ' Int64.
            If TypeOf col Is DateColumn AndAlso Not TypeOf v Is DateTime Then Return col.Parse(Convert.ToString(v, CultureInfo.InvariantCulture))
            If TypeOf col Is BooleanColumn AndAlso Not TypeOf v Is Boolean Then Return Convert.ToDouble(v, CultureInfo.InvariantCulture) <> 0
            If TypeOf col Is NumberColumn Then
                If TypeOf v Is String Then Return col.Parse(CStr(v))
                If CType(col, NumberColumn).IsWhole Then Return Convert.ToInt64(v, CultureInfo.InvariantCulture)
                Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
            End If
            If TypeOf col Is ImageColumn Then Return v
            If TypeOf v Is Byte() Then Return System.Text.Encoding.UTF8.GetString(CType(v, Byte()))
            Return Convert.ToString(v, CultureInfo.InvariantCulture)
        End Function

        Friend Function NewRecordObject() As BaseRecord
            Dim t As Type = FindType(RecordClassName)
            If t Is Nothing Then Throw New TypeLoadException("Record class not found: " & RecordClassName)
            Dim rec As BaseRecord = CType(Activator.CreateInstance(t, True), BaseRecord)
            rec.Table = Me
            Return rec
        End Function

        ''' <summary>Finds a type by its full name in the loaded assemblies, ignoring the assembly part (App_Code).</summary>
        Friend Shared Function FindType(ByVal typeName As String) As Type
            If typeName Is Nothing Then Return Nothing
            Dim name As String = typeName.Split(","c)(0).Trim()
            Dim known As Type = Nothing
            SyncLock TypesFound
                If TypesFound.TryGetValue(name, known) Then Return known
            End SyncLock
            known = SearchType(name)
            If known IsNot Nothing Then
                SyncLock TypesFound
                    TypesFound(name) = known
                End SyncLock
            End If
            Return known
        End Function

        Private Shared ReadOnly TypesFound As New Dictionary(Of String, Type)(StringComparer.OrdinalIgnoreCase)

        Private Shared Function SearchType(ByVal name As String) As Type
            For Each asm As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim t As Type = asm.GetType(name, False, True)
                If t IsNot Nothing Then Return t
            Next
            Dim dir As String = AppDomain.CurrentDomain.RelativeSearchPath
            If dir Is Nothing OrElse dir = "" Then dir = AppDomain.CurrentDomain.BaseDirectory
            For Each d As String In dir.Split(";"c)
                If Not IO.Directory.Exists(d) Then Continue For
                For Each f As String In IO.Directory.GetFiles(d, "*.dll")
                    Try
                        Dim t As Type = System.Reflection.Assembly.LoadFrom(f).GetType(name, False, True)
                        If t IsNot Nothing Then Return t
                    Catch ex As Exception
                    End Try
                Next
            Next
            Return Nothing
        End Function

        ''' <summary>The table named by its type name (the singleton where the class has one).</summary>
        Public Shared Function CreateInstance(ByVal typeName As String) As BaseTable
            Dim t As Type = FindType(typeName)
            If t Is Nothing Then Throw New TypeLoadException("Table class not found: " & typeName)
            Dim f As System.Reflection.FieldInfo = t.GetField("Instance", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.FlattenHierarchy)
            If f IsNot Nothing AndAlso t.IsAssignableFrom(f.FieldType) Then Return CType(f.GetValue(Nothing), BaseTable)
            Return CType(Activator.CreateInstance(t, True), BaseTable)
        End Function

        ''' <summary>A filter matching the given key values on the key columns.</summary>
        Friend Function KeyFilter(ByVal values As List(Of Object)) As BaseFilter
            Dim keys As List(Of BaseColumn) = TableDefinition.KeyColumns
            Dim f As New CompoundFilter()
            For i As Integer = 0 To keys.Count - 1
                f.AddFilter(New ColumnValueFilter(keys(i), values(i), BaseFilter.ComparisonOperator.EqualsTo))
            Next
            Return f
        End Function
    End Class

    <Serializable()> _
    Public Class PrimaryKeyTable
        Inherits BaseTable

        Public Sub New()
        End Sub

        ''' <summary>A new, unsaved record; Create inserts it.</summary>
        Public Function CreateRecord() As PrimaryKeyRecord
            Dim rec As BaseRecord = NewRecordObject()
            rec.IsNew = True
            Return CType(rec, PrimaryKeyRecord)
        End Function

        Public Function GetRecordData(ByVal id As String, ByVal bMutable As Boolean) As BaseRecord
            Return GetRecordData(PrimaryKey.GetPrimaryKeyFromString(id), bMutable)
        End Function

        Public Function GetRecordData(ByVal id As KeyValue, ByVal bMutable As Boolean) As BaseRecord
            If id Is Nothing Then Return Nothing
            Dim list As ArrayList = GetRecordList(KeyFilter(id.Resolve(TableDefinition.KeyColumns)), Nothing, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)
            If list.Count = 0 Then Return Nothing
            Return CType(list(0), BaseRecord)
        End Function
    End Class

    <Serializable()> _
    Public Class KeylessTable
        Inherits BaseTable

        Public Sub New()
        End Sub
    End Class

    ''' <summary>A query over several tables joined by its inner filter.</summary>
    <Serializable()> _
    Public Class VirtualTable
        Inherits BaseTable
        Private _inner As BaseFilter

        Public Sub New()
        End Sub

        Public Overridable Property InnerFilter() As BaseFilter
            Get
                Return _inner
            End Get
            Set(ByVal value As BaseFilter)
                _inner = value
            End Set
        End Property
    End Class

    ''' <summary>One row's values, in column order.</summary>
    <Serializable()> _
    Public Class BaseRecord
        Implements IRecord

        Friend Table As BaseTable
        Friend Values As Object()
        Friend IsNew As Boolean = True
        Friend OriginalKey As List(Of Object)

        Protected Sub New(ByVal table As BaseTable)
            Me.Table = table
            If table IsNot Nothing AndAlso table.TableDefinition IsNot Nothing Then ReDim Values(table.TableDefinition.ColumnList.Count - 1)
        End Sub

        Public ReadOnly Property TableAccess() As ITable Implements IRecord.TableAccess
            Get
                Return Table
            End Get
        End Property

        Public Function GetValue(ByVal col As BaseColumn) As ColumnValue Implements IRecord.GetValue
            Return New ColumnValue(Values(col.Index), True)
        End Function

        ''' <summary>Stores the value as given, NULL included.</summary>
        Public Sub SetValue(ByVal value As ColumnValue, ByVal col As BaseColumn)
            Values(col.Index) = If(value Is Nothing, Nothing, value.Value)
        End Sub

        ''' <summary>Converts the text to the column's type and stores it; empty text is NULL.</summary>
        Public Sub SetString(ByVal value As String, ByVal col As BaseColumn) Implements IRecord.SetString
            Values(col.Index) = col.Parse(value)
        End Sub

        Public Function GetString(ByVal col As BaseColumn) As String Implements IRecord.GetString
            Return GetValue(col).ToString()
        End Function

        Public Function GetLongText(ByVal col As BaseColumn) As String
            Return GetString(col)
        End Function

        Public Sub SetText(ByVal value As String, ByVal col As BaseColumn)
            SetString(value, col)
        End Sub

        Friend Function KeyValues() As List(Of Object)
            Dim l As New List(Of Object)
            For Each c As BaseColumn In Table.TableDefinition.KeyColumns
                l.Add(Values(c.Index))
            Next
            Return l
        End Function

        ''' <summary>The record's key, usable with GetRecordData.</summary>
        Public Function GetID() As KeyValue
            Dim k As New KeyValue()
            For Each c As BaseColumn In Table.TableDefinition.KeyColumns
                k.Add(c, Values(c.Index))
            Next
            Return k
        End Function

        ''' <summary>Inserts a new record or updates a stored one.</summary>
        Public Sub Save()
            If IsNew Then
                Table.Sql.InsertRow(Me)
                IsNew = False
            Else
                Table.Sql.UpdateRow(Me)
            End If
            OriginalKey = KeyValues()
        End Sub

        ''' <summary>Inserts the record; an identity key is read back, so GetID returns the stored key.</summary>
        Public Overridable Sub Create() Implements IRecord.Create
            Table.Sql.InsertRow(Me)
            IsNew = False
            OriginalKey = KeyValues()
        End Sub

        Public Sub Delete()
            If Not IsNew Then Table.Sql.DeleteRows(Table, Table.KeyFilter(OriginalKey))
        End Sub
    End Class

    <Serializable()> _
    Public Class PrimaryKeyRecord
        Inherits BaseRecord
        Implements IPrimaryKeyRecord

        Protected Sub New(ByVal table As PrimaryKeyTable)
            MyBase.New(table)
        End Sub

        Protected Sub New(ByVal record As PrimaryKeyRecord, ByVal table As PrimaryKeyTable)
            MyBase.New(table)
            If record IsNot Nothing Then
                Values = CType(record.Values.Clone(), Object())
                IsNew = record.IsNew
                OriginalKey = record.OriginalKey
            End If
        End Sub

        ''' <summary>Inserts the record; an identity key is read back, so GetID returns the stored key.</summary>
        Private Function GetIDI() As KeyValue Implements IPrimaryKeyRecord.GetID
            Return GetID()
        End Function

    End Class

    <Serializable()> _
    Public Class KeylessRecord
        Inherits BaseRecord

        Protected Sub New(ByVal table As KeylessTable)
            MyBase.New(table)
        End Sub

        Protected Sub New(ByVal record As KeylessRecord, ByVal table As KeylessTable)
            MyBase.New(table)
            If record IsNot Nothing Then Values = CType(record.Values.Clone(), Object())
        End Sub
    End Class

    <Serializable()> _
    Public Class VirtualRecord
        Inherits BaseRecord

        Protected Sub New(ByVal table As VirtualTable)
            MyBase.New(table)
        End Sub

        Protected Sub New(ByVal record As VirtualRecord, ByVal table As VirtualTable)
            MyBase.New(table)
            If record IsNot Nothing Then Values = CType(record.Values.Clone(), Object())
        End Sub
    End Class

End Namespace
