' Maps one row of the equipment calibration table onto typed accessors over the base primary-key
' record. Every getter and setter looks up its column through the shared TableUtils object and
' then calls the inherited GetValue, SetValue or SetString, so the class keeps no per-record field
' storage of its own. Each of the six columns can be reached in three ways: a ColumnValue get/set
' pair, a string or typed get/set pair, and a property. All three read and write the same stored
' value. Strings come back through ColumnValue.ToString and the date comes back through
' ToDateTime.
Imports BaseClasses
Imports BaseClasses.Data
Imports System

Namespace Business

Public Class BaseEquipmentCalibrationRecord
  Inherits BaseClasses.Data.PrimaryKeyRecord

	''' <summary>
	''' Shared by every record instance and set once when the type is initialized; every column
	''' reference below goes through it, so all records of this class use the same table object.
	''' </summary>
	Public Shared ReadOnly TableUtils As EquipmentCalibrationTable = EquipmentCalibrationTable.Instance

#Region "Constructors for the base record class"

#Region "Default values for a new record"

	''' <summary>
	''' Protected, so records can only be created through derived classes; the shared table object
	''' is handed to the base record at construction.
	''' </summary>
	Protected Sub New()
      MyBase.New(TableUtils)
	End Sub

#End Region

#Region "Alternate Constructors"

    ''' <summary>
    ''' Builds this record from an existing primary-key record, again bound to the shared table;
    ''' what is taken from the source record is decided by the base constructor.
    ''' </summary>
    Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
        MyBase.New(record, TableUtils)
    End Sub

#End Region

#End Region

#Region "Field GetData/SetData methods.  These suppor the use of strings, ColumnValue objects and System Types."

	' GetDataMethods

	Public Function GetEquipmentCodeValue() As ColumnValue
		' Returns the raw ColumnValue so callers can inspect it themselves instead of taking a
		' converted value.
		Return GetValue(TableUtils.EquipmentCodeColumn)
	End Function

	Public Function GetEquipmentCodeFieldValue() As String
		' Converts through ColumnValue.ToString, so the result is whatever text form the base
		' value type produces.
		Return GetValue(TableUtils.EquipmentCodeColumn).ToString()
	End Function

	' SetDataMethods

	Public Sub SetEquipmentCodeFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.EquipmentCodeColumn)
	End Sub

	Public Sub SetEquipmentCodeFieldValue(ByVal val As String)
		' Wraps the text in a new ColumnValue before storing it, while the ColumnValue overload
		' above stores the object it is given as is.
		SetValue(New ColumnValue(val), TableUtils.EquipmentCodeColumn)
	End Sub

	' GetDataMethods

	Public Function GetCalibrationDateValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationDateColumn)
	End Function

	Public Function GetCalibrationDateFieldValue() As DateTime
		' Converts the stored value with ToDateTime; use GetCalibrationDateValue when the
		' unconverted value is needed.
		Return GetValue(TableUtils.CalibrationDateColumn).ToDateTime()
	End Function

	' SetDataMethods

	Public Sub SetCalibrationDateFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationDateColumn)
	End Sub

	Public Sub SetCalibrationDateFieldValue(ByVal val As String)
		' Unlike the other string setters, this one calls the inherited SetString instead of
		' wrapping the text in a ColumnValue, leaving the base class to turn text into the value
		' stored for this date column.
		SetString(val, TableUtils.CalibrationDateColumn)
	End Sub

	Public Sub SetCalibrationDateFieldValue(ByVal val As DateTime)
		' Typed overload: the DateTime is wrapped directly, with no text step in between.
		SetValue(New ColumnValue(val), TableUtils.CalibrationDateColumn)
	End Sub

	' GetDataMethods

	Public Function GetCalibrationTitleValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationTitleColumn)
	End Function

	Public Function GetCalibrationTitleFieldValue() As String
		Return GetValue(TableUtils.CalibrationTitleColumn).ToString()
	End Function

	' SetDataMethods

	Public Sub SetCalibrationTitleFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationTitleColumn)
	End Sub

	Public Sub SetCalibrationTitleFieldValue(ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.CalibrationTitleColumn)
	End Sub

	' GetDataMethods

	Public Function GetCalibrationNoValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationNoColumn)
	End Function

	Public Function GetCalibrationNoFieldValue() As String
		Return GetValue(TableUtils.CalibrationNoColumn).ToString()
	End Function

	' SetDataMethods

	Public Sub SetCalibrationNoFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationNoColumn)
	End Sub

	Public Sub SetCalibrationNoFieldValue(ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.CalibrationNoColumn)
	End Sub

	' GetDataMethods

	Public Function GetCalibrationByValue() As ColumnValue
		Return GetValue(TableUtils.CalibrationByColumn)
	End Function

	Public Function GetCalibrationByFieldValue() As String
		Return GetValue(TableUtils.CalibrationByColumn).ToString()
	End Function

	' SetDataMethods

	Public Sub SetCalibrationByFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.CalibrationByColumn)
	End Sub

	Public Sub SetCalibrationByFieldValue(ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.CalibrationByColumn)
	End Sub

	' GetDataMethods

	Public Function GetNotesValue() As ColumnValue
		Return GetValue(TableUtils.NotesColumn)
	End Function

	Public Function GetNotesFieldValue() As String
		Return GetValue(TableUtils.NotesColumn).ToString()
	End Function

	' SetDataMethods

	Public Sub SetNotesFieldValue(ByVal val As ColumnValue)
		SetValue(val, TableUtils.NotesColumn)
	End Sub

	Public Sub SetNotesFieldValue(ByVal val As String)
		SetValue(New ColumnValue(val), TableUtils.NotesColumn)
	End Sub

#End Region

  ' GetData Field Methods

  Public Property [EquipmentCode]() As String
    Get
      ' Reads the same column as GetEquipmentCodeFieldValue, so a value set through either the
      ' property or the method pair is seen by both.
      Return GetValue(TableUtils.EquipmentCodeColumn).ToString()
    End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.EquipmentCodeColumn)
		End Set
  End Property

  ''' <summary>
  ''' The setter accepts only a DateTime; text input has to go through
  ''' SetCalibrationDateFieldValue(String).
  ''' </summary>
  Public Property [CalibrationDate]() As DateTime
    Get
      Return GetValue(TableUtils.CalibrationDateColumn).ToDateTime()
    End Get
		Set(ByVal val As DateTime)
			SetValue(New ColumnValue(val), TableUtils.CalibrationDateColumn)
		End Set
  End Property

  Public Property [CalibrationTitle]() As String
    Get
      Return GetValue(TableUtils.CalibrationTitleColumn).ToString()
    End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CalibrationTitleColumn)
		End Set
  End Property

  Public Property [CalibrationNo]() As String
    Get
      Return GetValue(TableUtils.CalibrationNoColumn).ToString()
    End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CalibrationNoColumn)
		End Set
  End Property

  Public Property [CalibrationBy]() As String
    Get
      Return GetValue(TableUtils.CalibrationByColumn).ToString()
    End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CalibrationByColumn)
		End Set
  End Property

  ''' <summary>
  ''' Like the other properties, it reads the column again on every Get instead of caching a value.
  ''' </summary>
  Public Property [Notes]() As String
    Get
      Return GetValue(TableUtils.NotesColumn).ToString()
    End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.NotesColumn)
		End Set
  End Property


End Class
End Namespace
