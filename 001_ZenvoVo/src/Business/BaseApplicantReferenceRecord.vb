#Region "Namespace Imports"
Imports System
Imports BaseClasses
Imports BaseClasses.Data
#End Region

Namespace Business
	''' <summary>
	''' The generated superclass for the <see cref="ApplicantReferenceRecord"></see> class.
	''' </summary>
	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the methods of the <see cref="ApplicantReferenceTable"></see> class.
	''' </remarks>
	''' <seealso cref="ApplicantReferenceTable"></seealso>
	''' <seealso cref="ApplicantReferenceRecord"></seealso>

	Public class BaseApplicantReferenceRecord
		Inherits PrimaryKeyRecord
	
		''' <summary>
		''' Binds the record to the ApplicantReferenceTable singleton held in TableUtils; that
		''' shared field is assigned by the type initializer, which runs before the first instance
		''' constructor.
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
			' Builds on an existing record while binding it to the same table singleton as the
			' parameterless form, so both constructors resolve columns the same way.
			MyBase.New(record, TableUtils)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the ID0 field.
		''' </summary>
		Public Function GetID0Value() As ColumnValue
			' Returns the raw ColumnValue with no conversion; use this when the stored value has
			' to be inspected before it is turned into a number.
			return MyBase.GetValue(TableUtils.ID0Column)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the ID0 field.
		''' </summary>

		Public Function GetID0FieldValue() As Integer
			' Converts through ToInt32, so any check on the raw value belongs before this call,
			' through GetID0Value.
			return GetValue(TableUtils.ID0Column).ToInt32()
		End Function
	
		Public Sub SetID0FieldValue(val As ColumnValue)
			SetValue(val, TableUtils.ID0Column)
		End Sub
	
		''' <summary>
		''' Text goes to SetString with the column, not wrapped in a ColumnValue as the numeric
		''' overloads do, so turning the string into a value is left to the column.
		''' </summary>
		Public Sub SetID0FieldValue(val As String)
			SetString(val, TableUtils.ID0Column)
		End Sub
	
		''' <summary>
		''' Double, Decimal and Long are wrapped as given; the getters always read the value back as
		''' Integer through ToInt32.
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
		''' to the Name field.
		''' </summary>
		Public Function GetNameValue() As ColumnValue
			return MyBase.GetValue(TableUtils.NameColumn)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Name field.
		''' </summary>

		Public Function GetNameFieldValue() As String
			return GetValue(TableUtils.NameColumn).ToString()
		End Function
	
		Public Sub SetNameFieldValue(val As ColumnValue)
			SetValue(val, TableUtils.NameColumn)
		End Sub
	
		''' <summary>
		''' String columns wrap the text in a ColumnValue directly rather than going through
		''' SetString as the ID0 string overload does.
		''' </summary>
		Public Sub SetNameFieldValue(val As String)
			SetValue(New ColumnValue(val), TableUtils.NameColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Title field.
		''' </summary>
		Public Function GetTitleValue() As ColumnValue
			return MyBase.GetValue(TableUtils.TitleColumn)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Title field.
		''' </summary>

		Public Function GetTitleFieldValue() As String
			return GetValue(TableUtils.TitleColumn).ToString()
		End Function
	
		Public Sub SetTitleFieldValue(val As ColumnValue)
			SetValue(val, TableUtils.TitleColumn)
		End Sub
	
		Public Sub SetTitleFieldValue(val As String)
			SetValue(New ColumnValue(val), TableUtils.TitleColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Company field.
		''' </summary>
		Public Function GetCompanyValue() As ColumnValue
			return MyBase.GetValue(TableUtils.CompanyColumn)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Company field.
		''' </summary>

		Public Function GetCompanyFieldValue() As String
			return GetValue(TableUtils.CompanyColumn).ToString()
		End Function
	
		Public Sub SetCompanyFieldValue(val As ColumnValue)
			SetValue(val, TableUtils.CompanyColumn)
		End Sub
	
		Public Sub SetCompanyFieldValue(val As String)
			SetValue(New ColumnValue(val), TableUtils.CompanyColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Address field.
		''' </summary>
		Public Function GetAddressValue() As ColumnValue
			return MyBase.GetValue(TableUtils.AddressColumn)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Address field.
		''' </summary>

		Public Function GetAddressFieldValue() As String
			return GetValue(TableUtils.AddressColumn).ToString()
		End Function
	
		Public Sub SetAddressFieldValue(val As ColumnValue)
			SetValue(val, TableUtils.AddressColumn)
		End Sub
	
		Public Sub SetAddressFieldValue(val As String)
			SetValue(New ColumnValue(val), TableUtils.AddressColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Phone field.
		''' </summary>
		Public Function GetPhoneValue() As ColumnValue
			return MyBase.GetValue(TableUtils.PhoneColumn)
		End Function
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value of the record's column object that corresponds 
		''' to the Phone field.
		''' </summary>

		Public Function GetPhoneFieldValue() As String
			return GetValue(TableUtils.PhoneColumn).ToString()
		End Function
	
		Public Sub SetPhoneFieldValue(val As ColumnValue)
			SetValue(val, TableUtils.PhoneColumn)
		End Sub
	
		Public Sub SetPhoneFieldValue(val As String)
			SetValue(New ColumnValue(val), TableUtils.PhoneColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the ID0 field.
		''' </summary>
		Public Property ID0() As Integer
			Get
				' Same conversion as GetID0FieldValue; the setter only accepts Integer, while the
				' Set methods also accept Double, Decimal, Long and text.
				return GetValue(TableUtils.ID0Column).ToInt32()
			End Get
			Set(Byval val As Integer)
				SetValue(New ColumnValue(val), TableUtils.ID0Column)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Name field.
		''' </summary>
		Public Property Name() As String
			Get
				' Reads through ToString; use GetNameValue when the raw ColumnValue is needed
				' instead of its text.
				return GetValue(TableUtils.NameColumn).ToString()
			End Get
			Set(Byval val As String)
				SetValue(New ColumnValue(val), TableUtils.NameColumn)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Title field.
		''' </summary>
		Public Property Title() As String
			Get
				return GetValue(TableUtils.TitleColumn).ToString()
			End Get
			Set(Byval val As String)
				SetValue(New ColumnValue(val), TableUtils.TitleColumn)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Company field.
		''' </summary>
		Public Property Company() As String
			Get
				return GetValue(TableUtils.CompanyColumn).ToString()
			End Get
			Set(Byval val As String)
				SetValue(New ColumnValue(val), TableUtils.CompanyColumn)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Address field.
		''' </summary>
		Public Property Address() As String
			Get
				return GetValue(TableUtils.AddressColumn).ToString()
			End Get
			Set(Byval val As String)
				SetValue(New ColumnValue(val), TableUtils.AddressColumn)
			End Set
		End Property
	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's column object that corresponds 
		''' to the Phone field.
		''' </summary>
		Public Property Phone() As String
			Get
				' Phone is stored and returned as text, so no number format is applied by this
				' property.
				return GetValue(TableUtils.PhoneColumn).ToString()
			End Get
			Set(Byval val As String)
				SetValue(New ColumnValue(val), TableUtils.PhoneColumn)
			End Set
		End Property
	
		''' <summary>
		''' This is a reference to the <see cref="ApplicantReferenceTable"></see> singleton.
		''' </summary>

		Public Shared ReadOnly TableUtils As ApplicantReferenceTable = ApplicantReferenceTable.Instance

	End Class
End Namespace
