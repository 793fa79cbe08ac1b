' Wraps one row of the distribution table as a primary-key record and exposes five of its columns
' through typed accessors: DocumentNo, RevisionNo, Recipient, ReadDate and Note. Every accessor
' hands the matching column object from the shared TableUtils to the base class's GetValue,
' SetValue or SetString, so the base record holds the actual values. Each column can be read or
' written as a raw ColumnValue, as a converted field value, or through a property. All of these
' forms address the same column, so a value set through one form reads back through any other.
Imports System
Imports System.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Util

Namespace Business

' This is the Base Business Object - its intended use is to abstract
' the record class functionality in such a way that you can make
' changes to your data model without impacting the Business Objects
' in your application. 

Public Class BaseDistributionRecord
		Inherits BaseClasses.Data.PrimaryKeyRecord

#Region "Class Constructor"

	''' <summary>
	''' Protected, so only derived classes construct records; both constructors hand the base class
	''' the shared table, cast to PrimaryKeyTable. The shared field is initialised when the class is
	''' first used, before any instance constructor runs, so it is already set here.
	''' </summary>
	Protected Sub New()
	        MyBase.New(CType(TableUtils, PrimaryKeyTable))
	End Sub
	
	''' <summary>
	''' Wraps an existing record, pairing it with the same shared table that the parameterless
	''' constructor uses.
	''' </summary>
	Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
	        MyBase.New(record, CType(TableUtils, PrimaryKeyTable))		
	End Sub

#End Region

#Region "GetValue Functions"

	
	''' <summary>
	''' Returns the stored ColumnValue without conversion; the FieldValue getter below calls
	''' ToString on this same result.
	''' </summary>
	Public Function GetDocumentNoValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.DocumentNoColumn)
	End Function

	Public Function GetDocumentNoFieldValue() As String
		Return MyBase.GetValue(TableUtils.DocumentNoColumn).ToString()
	End Function

	Public Sub SetDocumentNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.DocumentNoColumn)
	End Sub
	
	Public Sub SetDocumentNoFieldValue(ByVal val As String)
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DocumentNoColumn)
	End Sub

	
	Public Function GetRevisionNoValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.RevisionNoColumn)
	End Function

	Public Function GetRevisionNoFieldValue() As String
		Return MyBase.GetValue(TableUtils.RevisionNoColumn).ToString()
	End Function

	Public Sub SetRevisionNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.RevisionNoColumn)
	End Sub
	
	Public Sub SetRevisionNoFieldValue(ByVal val As String)
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.RevisionNoColumn)
	End Sub

	
	Public Function GetRecipientValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.RecipientColumn)
	End Function

	Public Function GetRecipientFieldValue() As String
		Return MyBase.GetValue(TableUtils.RecipientColumn).ToString()
	End Function

	Public Sub SetRecipientFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.RecipientColumn)
	End Sub
	
	Public Sub SetRecipientFieldValue(ByVal val As String)
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.RecipientColumn)
	End Sub

	
	Public Function GetReadDateValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ReadDateColumn)
	End Function

	''' <summary>
	''' Converts the stored value with ToDateTime, the same conversion that the ReadDate property
	''' getter uses.
	''' </summary>
	Public Function GetReadDateFieldValue() As Date
		Return MyBase.GetValue(TableUtils.ReadDateColumn).ToDateTime()
	End Function

	Public Sub SetReadDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.ReadDateColumn)
	End Sub
	
	''' <summary>
	''' Unlike the other string setters, this one does not wrap the text in a ColumnValue. It passes
	''' the text to the base SetString, which is left to turn it into a value for the date column.
	''' </summary>
	Public Sub SetReadDateFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.ReadDateColumn)
	End Sub
	
	''' <summary>
	''' Wraps the Date in a ColumnValue, the same path the ReadDate property setter takes.
	''' </summary>
	Public Sub SetReadDateFieldValue(ByVal val As Date)
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ReadDateColumn)
	End Sub

	
	Public Function GetNoteValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.NoteColumn)
	End Function

	Public Function GetNoteFieldValue() As String
		Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
	End Function

	Public Sub SetNoteFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.NoteColumn)
	End Sub
	
	Public Sub SetNoteFieldValue(ByVal val As String)
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.NoteColumn)
	End Sub


#End Region

#Region "Convenience methods to get/set values of fields"

	
    ''' <summary>
    ''' Each property repeats the field-value methods: Get matches the FieldValue getter, and Set
    ''' matches the String or Date setter. A value written here therefore reads back through
    ''' GetDocumentNoValue and its counterparts.
    ''' </summary>
    Public Property DocumentNo() As String
        Get
            Return MyBase.GetValue(TableUtils.DocumentNoColumn).ToString()
        End Get
        Set(ByVal val As String)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DocumentNoColumn)
        End Set
    End Property

	
    Public Property RevisionNo() As String
        Get
            Return MyBase.GetValue(TableUtils.RevisionNoColumn).ToString()
        End Get
        Set(ByVal val As String)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.RevisionNoColumn)
        End Set
    End Property

	
    Public Property Recipient() As String
        Get
            Return MyBase.GetValue(TableUtils.RecipientColumn).ToString()
        End Get
        Set(ByVal val As String)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.RecipientColumn)
        End Set
    End Property

	
    ''' <summary>
    ''' Set accepts only a Date, so unlike SetReadDateFieldValue(String) it never goes through
    ''' SetString.
    ''' </summary>
    Public Property ReadDate() As Date
        Get
            Return MyBase.GetValue(TableUtils.ReadDateColumn).ToDateTime()
        End Get
        Set(ByVal val As Date)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ReadDateColumn)
        End Set
    End Property

	
    Public Property Note() As String
        Get
            Return MyBase.GetValue(TableUtils.NoteColumn).ToString()
        End Get
        Set(ByVal val As String)
            MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.NoteColumn)
        End Set
    End Property

#End Region

#Region "Class Variables"

	''' <summary>
	''' One shared table instance serves every record of this class. The constructors pass it to the
	''' base record, and every accessor takes its column objects from it.
	''' </summary>
	Public Shared ReadOnly TableUtils As DistributionTable = DistributionTable.Instance

#End Region

End Class
End Namespace
