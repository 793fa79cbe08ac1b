Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports System

Namespace Business

''' <summary>
''' Typed accessors over the ProductTree columns. Every read and write goes through GetValue or
''' SetValue with a column object taken from the shared TableUtils.
''' </summary>
Public Class BaseProductTreeRecord 
    Inherits BaseClasses.Data.PrimaryKeyRecord

#Region "Constructors"

    ''' <summary>
    ''' Both constructors are Protected, so instances come only from derived classes.
    ''' </summary>
    Protected Sub New()
        MyBase.New(TableUtils)
    End Sub

    Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
        MyBase.New(record, TableUtils)
    End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of ID0 as a ColumnValue</returns>
    Public Function GetID0Value() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.ID0Column)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of ID0 as an Integer</returns>
    Public Function GetID0FieldValue() As Integer
        ' ToInt32 cannot represent a null column. Use GetID0Value when a caller must tell null
        ' apart from a number; the same holds for the other typed getters and properties.
        Return Me.GetValue(TableUtils.ID0Column).ToInt32()
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of PARENT_ID as a ColumnValue</returns>
    Public Function GetPARENT_IDValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.PARENT_IDColumn)
    End Function

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of PARENT_ID as an Integer</returns>
    Public Function GetPARENT_IDFieldValue() As Integer
        Return Me.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
    End Function

    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <param name="val">The new value</param>
    Public Sub SetPARENT_IDFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.PARENT_IDColumn)
    End Sub

    ''' <summary>
    ''' Unlike the Category, Owner and Note string setters, this overload hands the text to
    ''' SetString instead of wrapping it in a ColumnValue. The Created string setter does the same.
    ''' </summary>
    Public Sub SetPARENT_IDFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.PARENT_IDColumn)
    End Sub

    ''' <summary>
    ''' The Double, Decimal and Long overloads store the value as given and never check that it fits
    ''' in an Integer, yet the getter and the PARENT_ID property read it back with ToInt32.
    ''' </summary>
    Public Sub SetPARENT_IDFieldValue(ByVal val As Double)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PARENT_IDColumn)
    End Sub

    Public Sub SetPARENT_IDFieldValue(ByVal val As Decimal)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PARENT_IDColumn)
    End Sub

    Public Sub SetPARENT_IDFieldValue(ByVal val As Long)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PARENT_IDColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of Category as a ColumnValue</returns>
    Public Function GetCategoryValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.CategoryColumn)
    End Function

    Public Function GetCategoryFieldValue() As String
        Return Me.GetValue(TableUtils.CategoryColumn).ToString()
    End Function

    Public Sub SetCategoryFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.CategoryColumn)
    End Sub

    Public Sub SetCategoryFieldValue(ByVal val As String)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CategoryColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of Owner as a ColumnValue</returns>
    Public Function GetOwnerValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.OwnerColumn)
    End Function

    Public Function GetOwnerFieldValue() As String
        Return Me.GetValue(TableUtils.OwnerColumn).ToString()
    End Function

    Public Sub SetOwnerFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.OwnerColumn)
    End Sub

    Public Sub SetOwnerFieldValue(ByVal val As String)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.OwnerColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of Created as a ColumnValue</returns>
    Public Function GetCreatedValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.CreatedColumn)
    End Function

    Public Function GetCreatedFieldValue() As DateTime
        Return Me.GetValue(TableUtils.CreatedColumn).ToDateTime()
    End Function

    Public Sub SetCreatedFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.CreatedColumn)
    End Sub

    Public Sub SetCreatedFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.CreatedColumn)
    End Sub

    Public Sub SetCreatedFieldValue(ByVal val As DateTime)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CreatedColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field
    ''' </summary>
    ''' <returns>value of Note as a ColumnValue</returns>
    Public Function GetNoteValue() As BaseClasses.Data.ColumnValue
        Return Me.GetValue(TableUtils.NoteColumn)
    End Function

    Public Function GetNoteFieldValue() As String
        Return Me.GetValue(TableUtils.NoteColumn).ToString()
    End Function

    Public Sub SetNoteFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Me.SetValue(val, TableUtils.NoteColumn)
    End Sub

    Public Sub SetNoteFieldValue(ByVal val As String)
        Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.NoteColumn)
    End Sub

#End Region

#Region "Convenience properties to get/set values of fields"

    ''' <summary>
    ''' ID0 has no setter anywhere in this class, so its value is never assigned through these
    ''' accessors.
    ''' </summary>
    Public ReadOnly Property ID0() As Integer
        Get
            Return Me.GetValue(TableUtils.ID0Column).ToInt32()
        End Get
    End Property

    ''' <summary>
    ''' The setter takes only an Integer. Wider values need the SetPARENT_IDFieldValue overloads.
    ''' </summary>
    Public Property PARENT_ID() As Integer
        Get
            Return Me.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
        End Get
        Set(ByVal value As Integer)
            Dim cv As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(cv, TableUtils.PARENT_IDColumn)
        End Set
    End Property

    Public Property Category() As String
        Get
            Return Me.GetValue(TableUtils.CategoryColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim cv As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(cv, TableUtils.CategoryColumn)
        End Set
    End Property

    Public Property Owner() As String
        Get
            Return Me.GetValue(TableUtils.OwnerColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim cv As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(cv, TableUtils.OwnerColumn)
        End Set
    End Property

    Public Property Created() As DateTime
        Get
            Return Me.GetValue(TableUtils.CreatedColumn).ToDateTime()
        End Get
        Set(ByVal value As DateTime)
            Dim cv As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(cv, TableUtils.CreatedColumn)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return Me.GetValue(TableUtils.NoteColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim cv As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(cv, TableUtils.NoteColumn)
        End Set
    End Property

#End Region

#Region "Other data"

    ''' <summary>
    ''' The constructors pass this field to the base constructor. As a Shared ReadOnly field it is
    ''' initialized before any instance constructor runs, so every instance shares the one
    ''' ProductTreeTable.Instance.
    ''' </summary>
    Public Shared ReadOnly TableUtils As ProductTreeTable = ProductTreeTable.Instance

#End Region

End Class

End Namespace
