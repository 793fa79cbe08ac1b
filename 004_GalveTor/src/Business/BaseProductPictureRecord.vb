' Gives typed read and write access to two columns of a primary-key record: a text product code
' and a binary picture. Every accessor finds its column through the shared TableUtils object, so
' the property and the method overloads for a column read and write the same stored value.
Imports System
Imports System.Configuration.ConfigurationManager
Imports System.Web

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

Public Class BaseProductPictureRecord
    Inherits PrimaryKeyRecord

    ''' <summary>
    ''' Binds the new record to the shared table object. Because this constructor is protected,
    ''' instances come from derived classes.
    ''' </summary>
    Protected Sub New()
        MyBase.New(TableUtils)
    End Sub

    ''' <summary>
    ''' Builds this record from an existing record, still bound to the same shared table object.
    ''' </summary>
    Protected Sub New(ByVal record As PrimaryKeyRecord)
        MyBase.New(record, TableUtils)
    End Sub

    Public Function GetProductCodeValue() As ColumnValue
        Return Me.GetValue(TableUtils.ProductCodeColumn)
    End Function

    ''' <summary>
    ''' Returns the column as text by calling ToString on the ColumnValue, not the raw value.
    ''' </summary>
    Public Function GetProductCodeFieldValue() As String
        Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()
    End Function

    Public Sub SetProductCodeFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.ProductCodeColumn)
    End Sub

    Public Sub SetProductCodeFieldValue(ByVal val As String)
        Me.SetValue(New ColumnValue(val), TableUtils.ProductCodeColumn)
    End Sub

    Public Function GetPictureValue() As ColumnValue
        Return Me.GetValue(TableUtils.PictureColumn)
    End Function

    Public Function GetPictureFieldValue() As Byte()
        Return Me.GetValue(TableUtils.PictureColumn).ToBinary()
    End Function

    Public Sub SetPictureFieldValue(ByVal val As ColumnValue)
        Me.SetValue(val, TableUtils.PictureColumn)
    End Sub

    ''' <summary>
    ''' Unlike the other setters, this one passes a string through SetString instead of wrapping it
    ''' in a new ColumnValue.
    ''' </summary>
    Public Sub SetPictureFieldValue(ByVal val As String)
        Me.SetString(val, TableUtils.PictureColumn)
    End Sub

    Public Sub SetPictureFieldValue(ByVal val As Byte())
        Me.SetValue(New ColumnValue(val), TableUtils.PictureColumn)
    End Sub

    Public Property ProductCode() As String
        Get
            Return Me.GetValue(TableUtils.ProductCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim colValue As ColumnValue = New ColumnValue(value)
            Me.SetValue(colValue, TableUtils.ProductCodeColumn)
        End Set
    End Property

    Public Property Picture() As Byte()
        Get
            Return Me.GetValue(TableUtils.PictureColumn).ToBinary()
        End Get
        Set(ByVal value As Byte())
            Dim colValue As ColumnValue = New ColumnValue(value)
            Me.SetValue(colValue, TableUtils.PictureColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is a Shared field, so it is initialized before any instance is built, and the
    ''' constructors above can pass it to MyBase.New.
    ''' </summary>
    Public Shared ReadOnly TableUtils As ProductPictureTable = ProductPictureTable.Instance

End Class
End Namespace
