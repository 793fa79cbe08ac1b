' Stand-in for the outside runtime library BaseClasses: table definitions parsed from the XML definition strings,
' filters and sort orders.
Imports System.Xml

Namespace BaseClasses.Data

    <Serializable()> _
    Public Class ColumnList
        Implements IEnumerable

        Private ReadOnly _cols As New List(Of BaseColumn)

        Default Public ReadOnly Property Item(ByVal index As Integer) As BaseColumn
            Get
                Return _cols(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _cols.Count
            End Get
        End Property

        Friend Sub Add(ByVal col As BaseColumn)
            _cols.Add(col)
        End Sub

        Public Function GetByUniqueName(ByVal name As String) As BaseColumn
            For Each c As BaseColumn In _cols
                If String.Equals(c.UniqueName, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        ''' <summary>Finds a column by its unique name, its column name or its caption.</summary>
        Public Function GetByAnyName(ByVal name As String) As BaseColumn
            If name Is Nothing Then Return Nothing
            Dim c As BaseColumn = GetByUniqueName(name)
            If c IsNot Nothing Then Return c
            For Each c In _cols
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            For Each c In _cols
                If String.Equals(c.UIName, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _cols.GetEnumerator()
        End Function
    End Class

    <Serializable()> _
    Public Class TableDefinition
        Private ReadOnly _columns As New ColumnList()
        Private _tableClassName As String
        Private _adapterMetaData As Object
        Private _virtualTable As TableDefinition
        Private _virtualAlias As String
        Friend TableName As String
        Friend TableAliasName As String
        Friend ConnectionName As String
        Friend IsView As Boolean

        Public ReadOnly Property ColumnList() As ColumnList
            Get
                Return _columns
            End Get
        End Property

        Public Property TableClassName() As String
            Get
                Return _tableClassName
            End Get
            Set(ByVal value As String)
                _tableClassName = value
            End Set
        End Property

        Public Property AdapterMetaData() As Object
            Get
                Return _adapterMetaData
            End Get
            Set(ByVal value As Object)
                _adapterMetaData = value
            End Set
        End Property

        Public Property VirtualFromClauseTable() As TableDefinition
            Get
                Return _virtualTable
            End Get
            Set(ByVal value As TableDefinition)
                _virtualTable = value
            End Set
        End Property

        Public Property VirtualFromClauseTableAlias() As String
            Get
                Return _virtualAlias
            End Get
            Set(ByVal value As String)
                _virtualAlias = value
            End Set
        End Property

        ''' <summary>The name of the database table or view.</summary>
        Public ReadOnly Property Name() As String
            Get
                Return TableName
            End Get
        End Property

        Friend ReadOnly Property KeyColumns() As List(Of BaseColumn)
            Get
                Dim keys As New List(Of BaseColumn)
                For Each c As BaseColumn In _columns
                    If c.IsKey Then keys.Add(c)
                Next
                Return keys
            End Get
        End Property
    End Class

    ''' <summary>Reads a table definition from its XML definition string.</summary>
    Public Class XmlTableDefinition
        Private ReadOnly _doc As New XmlDocument()

        Public Sub New(ByVal xml As String)
            _doc.LoadXml(xml)
        End Sub

        Private Function Text(ByVal node As XmlNode, ByVal name As String) As String
            Dim n As XmlNode = node.SelectSingleNode(name)
            If n Is Nothing Then Return ""
            Return n.InnerText.Trim()
        End Function

        Public Function GetConnectionName() As String
            Return Text(_doc.DocumentElement, "ConnectionName")
        End Function

        Public Sub InitializeTableDefinition(ByVal td As TableDefinition)
            Dim root As XmlElement = _doc.DocumentElement
            td.TableName = Text(root, "TableName")
            td.TableAliasName = Text(root, "TableAliasName")
            If td.TableAliasName = "" Then td.TableAliasName = td.TableName
            td.ConnectionName = GetConnectionName()
            td.IsView = String.Equals(root.GetAttribute("Type"), "VIEW", StringComparison.OrdinalIgnoreCase)
            Dim cols As New SortedList(Of Integer, BaseColumn)
            For Each node As XmlElement In root.SelectNodes("ColumnDefinition/Column")
                Dim c As BaseColumn = CreateColumn(Text(node, "columnType"))
                c.Name = Text(node, "columnName")
                c.UIName = Text(node, "columnUIName")
                c.TypeName = Text(node, "columnType")
                c.DBType = Text(node, "columnDBType").ToLowerInvariant()
                c.LengthSet = Text(node, "columnLengthSet")
                c.IsKey = Text(node, "columnPK") = "Y"
                c.IsIdentity = Text(node, "columnIdentity") = "Y"
                c.IsReadOnly = Text(node, "columnReadOnly") = "Y"
                c.IsRequired = Text(node, "columnRequired") = "Y"
                c.NoTrim = Text(node, "columnFunction").Contains("notrim")
                c.TableAlias = Text(node, "columnTableAliasName")
                If c.TableAlias = "" Then c.TableAlias = td.TableAliasName
                Dim fk As XmlNode = node.SelectSingleNode("foreignKey")
                If fk IsNot Nothing Then
                    c.FKTable = Text(fk, "columnFKTable")
                    c.FKColumn = Text(fk, "columnFKColumn")
                    c.FKDisplayColumn = Text(fk, "columnFKColumnDisplay")
                End If
                Dim num As Integer
                If Not Integer.TryParse(node.GetAttribute("ColumnNum"), num) Then num = cols.Count
                cols.Add(num, c)
            Next
            For Each c As BaseColumn In cols.Values
                c.Index = td.ColumnList.Count
                td.ColumnList.Add(c)
            Next
        End Sub

        Private Shared Function CreateColumn(ByVal columnType As String) As BaseColumn
            Select Case columnType.Trim().ToLowerInvariant()
                Case "number", "currency", "percentage" : Return New NumberColumn()
                Case "date", "datetime", "time" : Return New DateColumn()
                Case "very large string" : Return New ClobColumn()
                Case "boolean" : Return New BooleanColumn()
                Case "image", "file", "binary" : Return New ImageColumn()
                Case "email" : Return New EmailColumn()
                Case "password" : Return New PasswordColumn()
                Case "usa state" : Return New UsaStateColumn()
                Case "usa zip code" : Return New UsaZipCodeColumn()
                Case "url" : Return New UrlColumn()
                Case Else : Return New StringColumn()
            End Select
        End Function
    End Class

    Public Class IdentifierAliasInfo
        Friend ReadOnly AliasName As String

        ''' <summary>
        ''' In this stub, the second argument is ignored, and only the alias name is kept.
        ''' </summary>
        Public Sub New(ByVal aliasName As String, ByVal x As Object)
            Me.AliasName = aliasName
        End Sub
    End Class

    ''' <summary>A condition of a query. Each filter writes its SQL; values go in as parameters.</summary>
    <Serializable()> _
    Public Class BaseFilter
        Public Enum ComparisonOperator
            EqualsTo
            LessThan
            GreaterThanOrEqual
            Contains
            StartsWith
        End Enum

        Friend Overridable Function GetSql(ByVal params As List(Of Object)) As String
            Return ""
        End Function

        Friend Shared Function Column(ByVal col As BaseColumn, ByVal aliasInfo As IdentifierAliasInfo) As String
            Dim a As String = If(aliasInfo IsNot Nothing AndAlso aliasInfo.AliasName IsNot Nothing, aliasInfo.AliasName, col.TableAlias)
            Return "[" & a & "].[" & col.Name & "]"
        End Function

        Friend Shared Function Compare(ByVal left As String, ByVal op As ComparisonOperator, ByVal value As Object, ByVal params As List(Of Object)) As String
            Dim p As String = "@p" & params.Count
            Select Case op
                Case ComparisonOperator.Contains
                    params.Add("%" & Convert.ToString(value) & "%")
                    Return left & " LIKE " & p
                Case ComparisonOperator.StartsWith
                    params.Add(Convert.ToString(value) & "%")
                    Return left & " LIKE " & p
            End Select
            If value Is Nothing Then Return left & " IS NULL"
            params.Add(value)
            Select Case op
                Case ComparisonOperator.LessThan : Return left & " < " & p
                Case ComparisonOperator.GreaterThanOrEqual : Return left & " >= " & p
                Case Else : Return left & " = " & p
            End Select
        End Function

        Public Shared Function CreateUserIdFilter(ByVal table As IUserTable, ByVal userId As String) As ColumnValueFilter
            Return New ColumnValueFilter(table.UserIdColumn, userId, ComparisonOperator.EqualsTo)
        End Function

        ''' <summary>Matches the user name and/or the password; each part is added when it is set.</summary>
        Public Shared Function CreateUserAuthenticationFilter(ByVal table As IUserIdentityTable, ByVal userName As String, ByVal userPassword As String) As BaseFilter
            Dim f As New CompoundFilter(CompoundFilter.CompoundingOperators.And, Nothing)
            If userName IsNot Nothing AndAlso userName <> "" Then f.AddFilter(New ColumnValueFilter(table.UserNameColumn, userName, ComparisonOperator.EqualsTo))
            If userPassword IsNot Nothing AndAlso userPassword <> "" Then f.AddFilter(New ColumnValueFilter(table.UserPasswordColumn, userPassword, ComparisonOperator.EqualsTo))
            Return f
        End Function

        Public Shared Function CombineFilters(ByVal op As CompoundFilter.CompoundingOperators, ByVal a As BaseFilter, ByVal b As BaseFilter) As BaseFilter
            If a Is Nothing Then Return b
            If b Is Nothing Then Return a
            Dim f As New CompoundFilter(op, Nothing)
            f.AddFilter(a)
            f.AddFilter(b)
            Return f
        End Function
    End Class

    ''' <summary>Raw SQL, used as given.</summary>
    <Serializable()> _
    Public Class SqlFilter
        Inherits BaseFilter
        Private ReadOnly _sql As String

        Public Sub New(ByVal whereSql As String)
            _sql = whereSql
        End Sub

        Friend Overrides Function GetSql(ByVal params As List(Of Object)) As String
            Return _sql
        End Function
    End Class

    <Serializable()> _
    Public Class CompoundFilter
        Inherits BaseFilter

        Public Enum CompoundingOperators
            [And]
            And_Operator
            [Or]
        End Enum

        Private ReadOnly _op As CompoundingOperators
        Private ReadOnly _filters As New List(Of BaseFilter)

        Public Sub New()
            _op = CompoundingOperators.And
        End Sub

        Public Sub New(ByVal op As CompoundingOperators, ByVal x As BaseFilter)
            _op = op
            If x IsNot Nothing Then _filters.Add(x)
        End Sub

        Public Sub AddFilter(ByVal f As BaseFilter)
            If f IsNot Nothing Then _filters.Add(f)
        End Sub

        Friend Overrides Function GetSql(ByVal params As List(Of Object)) As String
            Dim parts As New List(Of String)
            For Each f As BaseFilter In _filters
                Dim s As String = f.GetSql(params)
                If s IsNot Nothing AndAlso s.Trim() <> "" Then parts.Add("(" & s & ")")
            Next
            Dim joiner As String = If(_op = CompoundingOperators.Or, " OR ", " AND ")
            Return String.Join(joiner, parts.ToArray())
        End Function
    End Class

    ''' <summary>Where-clause text added piece by piece; the pieces are joined with AND.</summary>
    <Serializable()> _
    Public Class WhereClause
        Inherits CompoundFilter

        Public Overloads Sub AddFilter(ByVal whereSql As String)
            MyBase.AddFilter(New SqlFilter(whereSql))
        End Sub
    End Class

    <Serializable()> _
    Public Class ColumnValueFilter
        Inherits BaseFilter
        Private ReadOnly _col As BaseColumn
        Private ReadOnly _value As Object
        Private ReadOnly _op As ComparisonOperator

        Public Sub New(ByVal col As BaseColumn, ByVal value As Object, ByVal op As ComparisonOperator)
            _col = col
            _value = value
            _op = op
        End Sub

        Friend Overrides Function GetSql(ByVal params As List(Of Object)) As String
            Return Compare(Column(_col, Nothing), _op, _value, params)
        End Function
    End Class

    <Serializable()> _
    Public Class ColumnJoinFilter
        Inherits BaseFilter
        Private ReadOnly _left, _right As BaseColumn
        Private ReadOnly _leftAlias, _rightAlias As IdentifierAliasInfo

        Public Sub New(ByVal leftCol As BaseColumn, ByVal leftAlias As IdentifierAliasInfo, ByVal rightCol As BaseColumn, ByVal rightAlias As IdentifierAliasInfo, ByVal op As ComparisonOperator, ByVal flag As Boolean)
            ' In this stub, the comparison operator and the flag are not stored, so GetSql below
            ' always writes an equality join.
            _left = leftCol : _leftAlias = leftAlias
            _right = rightCol : _rightAlias = rightAlias
        End Sub

        Friend Overrides Function GetSql(ByVal params As List(Of Object)) As String
            Return Column(_left, _leftAlias) & " = " & Column(_right, _rightAlias)
        End Function
    End Class

    ''' <summary>Restricts the query to the record of the signed-in user (nothing when no one is signed in).</summary>
    <Serializable()> _
    Public Class SignedInUserFilter
        Inherits BaseFilter
        Private ReadOnly _col As BaseColumn
        Private ReadOnly _alias As IdentifierAliasInfo
        Private ReadOnly _op As ComparisonOperator

        Public Sub New(ByVal col As BaseColumn, ByVal aliasInfo As IdentifierAliasInfo, ByVal op As ComparisonOperator, ByVal flag As Boolean)
            ' In this stub, the flag is ignored, and only the column, the alias and the operator
            ' are kept.
            _col = col : _alias = aliasInfo : _op = op
        End Sub

        Friend Overrides Function GetSql(ByVal params As List(Of Object)) As String
            Dim ctx As System.Web.HttpContext = System.Web.HttpContext.Current
            If ctx Is Nothing OrElse ctx.User Is Nothing OrElse Not ctx.User.Identity.IsAuthenticated Then Return "1 = 0"
            Return Compare(Column(_col, _alias), _op, _col.Parse(ctx.User.Identity.Name), params)
        End Function
    End Class

    ''' <summary>The ORDER BY of a query; empty leaves the order to the database.</summary>
    <Serializable()> _
    Public Class SqlBuilderSortOrder
        Friend ReadOnly Items As New List(Of KeyValuePair(Of BaseColumn, Boolean))

        Public Sub New()
        End Sub

        ''' <summary>
        ''' In this stub, both flags are ignored, and the sort order starts empty like the
        ''' parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal a As Boolean, ByVal b As Boolean)
        End Sub

        ''' <summary>Adds a column to sort on, ascending or descending.</summary>
        Public Sub Add(ByVal col As BaseColumn, ByVal ascending As Boolean)
            Items.Add(New KeyValuePair(Of BaseColumn, Boolean)(col, ascending))
        End Sub
    End Class

    Public Class OrderByItem
        Public Enum OrderDir
            Asc
            Desc
        End Enum
    End Class

    ''' <summary>The query a record control is about to run; handlers of PreRunQuery add to its filter.</summary>
    Public Class DataReader
        Private ReadOnly _filter As New CompoundFilter(CompoundFilter.CompoundingOperators.And, Nothing)

        Public Function GetFilter() As CompoundFilter
            Return _filter
        End Function
    End Class

End Namespace
