' Holds one employee education row, with five fields: an employee number, two dates, an education
' text and an explanation. Every accessor reads or writes through the base PrimaryKeyRecord's
' GetValue, SetValue or SetString, keyed by a column object taken from the shared table singleton.
' Each field is reachable three ways: as a raw ColumnValue, as a typed value, and as a property.
' All three views of one field share the same stored value. EmployeeEducationRecord is the
' concrete, serializable type, and it inherits all of this without change.
Imports GalveTor.Data

Namespace Business

'   The base class for <see cref="EmployeeEducationRecord"/> that 
'   implements dataset-aware and data-aware capabilities.
 
Public Class BaseEmployeeEducationRecord
	Inherits BaseClasses.Data.PrimaryKeyRecord

    ''' <summary>
    ''' The table singleton is shared by every record instance. Each accessor looks up its column
    ''' here, so records and table always agree on the column objects used as keys.
    ''' </summary>
    Public Shared ReadOnly TableUtils As EmployeeEducationTable = EmployeeEducationTable.Instance

    Protected Sub New()
        ' The constructor hands the table to the base class so the base knows the schema before
        ' any field is read or written.
        MyBase.New(TableUtils)
    End Sub

    Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
        ' Builds this record from an existing PrimaryKeyRecord, paired with this table's schema.
        MyBase.New(record, TableUtils)
    End Sub

#Region "Convenience methods to get/set values of fields"

    '-------------------------------------------------------------------------------	
    ' GETEmployeeNoValue
    ''' <summary>
    ''' Gets the Column Value object from the EmployeeNo field.
    ''' </summary>
    Public Function GetEmployeeNoValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.EmployeeNoColumn)
    End Function


    Public Function GetEmployeeNoFieldValue() As String
        ' Returns the string form of the stored ColumnValue. The EmployeeNo property getter
        ' returns the same result.
        Return Me.GetValue(TableUtils.EmployeeNoColumn).ToString()
    End Function

    ' SETEmployeeNoValue
    '-------------------------------------------------------------------------------	
    Public Sub SetEmployeeNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.EmployeeNoColumn)
    End Sub


    Public Sub SetEmployeeNoFieldValue(ByVal val As String)
        ' Text is wrapped directly in a ColumnValue and is not parsed, unlike the string setters
        ' of the two date fields.
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmployeeNoColumn)
    End Sub

    ' GETDate1Value
    ''' <summary>
    ''' Gets the Column Value object from the Date1 field.
    ''' </summary>
    Public Function GetDate1Value() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.Date1Column)
    End Function


    Public Function GetDate1FieldValue() As Date
        ' Converts the stored value with ColumnValue.ToDateTime. The Date1 property getter does
        ' the same, so both give the same result.
        Return Me.GetValue(TableUtils.Date1Column).ToDateTime()
    End Function

    ' SETDate1Value
    '-------------------------------------------------------------------------------	
    Public Sub SetDate1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.Date1Column)
    End Sub

    Public Sub SetDate1FieldValue(ByVal val As String)
        ' This string overload calls SetString with the date column instead of wrapping the text.
        ' The base record therefore handles converting the text for that column.
        Me.SetString(val, TableUtils.Date1Column)
    End Sub

    Public Sub SetDate1FieldValue(ByVal val As Date)
        ' A Date is wrapped as is, with no text conversion. The Date1 property setter takes the
        ' same route.
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.Date1Column)
    End Sub

    ' GETDate2Value
    ''' <summary>
    ''' Gets the Column Value object from the Date2 field.
    ''' </summary>
    Public Function GetDate2Value() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.Date2Column)
    End Function


    Public Function GetDate2FieldValue() As Date
        Return Me.GetValue(TableUtils.Date2Column).ToDateTime()
    End Function

    ' SETDate2Value
    '-------------------------------------------------------------------------------	
    Public Sub SetDate2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.Date2Column)
    End Sub

    Public Sub SetDate2FieldValue(ByVal val As String)
        ' This works the same as SetDate1FieldValue(String), but stores the text in the Date2
        ' column.
        Me.SetString(val, TableUtils.Date2Column)
    End Sub

    Public Sub SetDate2FieldValue(ByVal val As Date)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.Date2Column)
    End Sub

    ' GETEducationValue
    ''' <summary>
    ''' Gets the Column Value object from the Education field.
    ''' </summary>
    Public Function GetEducationValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.EducationColumn)
    End Function


    Public Function GetEducationFieldValue() As String
        ' Gives the same result as the Education property getter, because both read the same
        ' column.
        Return Me.GetValue(TableUtils.EducationColumn).ToString()
    End Function

    ' SETEducationValue
    '-------------------------------------------------------------------------------	
    Public Sub SetEducationFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.EducationColumn)
    End Sub


    Public Sub SetEducationFieldValue(ByVal val As String)
        ' The text is stored as given, in the same way as the Education property setter.
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EducationColumn)
    End Sub

    ' GETExplanationValue
    ''' <summary>
    ''' Gets the Column Value object from the Explanation field.
    ''' </summary>
    Public Function GetExplanationValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.ExplanationColumn)
    End Function


    Public Function GetExplanationFieldValue() As String
        ' Gives the same result as the Explanation property getter.
        Return Me.GetValue(TableUtils.ExplanationColumn).ToString()
    End Function

    ' SETExplanationValue
    '-------------------------------------------------------------------------------	
    Public Sub SetExplanationFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.ExplanationColumn)
    End Sub


    Public Sub SetExplanationFieldValue(ByVal val As String)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ExplanationColumn)
    End Sub


#End Region


#Region "Convenience methods to get field names"

    ''' <summary>
    ''' Each property repeats its typed getter and its ColumnValue-wrapping setter. A change made
    ''' through either path lands in the same stored value.
    ''' </summary>
    Public Property EmployeeNo() As String
        Get
            Return Me.GetValue(TableUtils.EmployeeNoColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(Value), TableUtils.EmployeeNoColumn)
        End Set
    End Property

    Public Property Date1() As DateTime
        Get
            Return Me.GetValue(TableUtils.Date1Column).ToDateTime()
        End Get
        Set(ByVal Value As DateTime)
            ' The date properties only accept DateTime. To set a date from text, use the String
            ' overloads of SetDate1FieldValue or SetDate2FieldValue.
            Me.SetValue(New BaseClasses.Data.ColumnValue(Value), TableUtils.Date1Column)
        End Set
    End Property

    Public Property Date2() As DateTime
        Get
            Return Me.GetValue(TableUtils.Date2Column).ToDateTime()
        End Get
        Set(ByVal Value As DateTime)
            Me.SetValue(New BaseClasses.Data.ColumnValue(Value), TableUtils.Date2Column)
        End Set
    End Property

    Public Property Education() As String
        Get
            Return Me.GetValue(TableUtils.EducationColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(Value), TableUtils.EducationColumn)
        End Set
    End Property

    Public Property Explanation() As String
        Get
            Return Me.GetValue(TableUtils.ExplanationColumn).ToString()
        End Get
        Set(ByVal Value As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(Value), TableUtils.ExplanationColumn)
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Adds no members, so its behavior is exactly that of BaseEmployeeEducationRecord. The
''' Serializable attribute applies to this class.
''' </summary>
<Serializable()> _
Public Class EmployeeEducationRecord
    Inherits BaseEmployeeEducationRecord


End Class


End Namespace
