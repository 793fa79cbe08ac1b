#Region "Namespace Imports"
Imports System
Imports BaseClasses
Imports BaseClasses.Data
#End Region

Namespace Business
	''' <summary>
	''' The generated superclass for the <see cref="ApplicantExperianceRecord"></see> class.
	''' </summary>
	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the methods of the <see cref="ApplicantExperianceTable"></see> class.
	''' </remarks>
	''' <seealso cref="ApplicantExperianceTable"></seealso>
	''' <seealso cref="ApplicantExperianceRecord"></seealso>

	Public class BaseApplicantExperianceRecord
		Inherits PrimaryKeyRecord
	
		''' <summary>
		''' Binds the record to the ApplicantExperianceTable singleton held in TableUtils; the
		''' shared initializer sets that field before the first instance constructor.
		''' </summary>
		Protected Sub New()
			MyBase.New(TableUtils)
		End Sub
	
		''' <summary>
		''' Used internally to create a new record object of this type. This method is overloaded with a version that
		''' takes an existing record object in order to create a record that is a one-to-one mapping to the underlying
		''' database table.
		''' </summary>
		''' <param name="record">An existing record.
		''' </param>
		Protected Sub New(ByVal record As PrimaryKeyRecord)
			' Builds on an existing record while keeping it tied to the same table singleton.
			MyBase.New(record, TableUtils)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the ID0 field.
		''' </summary>
		Public Function GetID0Value() As ColumnValue
			' Raw ColumnValue with no conversion; read this when the value must be checked before
			' it becomes an Integer.
			return MyBase.GetValue(TableUtils.ID0Column)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the ID0 field.
		''' </summary>

		Public Function GetID0FieldValue() As Integer
			' Converts through ToInt32, so checks on the raw value belong before this call.
			return GetValue(TableUtils.ID0Column).ToInt32()
		End Function
	
		Public Sub SetID0FieldValue(val As ColumnValue)
			SetValue(val, TableUtils.ID0Column)
		End Sub
	
		''' <summary>
		''' Text goes to SetString with the column, so turning the string into a number is left to
		''' the column.
		''' </summary>
		Public Sub SetID0FieldValue(val As String)
			SetString(val, TableUtils.ID0Column)
		End Sub
	
		''' <summary>
		''' Double, Decimal and Long are wrapped as given; both getters read the value back as
		''' Integer.
		''' </summary>
		Public Sub SetID0FieldValue(val As Double)
			SetValue(New ColumnValue(val), TableUtils.ID0Column)
		End Sub
	
		Public Sub SetID0FieldValue(val As Decimal)
			SetValue(New ColumnValue(val), TableUtils.ID0Column)
		End Sub
	
		Public Sub SetID0FieldValue(val As Long)
			SetValue(New ColumnValue(val), TableUtils.ID0Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Date1 field.
		''' </summary>
		Public Function GetDate1Value() As ColumnValue
			' Raw ColumnValue; use it to inspect the stored value before it is converted to Date.
			return MyBase.GetValue(TableUtils.Date1Column)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Date1 field.
		''' </summary>

		Public Function GetDate1FieldValue() As Date
			' Converts through ToDateTime; callers that need the raw value read GetDate1Value
			' first.
			return GetValue(TableUtils.Date1Column).ToDateTime()
		End Function
	
		Public Sub SetDate1FieldValue(val As ColumnValue)
			SetValue(val, TableUtils.Date1Column)
		End Sub
	
		''' <summary>
		''' Text is handed to SetString with the column, so how a date string is read is decided by
		''' the column, not here.
		''' </summary>
		Public Sub SetDate1FieldValue(val As String)
			SetString(val, TableUtils.Date1Column)
		End Sub
	
		''' <summary>
		''' A Date is wrapped directly, with no parsing step.
		''' </summary>
		Public Sub SetDate1FieldValue(val As Date)
			SetValue(New ColumnValue(val), TableUtils.Date1Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Date2 field.
		''' </summary>
		Public Function GetDate2Value() As ColumnValue
			return MyBase.GetValue(TableUtils.Date2Column)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Date2 field.
		''' </summary>

		Public Function GetDate2FieldValue() As Date
			return GetValue(TableUtils.Date2Column).ToDateTime()
		End Function
	
		Public Sub SetDate2FieldValue(val As ColumnValue)
			SetValue(val, TableUtils.Date2Column)
		End Sub
	
		''' <summary>
		''' Same rule as Date1: text goes to SetString, while a Date is wrapped as is.
		''' </summary>
		Public Sub SetDate2FieldValue(val As String)
			SetString(val, TableUtils.Date2Column)
		End Sub
	
		Public Sub SetDate2FieldValue(val As Date)
			SetValue(New ColumnValue(val), TableUtils.Date2Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Experiance field.
		''' </summary>
		Public Function GetExperianceValue() As ColumnValue
			return MyBase.GetValue(TableUtils.ExperianceColumn)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Experiance field.
		''' </summary>

		Public Function GetExperianceFieldValue() As String
			return GetValue(TableUtils.ExperianceColumn).ToString()
		End Function
	
		Public Sub SetExperianceFieldValue(val As ColumnValue)
			SetValue(val, TableUtils.ExperianceColumn)
		End Sub
	
		''' <summary>
		''' String columns wrap the text in a ColumnValue directly rather than going through
		''' SetString, unlike the ID0 and date string overloads.
		''' </summary>
		Public Sub SetExperianceFieldValue(val As String)
			SetValue(New ColumnValue(val), TableUtils.ExperianceColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Explanation field.
		''' </summary>
		Public Function GetExplanationValue() As ColumnValue
			return MyBase.GetValue(TableUtils.ExplanationColumn)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Explanation field.
		''' </summary>

		Public Function GetExplanationFieldValue() As String
			return GetValue(TableUtils.ExplanationColumn).ToString()
		End Function
	
		Public Sub SetExplanationFieldValue(val As ColumnValue)
			SetValue(val, TableUtils.ExplanationColumn)
		End Sub
	
		Public Sub SetExplanationFieldValue(val As String)
			SetValue(New ColumnValue(val), TableUtils.ExplanationColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the ID0 field.
		''' </summary>
		Public Property ID0() As Integer
			Get
				' Same conversion as GetID0FieldValue; the setter only accepts Integer.
				return GetValue(TableUtils.ID0Column).ToInt32()
			End Get
			Set(Byval val As Integer)
				SetValue(New ColumnValue(val), TableUtils.ID0Column)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Date1 field.
		''' </summary>
		Public Property Date1() As Date
			Get
				' Same ToDateTime conversion as GetDate1FieldValue; the setter wraps the Date
				' without parsing.
				return GetValue(TableUtils.Date1Column).ToDateTime()
			End Get
			Set(Byval val As Date)
				SetValue(New ColumnValue(val), TableUtils.Date1Column)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Date2 field.
		''' </summary>
		Public Property Date2() As Date
			Get
				return GetValue(TableUtils.Date2Column).ToDateTime()
			End Get
			Set(Byval val As Date)
				SetValue(New ColumnValue(val), TableUtils.Date2Column)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Experiance field.
		''' </summary>
		Public Property Experiance() As String
			Get
				' Reads through ToString; use GetExperianceValue when the raw ColumnValue is
				' needed.
				return GetValue(TableUtils.ExperianceColumn).ToString()
			End Get
			Set(Byval val As String)
				SetValue(New ColumnValue(val), TableUtils.ExperianceColumn)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Explanation field.
		''' </summary>
		Public Property Explanation() As String
			Get
				return GetValue(TableUtils.ExplanationColumn).ToString()
			End Get
			Set(Byval val As String)
				SetValue(New ColumnValue(val), TableUtils.ExplanationColumn)
			End Set
		End Property
	
		''' <summary>
		''' This is a reference to the <see cref="ApplicantExperianceTable"></see> singleton.
		''' </summary>

		Public Shared ReadOnly TableUtils As ApplicantExperianceTable = ApplicantExperianceTable.Instance

	End Class
End Namespace
