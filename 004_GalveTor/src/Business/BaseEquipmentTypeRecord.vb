' Gives typed read and write access to the TypeCode, TypeName and Notes columns of one equipment
' type row, on top of the generic PrimaryKeyRecord storage. Every accessor takes its column from
' the shared TableUtils object and then calls the inherited GetValue or SetValue, so the field
' methods and the properties below reach the same stored values. String overloads wrap the text in
' a new ColumnValue before storing it, while ColumnValue overloads store the value as given. Both
' constructors are Protected, so records are created through a subclass.
Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Data
Imports System

Imports GalveTor.Business

Namespace Business

' Do not modify this class. Any changes you make will be lost. Use the [EquipmentTypeRecord] subclass for your customizations.
Public Class BaseEquipmentTypeRecord
	Inherits PrimaryKeyRecord

	''' <summary>
	''' Shared by every instance: both constructors pass it to the base record, and each accessor
	''' gets its column object from it, so all records of this class are bound to one table
	''' definition.
	''' </summary>
	Public Shared ReadOnly TableUtils As EquipmentTypeTable = EquipmentTypeTable.Instance

	' Constructor
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds a record from an existing PrimaryKeyRecord and still binds it to this class's table.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub

	' Field TypeCode

	Public Function GetTypeCodeValue() As ColumnValue 
		Return Me.GetValue(TableUtils.TypeCodeColumn)
	End Function

	Public Function GetTypeCodeFieldValue() As String
		' Converts the column value with ToString, so callers always get text; use
		' GetTypeCodeValue to keep the ColumnValue itself. The other FieldValue getters work the
		' same way.
		Return Me.GetValue(TableUtils.TypeCodeColumn).ToString()
	End Function

	Public Sub SetTypeCodeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.TypeCodeColumn)
	End Sub

	Public Sub SetTypeCodeFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.TypeCodeColumn)
	End Sub
	
	' Field TypeName

	Public Function GetTypeNameValue() As ColumnValue 
		Return Me.GetValue(TableUtils.TypeNameColumn)
	End Function

	Public Function GetTypeNameFieldValue() As String
		Return Me.GetValue(TableUtils.TypeNameColumn).ToString()
	End Function

	Public Sub SetTypeNameFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.TypeNameColumn)
	End Sub

	Public Sub SetTypeNameFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.TypeNameColumn)
	End Sub
	
	' Field Notes

	Public Function GetNotesValue() As ColumnValue 
		Return Me.GetValue(TableUtils.NotesColumn)
	End Function

	Public Function GetNotesFieldValue() As String
		Return Me.GetValue(TableUtils.NotesColumn).ToString()
	End Function

	Public Sub SetNotesFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.NotesColumn)
	End Sub

	Public Sub SetNotesFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
	End Sub
	

	' Convenience methods to get/set values of fields.
	Public Property TypeCode As String
		Get
			' Reads the same column as GetTypeCodeFieldValue, and the setter matches the String
			' overload of SetTypeCodeFieldValue, so either path behaves the same.
			Return Me.GetValue(TableUtils.TypeCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.TypeCodeColumn)
		End Set
	End Property
	
	' Convenience methods to get/set values of fields.
	Public Property TypeName As String
		Get
			Return Me.GetValue(TableUtils.TypeNameColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.TypeNameColumn)
		End Set
	End Property
	
	' Convenience methods to get/set values of fields.
	Public Property Notes As String
		Get
			Return Me.GetValue(TableUtils.NotesColumn).ToString()
		End Get
		Set(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.NotesColumn)
		End Set
	End Property
	

End Class

End Namespace
