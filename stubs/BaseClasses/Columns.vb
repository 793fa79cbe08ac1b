' Stand-in for the outside runtime library BaseClasses: column metadata, column values and keys.
Imports System.Globalization

Namespace BaseClasses.Data

    ''' <summary>One column of a table definition, as parsed from its XML definition.</summary>
    <Serializable()> _
    Public Class BaseColumn
        Friend Name As String
        Friend UIName As String
        Friend TypeName As String
        Friend DBType As String
        Friend LengthSet As String
        Friend TableAlias As String
        Friend IsKey As Boolean
        Friend IsIdentity As Boolean
        Friend IsReadOnly As Boolean
        Friend IsRequired As Boolean
        Friend NoTrim As Boolean
        Friend FKTable As String
        Friend FKColumn As String
        Friend FKDisplayColumn As String
        Friend Index As Integer

        Public ReadOnly Property UniqueName() As String
            Get
                Return TableAlias & "." & Name
            End Get
        End Property

        Public ReadOnly Property InternalName() As String
            Get
                Return Name
            End Get
        End Property

        ''' <summary>The maximum text length; 0 where the column sets none.</summary>
        Public ReadOnly Property MaxLength() As Integer
            Get
                Dim n As Integer
                If LengthSet Is Nothing OrElse TypeOf Me Is NumberColumn OrElse TypeOf Me Is DateColumn Then Return 0
                If Integer.TryParse(LengthSet.Split("."c)(0), n) AndAlso n < Integer.MaxValue Then Return n
                Return 0
            End Get
        End Property

        Public Function ToDisplayString(ByVal value As ColumnValue) As String
            If value Is Nothing Then Return ""
            Return value.ToString()
        End Function

        ''' <summary>Converts text to a value of this column's type; empty text is NULL.</summary>
        Friend Overridable Function Parse(ByVal text As String) As Object
            If text Is Nothing Then Return Nothing
            If Not NoTrim Then text = text.Trim()
            If text = "" Then Return Nothing
            Return text
        End Function
    End Class

    <Serializable()> Public Class StringColumn
        Inherits BaseColumn
    End Class
    <Serializable()> Public Class ClobColumn
        Inherits StringColumn
    End Class
    <Serializable()> Public Class EmailColumn
        Inherits StringColumn
    End Class
    <Serializable()> Public Class PasswordColumn
        Inherits StringColumn
    End Class
    <Serializable()> Public Class UsaStateColumn
        Inherits StringColumn
    End Class
    <Serializable()> Public Class UsaZipCodeColumn
        Inherits StringColumn
    End Class
    <Serializable()> Public Class UrlColumn
        Inherits StringColumn
    End Class

    <Serializable()> Public Class NumberColumn
        Inherits BaseColumn

        Friend ReadOnly Property IsWhole() As Boolean
            Get
                If DBType IsNot Nothing AndAlso (DBType.Contains("float") OrElse DBType.Contains("real") OrElse DBType.Contains("money") OrElse DBType.Contains("decimal") OrElse DBType.Contains("numeric")) Then
                    Return LengthSet IsNot Nothing AndAlso LengthSet.EndsWith(".0")
                End If
                Return True
            End Get
        End Property

        Friend Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            Dim d As Decimal
            If Not Decimal.TryParse(text.Trim(), NumberStyles.Any, CultureInfo.CurrentCulture, d) AndAlso Not Decimal.TryParse(text.Trim(), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then
                Throw New FormatException("'" & text & "' is not a valid number for " & UIName & ".")
            End If
            If IsWhole Then
                If d <> Decimal.Truncate(d) Then Throw New FormatException("'" & text & "' is not a whole number for " & UIName & ".")
                Return CLng(d)
            End If
            Return CDbl(d)
        End Function
    End Class

    <Serializable()> Public Class DateColumn
        Inherits BaseColumn

        Friend Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            Dim d As DateTime
            If DateTime.TryParse(text.Trim(), CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse DateTime.TryParse(text.Trim(), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Throw New FormatException("'" & text & "' is not a valid date for " & UIName & ".")
        End Function
    End Class

    <Serializable()> Public Class BooleanColumn
        Inherits BaseColumn

        Friend Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            Select Case text.Trim().ToLowerInvariant()
                Case "true", "1", "yes", "on", "y" : Return True
                Case "false", "0", "no", "off", "n" : Return False
            End Select
            Throw New FormatException("'" & text & "' is not a valid yes/no value for " & UIName & ".")
        End Function
    End Class

    <Serializable()> Public Class ImageColumn
        Inherits BaseColumn

        Friend Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text = "" Then Return Nothing
            Return System.Text.Encoding.UTF8.GetBytes(text)
        End Function
    End Class

    ''' <summary>A typed column value, or NULL (Nothing inside).</summary>
    <Serializable()> _
    Public Class ColumnValue
        Friend ReadOnly Value As Object

        Friend Sub New(ByVal v As Object, ByVal raw As Boolean)
            Value = If(TypeOf v Is DBNull, Nothing, v)
        End Sub
        Public Sub New(ByVal v As Object)
            If TypeOf v Is DBNull Then
                Value = Nothing
            ElseIf TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                Value = CLng(v)
            ElseIf TypeOf v Is Decimal OrElse TypeOf v Is Single Then
                Value = CDbl(v)
            Else
                Value = v
            End If
        End Sub
        Public Sub New(ByVal v As String)
            Value = v
        End Sub
        Public Sub New(ByVal v As Double)
            Value = v
        End Sub
        Public Sub New(ByVal v As Decimal)
            Value = CDbl(v)
        End Sub
        Public Sub New(ByVal v As Long)
            Value = v
        End Sub
        Public Sub New(ByVal v As Integer)
            Value = CLng(v)
        End Sub
        Public Sub New(ByVal v As Short)
            Value = CLng(v)
        End Sub
        Public Sub New(ByVal v As Boolean)
            Value = v
        End Sub
        Public Sub New(ByVal v As DateTime)
            Value = v
        End Sub
        Public Sub New(ByVal v As Byte())
            Value = v
        End Sub

        Public ReadOnly Property IsNull() As Boolean
            Get
                Return Value Is Nothing
            End Get
        End Property

        Public Overrides Function ToString() As String
            If Value Is Nothing Then Return ""
            If TypeOf Value Is DateTime Then
                Dim d As DateTime = CType(Value, DateTime)
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("d", CultureInfo.CurrentCulture)
                Return d.ToString("g", CultureInfo.CurrentCulture)
            End If
            If TypeOf Value Is Byte() Then Return ""
            Return Convert.ToString(Value, CultureInfo.CurrentCulture)
        End Function

        Public Function ToInt32() As Integer
            If Value Is Nothing Then Return 0
            Return Convert.ToInt32(Convert.ToDouble(Value, CultureInfo.InvariantCulture))
        End Function

        Public Function ToInt16() As Short
            If Value Is Nothing Then Return 0
            Return Convert.ToInt16(Convert.ToDouble(Value, CultureInfo.InvariantCulture))
        End Function

        Public Function ToDouble() As Double
            If Value Is Nothing Then Return 0
            Return Convert.ToDouble(Value, CultureInfo.InvariantCulture)
        End Function

        Public Function ToDateTime() As DateTime
            If Value Is Nothing Then Return DateTime.MinValue
            If TypeOf Value Is DateTime Then Return CType(Value, DateTime)
            Return DateTime.Parse(Value.ToString(), CultureInfo.InvariantCulture)
        End Function

        Public Function ToBoolean() As Boolean
            If Value Is Nothing Then Return False
            If TypeOf Value Is Boolean Then Return CBool(Value)
            Return CBool(New BooleanColumn().Parse(Value.ToString()))
        End Function

        Public Function ToBinary() As Byte()
            If Value Is Nothing Then Return Nothing
            If TypeOf Value Is Byte() Then Return CType(Value, Byte())
            Return System.Text.Encoding.UTF8.GetBytes(Value.ToString())
        End Function
    End Class

    ''' <summary>The values of a record's key columns; a key held as text is parsed when it meets its table.</summary>
    <Serializable()> _
    Public Class KeyValue
        Friend ReadOnly Columns As New List(Of BaseColumn)
        Friend ReadOnly Values As New List(Of Object)
        Friend Text As String

        Public Const Delimiter As String = ":"

        Public Sub Add(ByVal col As BaseColumn, ByVal value As Object)
            Columns.Add(col)
            If TypeOf value Is ColumnValue Then value = CType(value, ColumnValue).Value
            Values.Add(value)
        End Sub

        ''' <summary>The key as text: the parts joined by the key delimiter, e.g. 121:3.</summary>
        Public Overrides Function ToString() As String
            If Text IsNot Nothing Then Return Text
            Dim parts As New List(Of String)
            For Each v As Object In Values
                If TypeOf v Is DateTime Then
                    parts.Add(CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))
                Else
                    parts.Add(Convert.ToString(v, CultureInfo.InvariantCulture))
                End If
            Next
            Return String.Join(Delimiter, parts.ToArray())
        End Function

        ''' <summary>Resolves the key's values against the key columns of a table. A part may itself hold the
        ''' delimiter (a date with its time, or one text column): the columns before the first text column take
        ''' their parts from the left, those after it from the right, and the text column the rest.</summary>
        Friend Function Resolve(ByVal keyCols As List(Of BaseColumn)) As List(Of Object)
            If Text Is Nothing Then Return Values
            Dim segs As String() = Text.Split(Delimiter.Chars(0))
            Dim parts(keyCols.Count - 1) As String
            Dim textCol As Integer = keyCols.FindIndex(Function(c) Not TypeOf c Is NumberColumn AndAlso Not TypeOf c Is DateColumn)
            If textCol < 0 Then textCol = keyCols.Count
            Dim first As Integer = 0, last As Integer = segs.Length - 1
            For i As Integer = 0 To Math.Min(textCol, keyCols.Count) - 1
                If first > last Then Exit For
                Dim take As Integer = If(TypeOf keyCols(i) Is DateColumn AndAlso last - first >= 2 AndAlso TimeStart(segs(first)), 3, 1)
                parts(i) = String.Join(Delimiter, segs, first, take)
                first += take
            Next
            For i As Integer = keyCols.Count - 1 To textCol + 1 Step -1
                If first > last Then Exit For
                Dim take As Integer = If(TypeOf keyCols(i) Is DateColumn AndAlso last - first >= 2 AndAlso TimeStart(segs(last - 2)), 3, 1)
                parts(i) = String.Join(Delimiter, segs, last - take + 1, take)
                last -= take
            Next
            If textCol < keyCols.Count AndAlso first <= last Then parts(textCol) = String.Join(Delimiter, segs, first, last - first + 1)
            Dim result As New List(Of Object)
            For i As Integer = 0 To keyCols.Count - 1
                If parts(i) Is Nothing Then Throw New ArgumentException("The key '" & Text & "' does not fit the table's key.")
                If TypeOf keyCols(i) Is DateColumn Then
                    result.Add(DateTime.Parse(parts(i), CultureInfo.InvariantCulture))
                Else
                    result.Add(keyCols(i).Parse(parts(i)))
                End If
            Next
            Return result
        End Function

        ''' <summary>True for a part that starts a date with its time (yyyy-MM-dd HH).</summary>
        Private Shared Function TimeStart(ByVal part As String) As Boolean
            Return System.Text.RegularExpressions.Regex.IsMatch(part, "^\d{4}-\d{2}-\d{2} \d{2}$")
        End Function
    End Class

    <Serializable()> _
    Public Class PrimaryKey
        Inherits KeyValue

        Public Sub New()
        End Sub

        ''' <summary>
        ''' In this stub, the table and flag arguments are ignored, so the key starts with no
        ''' columns and no values.
        ''' </summary>
        Public Sub New(ByVal table As PrimaryKeyTable, ByVal flag As Boolean)
        End Sub

        Public Shared Function GetPrimaryKeyFromString(ByVal id As String) As PrimaryKey
            Dim k As New PrimaryKey()
            k.Text = id
            Return k
        End Function
    End Class

End Namespace
