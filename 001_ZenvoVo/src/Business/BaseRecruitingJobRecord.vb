' Gives typed access to the seven columns of one recruiting-job row, on top of PrimaryKeyRecord.
' Every accessor reads or writes through the inherited GetValue and SetValue, keyed by a column
' object taken from the shared TableUtils table, so the class keeps no column state of its own.
' Each column can be reached three ways: a ColumnValue getter and setter, a String getter with a
' String setter overload, and a String property. All of them end in the same stored value. The
' constructors are Protected, so instances come only from derived classes such as
' RecruitingJobRecord.
Option Strict On

Imports System
Imports BaseClasses.Data

Namespace Business

'
' This object represents one row of data.
'
Public Class BaseRecruitingJobRecord
	Inherits PrimaryKeyRecord
#Region "Shared Fields"

	' The table that this record comes from.
	Public Shared ReadOnly TableUtils As RecruitingJobTable = RecruitingJobTable.Instance

#End Region

#Region "Constructors"

	'  Constructors
	<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:SpecifyCultureInfo")> _
	Protected Sub New()
		' Shared field initializers run before the first instance is built, so TableUtils is
		' already set when it is handed to the base constructor here; the base record is bound to
		' the job table from the start.
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds this record from an existing PrimaryKeyRecord and binds it to the same shared job
	''' table, so the column accessors below work on the copied row.
	''' </summary>
	<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303:SpecifyCultureInfo")> _
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

#Region "JobCode"

	''' <summary>
	''' The ColumnValue form returns the stored value without converting it, for callers that need
	''' more than its text.
	''' </summary>
	Public Function GetJobCodeValue() As ColumnValue
		Return GetValue(TableUtils.JobCodeColumn)
	End Function

	''' <summary>
	''' Returns the stored value's ToString() text, the same result the JobCode property getter
	''' gives.
	''' </summary>
	Public Function GetJobCodeFieldValue() As String
		Return GetValue(TableUtils.JobCodeColumn).ToString()
	End Function

	Public Sub SetJobCodeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.JobCodeColumn)
	End Sub

	''' <summary>
	''' Wraps the raw string in a new ColumnValue before storing it, so this call and setting the
	''' JobCode property leave the record in the same state.
	''' </summary>
	Public Sub SetJobCodeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.JobCodeColumn)
	End Sub


#End Region

#Region "JobName"

	Public Function GetJobNameValue() As ColumnValue
		Return GetValue(TableUtils.JobNameColumn)
	End Function

	Public Function GetJobNameFieldValue() As String
		Return GetValue(TableUtils.JobNameColumn).ToString()
	End Function

	Public Sub SetJobNameFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.JobNameColumn)
	End Sub

	Public Sub SetJobNameFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.JobNameColumn)
	End Sub


#End Region

#Region "JobTypeCode"

	Public Function GetJobTypeCodeValue() As ColumnValue
		Return GetValue(TableUtils.JobTypeCodeColumn)
	End Function

	Public Function GetJobTypeCodeFieldValue() As String
		Return GetValue(TableUtils.JobTypeCodeColumn).ToString()
	End Function

	Public Sub SetJobTypeCodeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.JobTypeCodeColumn)
	End Sub

	Public Sub SetJobTypeCodeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.JobTypeCodeColumn)
	End Sub


#End Region

#Region "JobQualifications"

	Public Function GetJobQualificationsValue() As ColumnValue
		Return GetValue(TableUtils.JobQualificationsColumn)
	End Function

	Public Function GetJobQualificationsFieldValue() As String
		Return GetValue(TableUtils.JobQualificationsColumn).ToString()
	End Function

	Public Sub SetJobQualificationsFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.JobQualificationsColumn)
	End Sub

	Public Sub SetJobQualificationsFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.JobQualificationsColumn)
	End Sub


#End Region

#Region "JobDescription"

	Public Function GetJobDescriptionValue() As ColumnValue
		Return GetValue(TableUtils.JobDescriptionColumn)
	End Function

	Public Function GetJobDescriptionFieldValue() As String
		Return GetValue(TableUtils.JobDescriptionColumn).ToString()
	End Function

	Public Sub SetJobDescriptionFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.JobDescriptionColumn)
	End Sub

	Public Sub SetJobDescriptionFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.JobDescriptionColumn)
	End Sub


#End Region

#Region "Hours"

	''' <summary>
	''' Hours is read and written here only as a ColumnValue or as text; any parsing is left to
	''' ColumnValue and the column, not done in this class.
	''' </summary>
	Public Function GetHoursValue() As ColumnValue
		Return GetValue(TableUtils.HoursColumn)
	End Function

	Public Function GetHoursFieldValue() As String
		Return GetValue(TableUtils.HoursColumn).ToString()
	End Function

	Public Sub SetHoursFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.HoursColumn)
	End Sub

	Public Sub SetHoursFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.HoursColumn)
	End Sub


#End Region

#Region "Salary"

	''' <summary>
	''' Salary follows the same pattern as Hours: the String overloads pass the text through
	''' unchanged inside a ColumnValue, with no numeric check in this class.
	''' </summary>
	Public Function GetSalaryValue() As ColumnValue
		Return GetValue(TableUtils.SalaryColumn)
	End Function

	Public Function GetSalaryFieldValue() As String
		Return GetValue(TableUtils.SalaryColumn).ToString()
	End Function

	Public Sub SetSalaryFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.SalaryColumn)
	End Sub

	Public Sub SetSalaryFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.SalaryColumn)
	End Sub


#End Region

#End Region

#Region "Convenience methods to get field names"

	''' <summary>
	''' These properties repeat the String get and set paths of the Field methods above, so either
	''' style can be used for the same column; a change to one path should be made to both.
	''' </summary>
	Public Property JobCode() As String
		Get
			Return GetValue(TableUtils.JobCodeColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.JobCodeColumn)
		End Set
	End Property

	Public Property JobName() As String
		Get
			Return GetValue(TableUtils.JobNameColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.JobNameColumn)
		End Set
	End Property

	Public Property JobTypeCode() As String
		Get
			Return GetValue(TableUtils.JobTypeCodeColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.JobTypeCodeColumn)
		End Set
	End Property

	Public Property JobQualifications() As String
		Get
			Return GetValue(TableUtils.JobQualificationsColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.JobQualificationsColumn)
		End Set
	End Property

	Public Property JobDescription() As String
		Get
			Return GetValue(TableUtils.JobDescriptionColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.JobDescriptionColumn)
		End Set
	End Property

	Public Property Hours() As String
		Get
			Return GetValue(TableUtils.HoursColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.HoursColumn)
		End Set
	End Property

	Public Property Salary() As String
		Get
			Return GetValue(TableUtils.SalaryColumn).ToString()
		End Get
		Set
			SetValue(New ColumnValue(Value), TableUtils.SalaryColumn)
		End Set
	End Property

#End Region

End Class

End Namespace
