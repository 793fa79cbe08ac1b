Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business


#Region "BaseRecruitingCurrentOpeningsDetailRecord"

	''' <summary>
	''' Typed record for one row of the current-openings detail table. Every accessor finds its
	''' column through TableUtils, so all records share the one table definition held by the table
	''' singleton.
	''' </summary>
	Public Class BaseRecruitingCurrentOpeningsDetailRecord
		Inherits PrimaryKeyRecord

#Region "Convenience methods to get/set values of fields"

#Region "ID0 field convenience methods"

		''' <summary>
		''' This returns the typed column value from the column in this record.
		''' </summary>
		Public Function GetID0Value() As ColumnValue
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.ID0Column)
		End Function

		''' <summary>
		''' This public accessor is provided to get the value of the column in this record. 
		''' </summary>
		Public Function GetID0FieldValue() As Integer
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.ID0Column).ToInt32()
		End Function

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetID0FieldValue(ByVal val As ColumnValue)
			' Stores the ColumnValue as given. The typed overloads below all end in SetValue or
			' SetString on this same column.
			Me.SetValue(val, TableUtils.ID0Column)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetID0FieldValue(ByVal val As String)
			' Unlike the other string setters in this class, this one calls SetString instead of
			' wrapping the text in a ColumnValue. Handling of the text is left to the base record.
			Me.SetString(val, TableUtils.ID0Column)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetID0FieldValue(ByVal val As Double)
			' The Double, Decimal and Int64 overloads all wrap the number in a ColumnValue. Every
			' reader goes through ToInt32, so callers always get the value back as an Integer.
			Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetID0FieldValue(ByVal val As Decimal)
			' Same as the Double overload; only the ColumnValue constructor chosen differs.
			Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetID0FieldValue(ByVal val As Int64)
			' Int64 accepts values wider than the Integer that ID0 and GetID0FieldValue return.
			Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
		End Sub

#End Region

#Region "JobCode field convenience methods"

		''' <summary>
		''' This returns the typed column value from the column in this record.
		''' </summary>
		Public Function GetJobCodeValue() As ColumnValue
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.JobCodeColumn)
		End Function

		''' <summary>
		''' This public accessor is provided to get the value of the column in this record. 
		''' </summary>
		Public Function GetJobCodeFieldValue() As String
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.JobCodeColumn).ToString()
		End Function

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetJobCodeFieldValue(ByVal val As ColumnValue)
			Me.SetValue(val, TableUtils.JobCodeColumn)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetJobCodeFieldValue(ByVal val As String)
			' The string setter and the JobCode property both wrap the text in a new ColumnValue,
			' so either path stores the same value.
			Me.SetValue(New ColumnValue(val), TableUtils.JobCodeColumn)
		End Sub

#End Region

#Region "Reference field convenience methods"

		''' <summary>
		''' This returns the typed column value from the column in this record.
		''' </summary>
		Public Function GetReferenceValue() As ColumnValue
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.ReferenceColumn)
		End Function

		''' <summary>
		''' This public accessor is provided to get the value of the column in this record. 
		''' </summary>
		Public Function GetReferenceFieldValue() As String
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.ReferenceColumn).ToString()
		End Function

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetReferenceFieldValue(ByVal val As ColumnValue)
			Me.SetValue(val, TableUtils.ReferenceColumn)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetReferenceFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.ReferenceColumn)
		End Sub

#End Region

#Region "RecruiterCode field convenience methods"

		''' <summary>
		''' This returns the typed column value from the column in this record.
		''' </summary>
		Public Function GetRecruiterCodeValue() As ColumnValue
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.RecruiterCodeColumn)
		End Function

		''' <summary>
		''' This public accessor is provided to get the value of the column in this record. 
		''' </summary>
		Public Function GetRecruiterCodeFieldValue() As String
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.RecruiterCodeColumn).ToString()
		End Function

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetRecruiterCodeFieldValue(ByVal val As ColumnValue)
			Me.SetValue(val, TableUtils.RecruiterCodeColumn)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetRecruiterCodeFieldValue(ByVal val As String)
			' RecruiterCode is stored as text, and nothing in this record checks it against a
			' recruiter.
			Me.SetValue(New ColumnValue(val), TableUtils.RecruiterCodeColumn)
		End Sub

#End Region

#Region "DepartmentCode field convenience methods"

		''' <summary>
		''' This returns the typed column value from the column in this record.
		''' </summary>
		Public Function GetDepartmentCodeValue() As ColumnValue
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.DepartmentCodeColumn)
		End Function

		''' <summary>
		''' This public accessor is provided to get the value of the column in this record. 
		''' </summary>
		Public Function GetDepartmentCodeFieldValue() As String
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.DepartmentCodeColumn).ToString()
		End Function

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetDepartmentCodeFieldValue(ByVal val As ColumnValue)
			Me.SetValue(val, TableUtils.DepartmentCodeColumn)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetDepartmentCodeFieldValue(ByVal val As String)
			' DepartmentCode is stored as text like the other codes; no lookup or validation
			' happens in this record.
			Me.SetValue(New ColumnValue(val), TableUtils.DepartmentCodeColumn)
		End Sub

#End Region

#Region "JobDescription field convenience methods"

		''' <summary>
		''' This returns the typed column value from the column in this record.
		''' </summary>
		Public Function GetJobDescriptionValue() As ColumnValue
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.JobDescriptionColumn)
		End Function

		''' <summary>
		''' This public accessor is provided to get the value of the column in this record. 
		''' </summary>
		Public Function GetJobDescriptionFieldValue() As String
			' Note: we call GetValue here because checking for nulls is done there
			Return Me.GetValue(TableUtils.JobDescriptionColumn).ToString()
		End Function

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetJobDescriptionFieldValue(ByVal val As ColumnValue)
			Me.SetValue(val, TableUtils.JobDescriptionColumn)
		End Sub

		''' <summary>
		''' This public accessor is provided to set the value of the column in this record.
		''' </summary>
		Public Sub SetJobDescriptionFieldValue(ByVal val As String)
			' No length check happens here; the text goes to the column as given.
			Me.SetValue(New ColumnValue(val), TableUtils.JobDescriptionColumn)
		End Sub

