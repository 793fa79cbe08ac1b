' Gives typed access to the columns of an applicant-qualification row: an identifier, a
' qualification code, a degree and explanations. Every getter, setter and property reads or writes
' through the base record's GetValue, SetValue or SetString. Each one addresses its column through
' the shared TableUtils table instance, which also describes the table to the base constructors.
' The Get...Value methods return the raw ColumnValue, while the FieldValue methods and the
' properties convert it to a .NET type.
#Region " Imports "

Option Strict On
Imports System
Imports BaseClasses.Data
Imports ZenvoVo.Data
Imports ZenvoVo.Business

#End Region

Namespace Business
Public Class BaseApplicantQualificationRecord
	Inherits BaseClasses.Data.PrimaryKeyRecord

#Region "Constructors"

	''' <summary>
	''' The base record is built against TableUtils; being a Shared field, it is initialized before
	''' any instance constructor runs.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Wraps an existing record using the same table metadata as the parameterless constructor.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

	Public Function GetID0Value() As ColumnValue
		Return GetValue(TableUtils.ID0Column)
	End Function

	Public Function GetID0FieldValue() As Integer
		' Converts with ToInt32, so callers needing the unconverted column value should use
		' GetID0Value instead.
		Return GetValue(TableUtils.ID0Column).ToInt32()
	End Function

	Public Sub SetID0FieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.ID0Column)
	End Sub

	Public Sub SetID0FieldValue(ByVal val As String)
		' For this numeric column, text goes through SetString, whereas the string setters of the
		' text columns wrap the string in a ColumnValue directly.
		SetString(val, TableUtils.ID0Column)
	End Sub

	Public Sub SetID0FieldValue(ByVal val As Double)
		SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub

	Public Sub SetID0FieldValue(ByVal val As Decimal)
		SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub

	Public Sub SetID0FieldValue(ByVal val As Long)
		SetValue(New ColumnValue(val), TableUtils.ID0Column)
	End Sub

	Public Function GetQualificationCodeValue() As ColumnValue
		Return GetValue(TableUtils.QualificationCodeColumn)
	End Function

	Public Function GetQualificationCodeFieldValue() As String
		Return GetValue(TableUtils.QualificationCodeColumn).ToString()
	End Function

	Public Sub SetQualificationCodeFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.QualificationCodeColumn)
	End Sub

	Public Sub SetQualificationCodeFieldValue(ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.QualificationCodeColumn)
	End Sub


	Public Function GetDegreeValue() As ColumnValue
		Return GetValue(TableUtils.DegreeColumn)
	End Function

	Public Function GetDegreeFieldValue() As Int16
		' Degree is read back as a 16-bit integer, even though its setters also accept Double,
		' Decimal and Long values.
		Return GetValue(TableUtils.DegreeColumn).ToInt16()
	End Function

	Public Sub SetDegreeFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.DegreeColumn)
	End Sub

	Public Sub SetDegreeFieldValue(ByVal val As String)
		SetString(val, TableUtils.DegreeColumn)
	End Sub

	Public Sub SetDegreeFieldValue(ByVal val As Double)
		SetValue(New ColumnValue(val), TableUtils.DegreeColumn)
	End Sub

	Public Sub SetDegreeFieldValue(ByVal val As Decimal)
		SetValue(New ColumnValue(val), TableUtils.DegreeColumn)
	End Sub

	Public Sub SetDegreeFieldValue(ByVal val As Long)
		SetValue(New ColumnValue(val), TableUtils.DegreeColumn)
	End Sub

	Public Function GetExplanationsValue() As ColumnValue
		Return GetValue(TableUtils.ExplanationsColumn)
	End Function

	Public Function GetExplanationsFieldValue() As String
		Return GetValue(TableUtils.ExplanationsColumn).ToString()
	End Function

	Public Sub SetExplanationsFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.ExplanationsColumn)
	End Sub

	Public Sub SetExplanationsFieldValue(ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)
	End Sub
#End Region

#Region "Convenience methods to get field names"

	''' <summary>
	''' These properties repeat the typed FieldValue methods; either form reads and writes the same
	''' column, so the two can be mixed freely.
	''' </summary>
	Public Property ID0() As Integer
		Get
			Return GetValue(TableUtils.ID0Column).ToInt32()
		End Get
		Set(ByVal val As Integer)
			SetValue(New ColumnValue(val), TableUtils.ID0Column)
		End Set
	End Property

	Public Property QualificationCode() As String
		Get
			Return GetValue(TableUtils.QualificationCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.QualificationCodeColumn)
		End Set
	End Property

	Public Property Degree() As Int16
		Get
			Return GetValue(TableUtils.DegreeColumn).ToInt16()
		End Get
		Set(ByVal val As Int16)
			SetValue(New ColumnValue(val), TableUtils.DegreeColumn)
		End Set
	End Property

	Public Property Explanations() As String
		Get
			Return GetValue(TableUtils.ExplanationsColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.ExplanationsColumn)
		End Set
	End Property

	''' <summary>
	''' Shared by all records of this type; every column reference above is resolved from this one
	''' table instance.
	''' </summary>
	Public Shared ReadOnly TableUtils As ApplicantQualificationTable = ApplicantQualificationTable.Instance
#End Region


End Class

End Namespace
