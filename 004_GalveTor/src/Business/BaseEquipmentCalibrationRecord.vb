#Region "Imports statements"

Option Strict On

Imports BaseClasses
Imports System

Imports BaseClasses.Data

#End Region

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="EquipmentCalibrationRecord"></see> class.
''' </summary>
''' <remarks>
''' This class is an abstract class, i.e. it cannot be instantiated. To obtain a class that 
''' can be instantiated, use the <see cref="EquipmentCalibrationRecord"></see> class.
''' <p>
''' This class contains the base functionality for the <see cref="EquipmentCalibrationRecord"></see> class,
''' which is the class that client code should normally use.
''' </remarks>
''' 
''' <seealso cref="EquipmentCalibrationRecord"></seealso>
<Serializable()> _
Public MustInherit Class BaseEquipmentCalibrationRecord
	Inherits PrimaryKeyRecord

	''' <summary>
	''' Binds the record to the shared TableUtils table. The class is MustInherit, so only a derived
	''' record class can call this.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds this record from an existing PrimaryKeyRecord against the same shared table.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub

#Region "Convenience methods to get/set values of fields"

#Region "Convenience methods for database field EquipmentCode"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetEquipmentCodeValue() As ColumnValue
		Return GetValue(TableUtils.EquipmentCodeColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetEquipmentCodeFieldValue() As String
	
		Return GetValue(TableUtils.EquipmentCodeColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetEquipmentCodeFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.EquipmentCodeColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetEquipmentCodeFieldValue (ByVal val As String)
		' Stores the string wrapped in a ColumnValue. The EquipmentCode property setter writes the
		' same column in the same way.
		SetValue(New ColumnValue(val), TableUtils.EquipmentCodeColumn)
	End Sub

#End Region

#Region "Convenience methods for database field CalibrationDate"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationDateValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationDateColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationDateFieldValue() As System.DateTime
	
		Return GetValue(TableUtils.CalibrationDateColumn).ToDateTime
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationDateFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationDateFieldValue (ByVal val As String)
		' Date text goes through SetString with the date column rather than being wrapped as a
		' string ColumnValue. This differs from the String overloads of the text columns.
		SetString(val, TableUtils.CalibrationDateColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationDateFieldValue (ByVal val As System.DateTime)
		SetValue(New ColumnValue(val), TableUtils.CalibrationDateColumn)
	End Sub

#End Region

#Region "Convenience methods for database field CalibrationTitle"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationTitleValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationTitleColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationTitleFieldValue() As String
	
		Return GetValue(TableUtils.CalibrationTitleColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationTitleFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationTitleColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationTitleFieldValue (ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.CalibrationTitleColumn)
	End Sub

#End Region

#Region "Convenience methods for database field CalibrationNo"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationNoValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationNoColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationNoFieldValue() As String
	
		Return GetValue(TableUtils.CalibrationNoColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationNoFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationNoColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationNoFieldValue (ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.CalibrationNoColumn)
	End Sub

#End Region

#Region "Convenience methods for database field CalibrationBy"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationByValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationByColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetCalibrationByFieldValue() As String
	
		Return GetValue(TableUtils.CalibrationByColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationByFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationByColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetCalibrationByFieldValue (ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.CalibrationByColumn)
	End Sub

#End Region

#Region "Convenience methods for database field Notes"

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetNotesValue() As ColumnValue
		Return GetValue(TableUtils.NotesColumn)
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	Public Function GetNotesFieldValue() As String
		' Reads Notes through GetValue like a plain column. The Text variants below read the same
		' ClobColumn through GetLongText instead.
		Return GetValue(TableUtils.NotesColumn).ToString
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>If there is no text available an empty string "" is returned.</remarks>
	Public Function GetNotesTextValue() As ColumnValue
		' Returns a newly built ColumnValue around the result of GetLongText, not the record's own
		' stored value object.
		Return New ColumnValue(GetLongText(TableUtils.NotesColumn))
	End Function

	''' <summary>
	''' This is a convenience method that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>If there is no text available an empty string "" is returned.</remarks>
	Public Function GetNotesTextFieldValue() As String
		Return GetLongText(TableUtils.NotesColumn)
	End Function

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetNotesFieldValue (ByVal val As ColumnValue)
		SetValue(val, TableUtils.NotesColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetNotesFieldValue (ByVal val As String)
		' Notes has two write paths to one column. This one uses SetValue; SetNotesTextFieldValue
		' and the NotesText property use SetText.
		SetValue(New ColumnValue(val), TableUtils.NotesColumn)
	End Sub

	''' <summary>
	''' This is a convenience method that allows direct modification of the value of the associated column.
	''' </summary>
	''' <param name="val">new value</param>
	Public Sub SetNotesTextFieldValue (ByVal val As String)
		SetText(val, TableUtils.NotesColumn)
	End Sub

#End Region


#End Region

#Region "Convenience methods to get field names"

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property EquipmentCode() As String
		Get
			' Same column and same write path as GetEquipmentCodeFieldValue and
			' SetEquipmentCodeFieldValue(String).
			Return GetValue(TableUtils.EquipmentCodeColumn).ToString()
		End Get
		Set (Value As String)
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.EquipmentCodeColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property CalibrationDate() As System.DateTime
		Get
			Return GetValue(TableUtils.CalibrationDateColumn).ToDateTime()
		End Get
		Set (Value As System.DateTime)
			' Nothing assigned to a DateTime is DateTime.MinValue, so this setter always passes a
			' concrete date.
			Dim cv As ColumnValue = New ColumnValue(value)
			SetValue(cv, TableUtils.CalibrationDateColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property CalibrationTitle() As String
		Get
			Return GetValue(TableUtils.CalibrationTitleColumn).ToString()
		End Get
		Set (Value As String)
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.CalibrationTitleColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property CalibrationNo() As String
		Get
			Return GetValue(TableUtils.CalibrationNoColumn).ToString()
		End Get
		Set (Value As String)
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.CalibrationNoColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property CalibrationBy() As String
		Get
			Return GetValue(TableUtils.CalibrationByColumn).ToString()
		End Get
		Set (Value As String)
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.CalibrationByColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	Public Property Notes() As String
		Get
			Return GetValue(TableUtils.NotesColumn).ToString()
		End Get
		Set (Value As String)
			' Plain SetValue path for the ClobColumn; NotesText below goes through SetText.
			Dim cv As ColumnValue = New ColumnValue(Value)
			SetValue(cv, TableUtils.NotesColumn)
		End Set
	End Property

	''' <summary>
	''' This is a convenience property that provides direct access to the value of the associated column.
	''' </summary>
	''' <remarks>If there is no text available, nothing is returned</remarks>
	Public Property NotesText() As String
		Get
			' Same ClobColumn as Notes, read through GetLongText rather than GetValue.
			Return GetLongText(TableUtils.NotesColumn)
		End Get
		Set (Value As String)
			SetText(Value, TableUtils.NotesColumn)
		End Set
	End Property

#End Region


#Region "Class Constants"
	
	' This defines a handle to table the columns refer to
	Public Shared ReadOnly TableUtils As EquipmentCalibrationTable = EquipmentCalibrationTable.Instance
	
#End Region

End Class
End Namespace
