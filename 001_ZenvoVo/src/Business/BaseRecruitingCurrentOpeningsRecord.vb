' Gives typed access to the four columns of a recruiting current-openings row (ID0, Date0, Title
' and Explantions) on top of a primary-key record tied to the shared
' RecruitingCurrentOpeningsTable instance. Each column has a getter that returns the raw
' ColumnValue, a getter that converts it, overloaded setters, and a property that reads and writes
' the same column, so the method and property styles are interchangeable. Every accessor names its
' column through TableUtils, whose column objects decide which field is touched.
Imports Microsoft.VisualBasic
Imports System
Imports ZenvoVo.Business

Namespace Business
Public Class BaseRecruitingCurrentOpeningsRecord
    Inherits BaseClasses.Data.PrimaryKeyRecord

    Protected Sub New()
        ' The shared TableUtils field is initialized before any instance constructor runs, so the
        ' base class always receives the table instance here.
        MyBase.New(TableUtils)
    End Sub

    Protected Sub New(record As BaseClasses.Data.PrimaryKeyRecord)
        ' Passes an existing record to the base constructor together with this table's metadata.
        MyBase.New(record, TableUtils)
    End Sub

#Region "Convenience methods to get/set values of fields"

    ' id0
    Public Function GetID0Value() As BaseClasses.Data.ColumnValue
        ' Returns the column value unconverted, so a caller can inspect it before choosing a
        ' conversion, unlike GetID0FieldValue, which converts at once with ToInt32.
        Return Me.GetValue(TableUtils.ID0Column)
    End Function

    Public Function GetID0FieldValue() As Integer
        Return Me.GetValue(TableUtils.ID0Column).ToInt32()
    End Function

    Public Sub SetID0FieldValue(val As BaseClasses.Data.ColumnValue)
        SetValue(val, TableUtils.ID0Column)
    End Sub

    Public Sub SetID0FieldValue(val As String)
        ' String input goes through SetString, while the numeric overloads below wrap the value in
        ' a ColumnValue first.
        SetString(val, TableUtils.ID0Column)
    End Sub
    
    Public Sub SetID0FieldValue(val As Double)
        SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ID0Column)
    End Sub
    
    Public Sub SetID0FieldValue(val As Decimal)
        SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ID0Column)
    End Sub
    
    Public Sub SetID0FieldValue(val As Long)
        SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ID0Column)
    End Sub
    
    
    ' date0
    Public Function GetDate0Value() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.Date0Column)
    End Function

    Public Function GetDate0FieldValue() As Date
        Return Me.GetValue(TableUtils.Date0Column).ToDateTime()
    End Function

    Public Sub SetDate0FieldValue(val As BaseClasses.Data.ColumnValue)
        SetValue(val, TableUtils.Date0Column)
    End Sub

    Public Sub SetDate0FieldValue(val As String)
        ' Like the ID0 string setter, this uses SetString instead of building a ColumnValue from
        ' the text.
        SetString(val, TableUtils.Date0Column)
    End Sub
    
    Public Sub SetDate0FieldValue(val As Date)
        SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.Date0Column)
    End Sub
    
    
    ' title
    Public Function GetTitleValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.TitleColumn)
    End Function

    Public Function GetTitleFieldValue() As String
        Return Me.GetValue(TableUtils.TitleColumn).ToString()
    End Function

    Public Sub SetTitleFieldValue(val As BaseClasses.Data.ColumnValue)
        SetValue(val, TableUtils.TitleColumn)
    End Sub

    Public Sub SetTitleFieldValue(val As String)
        ' Unlike the ID0 and Date0 string setters, the text is wrapped in a ColumnValue directly
        ' rather than handed to SetString.
        SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.TitleColumn)
    End Sub
    
    ' explantions
    Public Function GetExplantionsValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.ExplantionsColumn)
    End Function

    Public Function GetExplantionsFieldValue() As String
        Return Me.GetValue(TableUtils.ExplantionsColumn).ToString()
    End Function

    Public Sub SetExplantionsFieldValue(val As BaseClasses.Data.ColumnValue)
        SetValue(val, TableUtils.ExplantionsColumn)
    End Sub

    Public Sub SetExplantionsFieldValue(val As String)
        SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ExplantionsColumn)
    End Sub
    
#End Region


#Region "Convenience methods to get field names"

    ' id0
    Public Property ID0() As Integer
        Get
            ' Performs the same read as GetID0FieldValue, so the property and method forms always
            ' agree on the column they use.
            Return Me.GetValue(TableUtils.ID0Column).ToInt32()
        End Get
        Set (value As Integer)
            SetValue(New BaseClasses.Data.ColumnValue(value), TableUtils.ID0Column)
        End Set
    End Property


    ' date0
    Public Property Date0() As Date
        Get
            Return Me.GetValue(TableUtils.Date0Column).ToDateTime()
        End Get
        Set (value As Date)
            SetValue(New BaseClasses.Data.ColumnValue(value), TableUtils.Date0Column)
        End Set
    End Property
       
    ' title
    Public Property Title() As String
        Get
            Return Me.GetValue(TableUtils.TitleColumn).ToString()
        End Get
        Set (value As String)
            SetValue(New BaseClasses.Data.ColumnValue(value), TableUtils.TitleColumn)
        End Set
    End Property
       
    ' explantions
    Public Property Explantions() As String
        Get
            Return Me.GetValue(TableUtils.ExplantionsColumn).ToString()
        End Get
        Set (value As String)
            SetValue(New BaseClasses.Data.ColumnValue(value), TableUtils.ExplantionsColumn)
        End Set
    End Property
      
#End Region


    ''' <summary>
    ''' Shadows any inherited TableUtils, so every accessor and both constructors resolve columns
    ''' against the one RecruitingCurrentOpeningsTable instance.
    ''' </summary>
    Public Shared Shadows ReadOnly TableUtils As RecruitingCurrentOpeningsTable = RecruitingCurrentOpeningsTable.Instance

End Class

End Namespace