#End Region

#End Region

#Region "Convenience methods to get field names"

		''' <summary>
		''' This property provides direct access to the value of the record's ID0 field.
		''' </summary>
		Public Property ID0() As Integer
			Get
				' Note: we call GetValue here because checking for nulls is done there
				Return Me.GetValue(TableUtils.ID0Column).ToInt32()
			End Get
			Set(ByVal val As Integer)
				' The Integer setter is the only ID0 write that cannot carry a value outside
				' Integer range.
				Me.SetValue(New ColumnValue(val), TableUtils.ID0Column)
			End Set
		End Property

		''' <summary>
		''' This property provides direct access to the value of the record's JobCode field.
		''' </summary>
		Public Property JobCode() As String
			Get
				' Note: we call GetValue here because checking for nulls is done there
				Return Me.GetValue(TableUtils.JobCodeColumn).ToString()
			End Get
			Set(ByVal val As String)
				' Same storage path as SetJobCodeFieldValue(String).
				Me.SetValue(New ColumnValue(val), TableUtils.JobCodeColumn)
			End Set
		End Property

		''' <summary>
		''' This property provides direct access to the value of the record's Reference field.
		''' </summary>
		Public Property Reference() As String
			Get
				' Note: we call GetValue here because checking for nulls is done there
				Return Me.GetValue(TableUtils.ReferenceColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.ReferenceColumn)
			End Set
		End Property

		''' <summary>
		''' This property provides direct access to the value of the record's RecruiterCode field.
		''' </summary>
		Public Property RecruiterCode() As String
			Get
				' Note: we call GetValue here because checking for nulls is done there
				Return Me.GetValue(TableUtils.RecruiterCodeColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.RecruiterCodeColumn)
			End Set
		End Property

		''' <summary>
		''' This property provides direct access to the value of the record's DepartmentCode field.
		''' </summary>
		Public Property DepartmentCode() As String
			Get
				' Note: we call GetValue here because checking for nulls is done there
				Return Me.GetValue(TableUtils.DepartmentCodeColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.DepartmentCodeColumn)
			End Set
		End Property

		''' <summary>
		''' This property provides direct access to the value of the record's JobDescription field.
		''' </summary>
		Public Property JobDescription() As String
			Get
				' Note: we call GetValue here because checking for nulls is done there
				Return Me.GetValue(TableUtils.JobDescriptionColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.JobDescriptionColumn)
			End Set
		End Property

#End Region

#Region "Static convenience values"

		''' <summary>
		''' This is a Shared field, so it is set when the class is first used, before any
		''' constructor below passes it to the base record. All records therefore bind to the one
		''' RecruitingCurrentOpeningsDetailTable.Instance.
		''' </summary>
		Public Shared ReadOnly TableUtils As RecruitingCurrentOpeningsDetailTable = RecruitingCurrentOpeningsDetailTable.Instance

#End Region

#Region "Constructors"

		''' <summary>
		''' This is only called internally to create a new instance of the object, designed to work with the object model.
		''' </summary>
		Protected Sub New()
			' Creates an empty record bound to the table definition. Protected, so callers cannot
			' create records directly; only this class and derived classes can.
			MyBase.New(TableUtils)
		End Sub

		''' <summary>
		''' This is only called internally to create a new instance of the object, designed to work with the object model.
		''' </summary>
		Protected Sub New(ByVal record As PrimaryKeyRecord)
			' Wraps an existing PrimaryKeyRecord as this typed record, bound to the same table
			' definition.
			MyBase.New(record, TableUtils)
		End Sub

#End Region

	End Class

#End Region

End Namespace
