#Region "Imports statements"

Option Strict On

Imports BaseClasses
Imports System

Imports BaseClasses.Data

#End Region

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="EmployeeExperianceRecord"></see> class.
''' </summary>
''' <remarks>
''' This class contains the base functionality for the <see cref="EmployeeExperianceRecord"></see> class,
''' which is the class that client code should normally use.
''' </remarks>
''' 
''' <seealso cref="EmployeeExperianceRecord"></seealso>
Public Class BaseEmployeeExperianceRecord
	Inherits PrimaryKeyRecord

	''' <summary>
	''' Binds the new record to the shared TableUtils handle. TableUtils is a Shared ReadOnly field,
	''' so it is set before any instance is built. Every record of this type therefore points at the
	''' same table object.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds this record from an existing PrimaryKeyRecord, again against the shared TableUtils
	''' table.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub

#Region "Convenience methods to get/set values of fields"

#Region "Convenience methods for database field EmployeeNo"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetEmployeeNoValue() As ColumnValue
		' Returns the raw ColumnValue. The FieldValue variants below convert it to String or
		' DateTime.
		Return GetValue(TableUtils.EmployeeNoColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetEmployeeNoFieldValue() As String
	
		Return GetValue(TableUtils.EmployeeNoColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetEmployeeNoFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.EmployeeNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetEmployeeNoFieldValue (ByVal val As String)
		' Wraps the string directly in a ColumnValue. The EmployeeNo property setter writes the
		' same column the same way, so both paths must change together.
		SetValue(New ColumnValue(val), TableUtils.EmployeeNoColumn)
	End Sub

#End Region

#Region "Convenience methods for database field Date1"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetDate1Value() As ColumnValue
		Return GetValue(TableUtils.Date1Column)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetDate1FieldValue() As System.DateTime
	
		Return GetValue(TableUtils.Date1Column).ToDateTime
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetDate1FieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.Date1Column)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetDate1FieldValue (ByVal val As String)
		' Unlike the text columns, a date given as text goes to SetString with the date column.
		' The string is not stored as a ColumnValue, so turning the text into a date is left to
		' SetString.
		SetString(val, TableUtils.Date1Column)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetDate1FieldValue (ByVal val As System.DateTime)
		SetValue(New ColumnValue(val), TableUtils.Date1Column)
	End Sub

#End Region

#Region "Convenience methods for database field Date2"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetDate2Value() As ColumnValue
		Return GetValue(TableUtils.Date2Column)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetDate2FieldValue() As System.DateTime
	
		Return GetValue(TableUtils.Date2Column).ToDateTime
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetDate2FieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.Date2Column)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetDate2FieldValue (ByVal val As String)
		' Same as Date1: date text goes through SetString, not a string ColumnValue.
		SetString(val, TableUtils.Date2Column)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetDate2FieldValue (ByVal val As System.DateTime)
		SetValue(New ColumnValue(val), TableUtils.Date2Column)
	End Sub

#End Region

#Region "Convenience methods for database field Experiance"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetExperianceValue() As ColumnValue
		Return GetValue(TableUtils.ExperianceColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetExperianceFieldValue() As String
	
		Return GetValue(TableUtils.ExperianceColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetExperianceFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.ExperianceColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetExperianceFieldValue (ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.ExperianceColumn)
	End Sub

#End Region

#Region "Convenience methods for database field Explanation"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetExplanationValue() As ColumnValue
		Return GetValue(TableUtils.ExplanationColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetExplanationFieldValue() As String
	
		Return GetValue(TableUtils.ExplanationColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetExplanationFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.ExplanationColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetExplanationFieldValue (ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.ExplanationColumn)
	End Sub

#End Region


#End Region

#Region "Convenience methods to get field names"

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property EmployeeNo() As String
		Get
			' Reads the same column and value as GetEmployeeNoFieldValue.
			Return GetValue(TableUtils.EmployeeNoColumn).ToString()
		End Get
		Set (Value As String)
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.EmployeeNoColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property Date1() As System.DateTime
		Get
			Return GetValue(TableUtils.Date1Column).ToDateTime()
		End Get
		Set (Value As System.DateTime)
			' A DateTime cannot hold Nothing in Visual Basic, so assigning Nothing here passes
			' DateTime.MinValue. This setter always writes a concrete date.
			Dim cv As ColumnValue = New ColumnValue(value)
			SetValue(cv, TableUtils.Date1Column)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property Date2() As System.DateTime
		Get
			Return GetValue(TableUtils.Date2Column).ToDateTime()
		End Get
		Set (Value As System.DateTime)
			' Same as Date1: Nothing arrives here as DateTime.MinValue.
			Dim cv As ColumnValue = New ColumnValue(value)
			SetValue(cv, TableUtils.Date2Column)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property Experiance() As String
		Get
			Return GetValue(TableUtils.ExperianceColumn).ToString()
		End Get
		Set (Value As String)
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.ExperianceColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property Explanation() As String
		Get
			Return GetValue(TableUtils.ExplanationColumn).ToString()
		End Get
		Set (Value As String)
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.ExplanationColumn)
		End Set
	End Property

#End Region


#Region "Class Constants"
	
	' This defines a handle to table the columns refer to
	Public Shared ReadOnly TableUtils As EmployeeExperianceTable = EmployeeExperianceTable.Instance
	
#End Region

End Class
End Namespace
