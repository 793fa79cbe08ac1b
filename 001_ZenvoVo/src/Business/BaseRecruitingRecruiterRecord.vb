' Gives typed access to three columns of one recruiter row: code, name and notes. Each accessor
' goes through the inherited GetValue and SetValue with a column object from the shared
' RecruitingRecruiterTable instance, so the class holds no values itself. The ColumnValue,
' String-method and property forms of a column all read and write the same stored value. The
' constructors are Protected and are reached through derived classes.
Option Strict On

Imports System
Imports BaseClasses.Data

Namespace Business

'
' This object represents one row of data.
'
Public Class BaseRecruitingRecruiterRecord
	Inherits PrimaryKeyRecord
#Region "Shared Fields"

	' The table that this record comes from.
	Public Shared ReadOnly TableUtils As RecruitingRecruiterTable = RecruitingRecruiterTable.Instance

#End Region

#Region "Constructors"

	'  Constructors
	<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:SpecifyCultureInfo")> _
	Protected Sub New()
		' TableUtils is a shared field, so it is initialized before this first instance
		' constructor passes it to the base class.
		MyBase.New(TableUtils)
	End Sub

	<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:SpecifyCultureInfo")> _
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		' Binds a copy of an existing record to the recruiter table so the accessors below can
		' read its columns.
		MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

#Region "RecruiterCode"

	''' <summary>
	''' Returns the stored value unconverted; GetRecruiterCodeFieldValue gives its text instead.
	''' </summary>
	Public Function GetRecruiterCodeValue() As ColumnValue
		Return GetValue(TableUtils.RecruiterCodeColumn)
	End Function

	Public Function GetRecruiterCodeFieldValue() As String
		' Returns the column's ToString() text.
		Return GetValue(TableUtils.RecruiterCodeColumn).ToString()
	End Function

	''' <summary>
	''' Stores the given ColumnValue as is; the String overload below wraps its argument in a new
	''' ColumnValue first.
	''' </summary>
	Public Sub SetRecruiterCodeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.RecruiterCodeColumn)
	End Sub

	Public Sub SetRecruiterCodeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.RecruiterCodeColumn)
	End Sub


#End Region

#Region "RecruiterName"

	Public Function GetRecruiterNameValue() As ColumnValue
		Return GetValue(TableUtils.RecruiterNameColumn)
	End Function

	Public Function GetRecruiterNameFieldValue() As String
		Return GetValue(TableUtils.RecruiterNameColumn).ToString()
	End Function

	Public Sub SetRecruiterNameFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.RecruiterNameColumn)
	End Sub

	Public Sub SetRecruiterNameFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.RecruiterNameColumn)
	End Sub


#End Region

#Region "Notes"

	Public Function GetNotesValue() As ColumnValue
		Return GetValue(TableUtils.NotesColumn)
	End Function

	Public Function GetNotesFieldValue() As String
		Return GetValue(TableUtils.NotesColumn).ToString()
	End Function

	Public Sub SetNotesFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.NotesColumn)
	End Sub

	Public Sub SetNotesFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.NotesColumn)
	End Sub


#End Region

#End Region

#Region "Convenience methods to get field names"

	''' <summary>
	''' Same String paths as the Field methods above, offered as properties; setting one form is the
	''' same as calling the other.
	''' </summary>
	Public Property RecruiterCode() As String
		Get
			Return GetValue(TableUtils.RecruiterCodeColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.RecruiterCodeColumn)
		End Set
	End Property

	Public Property RecruiterName() As String
		Get
			Return GetValue(TableUtils.RecruiterNameColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.RecruiterNameColumn)
		End Set
	End Property

	Public Property Notes() As String
		Get
			Return GetValue(TableUtils.NotesColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.NotesColumn)
		End Set
	End Property

#End Region

End Class

End Namespace
