' Represents one row of the customer address table and gives typed access to its eleven columns.
' Each column has a ColumnValue getter, a string getter, two setter overloads and a string
' property. Every read and write goes through the base class GetValue and SetValue, using a column
' object taken from the shared TableUtils instance, so column identity comes from one place. Both
' constructors bind the record to that same table before any field is touched.
Imports BaseClasses
Imports BaseClasses.Data


Namespace Business
''' <summary>
''' Instances are never created directly here, since both constructors are Protected, so a derived
''' class must supply construction.
''' </summary>
Public Class BaseCustomerAddressRecord
	Inherits PrimaryKeyRecord

	''' <summary>
	''' Shared and ReadOnly, so it is assigned once for the type from CustomerAddressTable.Instance
	''' and is ready before any constructor runs. Every accessor and both constructors use it, so
	''' all records share the same table object and column objects.
	''' </summary>
	Public Shared ReadOnly TableUtils As CustomerAddressTable = CustomerAddressTable.Instance

#Region "Constructors"

	''' <summary>
	''' The cast to PrimaryKeyTable matches the base constructor's parameter type, which ties a new,
	''' empty record to the address table.
	''' </summary>
	Protected Sub New()
		MyBase.New(CType(TableUtils, PrimaryKeyTable))
	End Sub
	
	''' <summary>
	''' Wraps an existing PrimaryKeyRecord and ties it to the address table, so the accessors below
	''' read the columns of that record.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, CType(TableUtils, PrimaryKeyTable))
	End Sub
	
#End Region

#Region "Convenience methods to get/set values of fields"

	
	''' <summary>
	''' Returns the ColumnValue without converting it, so the caller keeps whatever the column holds
	''' rather than its text form.
	''' </summary>
	Public Function GetCustomerCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CustomerCodeColumn)
	End Function

	''' <summary>
	''' Converts the column value to text with ToString, so callers get a string even for columns
	''' that are not text.
	''' </summary>
	Public Function GetCustomerCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.CustomerCodeColumn).ToString()
	End Function
	
	''' <summary>
	''' Stores the given ColumnValue as is; note the base SetValue takes the value first and the
	''' column second.
	''' </summary>
	Public Sub SetCustomerCodeFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.CustomerCodeColumn)
	End Sub

	''' <summary>
	''' Wraps the string in a new ColumnValue before storing it. Visual Basic picks this overload
	''' when the argument's compile-time type is String and the ColumnValue overload otherwise.
	''' </summary>
	Public Sub SetCustomerCodeFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)
	End Sub
	
	
	''' <summary>
	''' The AddressTitle accessors follow the same four-member pattern as CustomerCode, differing
	''' only in the column object passed to the base class.
	''' </summary>
	Public Function GetAddressTitleValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.AddressTitleColumn)
	End Function

	''' <summary>
	''' Like the other string getters, this returns the value's ToString result, so a caller cannot
	''' tell an empty value from a missing one by the text alone.
	''' </summary>
	Public Function GetAddressTitleFieldValue() As String
		Return MyBase.GetValue(TableUtils.AddressTitleColumn).ToString()
	End Function
	
	Public Sub SetAddressTitleFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.AddressTitleColumn)
	End Sub

	Public Sub SetAddressTitleFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.AddressTitleColumn)
	End Sub
	
	
	Public Function GetStreetValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.StreetColumn)
	End Function

	Public Function GetStreetFieldValue() As String
		Return MyBase.GetValue(TableUtils.StreetColumn).ToString()
	End Function
	
	Public Sub SetStreetFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.StreetColumn)
	End Sub

	Public Sub SetStreetFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.StreetColumn)
	End Sub
	
	
	''' <summary>
	''' Street2 is a separate column from Street, so setting one never changes the other.
	''' </summary>
	Public Function GetStreet2Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Street2Column)
	End Function

	Public Function GetStreet2FieldValue() As String
		Return MyBase.GetValue(TableUtils.Street2Column).ToString()
	End Function
	
	Public Sub SetStreet2FieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.Street2Column)
	End Sub

	Public Sub SetStreet2FieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.Street2Column)
	End Sub
	
	
	Public Function GetStateValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.StateColumn)
	End Function

	Public Function GetStateFieldValue() As String
		Return MyBase.GetValue(TableUtils.StateColumn).ToString()
	End Function
	
	Public Sub SetStateFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.StateColumn)
	End Sub

	Public Sub SetStateFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.StateColumn)
	End Sub
	
	
	Public Function GetCityValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CityColumn)
	End Function

	Public Function GetCityFieldValue() As String
		Return MyBase.GetValue(TableUtils.CityColumn).ToString()
	End Function
	
	Public Sub SetCityFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.CityColumn)
	End Sub

	Public Sub SetCityFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.CityColumn)
	End Sub
	
	
	''' <summary>
	''' Telephone and Telephone2 are separate columns with separate accessors, each reading and
	''' writing only its own column.
	''' </summary>
	Public Function GetTelephoneValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.TelephoneColumn)
	End Function

	Public Function GetTelephoneFieldValue() As String
		Return MyBase.GetValue(TableUtils.TelephoneColumn).ToString()
	End Function
	
	Public Sub SetTelephoneFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.TelephoneColumn)
	End Sub

	Public Sub SetTelephoneFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)
	End Sub
	
	
	Public Function GetTelephone2Value() As ColumnValue
		Return MyBase.GetValue(TableUtils.Telephone2Column)
	End Function

	Public Function GetTelephone2FieldValue() As String
		Return MyBase.GetValue(TableUtils.Telephone2Column).ToString()
	End Function
	
	Public Sub SetTelephone2FieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.Telephone2Column)
	End Sub

	Public Sub SetTelephone2FieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.Telephone2Column)
	End Sub
	
	
	Public Function GetFaxValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FaxColumn)
	End Function

	Public Function GetFaxFieldValue() As String
		Return MyBase.GetValue(TableUtils.FaxColumn).ToString()
	End Function
	
	Public Sub SetFaxFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.FaxColumn)
	End Sub

	Public Sub SetFaxFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.FaxColumn)
	End Sub
	
	
	''' <summary>
	''' The zip code is read and written as text through ColumnValue, and no format check happens
	''' here.
	''' </summary>
	Public Function GetZipCodeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ZipCodeColumn)
	End Function

	Public Function GetZipCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.ZipCodeColumn).ToString()
	End Function
	
	Public Sub SetZipCodeFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.ZipCodeColumn)
	End Sub

	Public Sub SetZipCodeFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.ZipCodeColumn)
	End Sub
	
	
	Public Function GetCountryValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CountryColumn)
	End Function

	Public Function GetCountryFieldValue() As String
		Return MyBase.GetValue(TableUtils.CountryColumn).ToString()
	End Function
	
	Public Sub SetCountryFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.CountryColumn)
	End Sub

	Public Sub SetCountryFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.CountryColumn)
	End Sub
	
#End Region

#Region "Convenience methods to get field names"

	''' <summary>
	''' Gives the same result as GetCustomerCodeFieldValue and SetCustomerCodeFieldValue(String),
	''' because all of them use the same column. A value set through one path can therefore be read
	''' back through any of the others.
	''' </summary>
	Public Property CustomerCode() As String
		Get
			Return MyBase.GetValue(TableUtils.CustomerCodeColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.CustomerCodeColumn)

		End Set
	End Property
	
	''' <summary>
	''' Each property in this region pairs a ToString read with a write that wraps the string in a
	''' new ColumnValue, mirroring the string get and set methods above.
	''' </summary>
	Public Property AddressTitle() As String
		Get
			Return MyBase.GetValue(TableUtils.AddressTitleColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.AddressTitleColumn)

		End Set
	End Property
	
	Public Property Street() As String
		Get
			Return MyBase.GetValue(TableUtils.StreetColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.StreetColumn)

		End Set
	End Property
	
	Public Property Street2() As String
		Get
			Return MyBase.GetValue(TableUtils.Street2Column).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.Street2Column)

		End Set
	End Property
	
	''' <summary>
	''' Reads and writes the State column. The name only matches the column here and does not refer
	''' to any record state kept by the base class.
	''' </summary>
	Public Property State() As String
		Get
			Return MyBase.GetValue(TableUtils.StateColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.StateColumn)

		End Set
	End Property
	
	Public Property City() As String
		Get
			Return MyBase.GetValue(TableUtils.CityColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.CityColumn)

		End Set
	End Property
	
	Public Property Telephone() As String
		Get
			Return MyBase.GetValue(TableUtils.TelephoneColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)

		End Set
	End Property
	
	Public Property Telephone2() As String
		Get
			Return MyBase.GetValue(TableUtils.Telephone2Column).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.Telephone2Column)

		End Set
	End Property
	
	Public Property Fax() As String
		Get
			Return MyBase.GetValue(TableUtils.FaxColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.FaxColumn)

		End Set
	End Property
	
	Public Property ZipCode() As String
		Get
			Return MyBase.GetValue(TableUtils.ZipCodeColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.ZipCodeColumn)

		End Set
	End Property
	
	''' <summary>
	''' The last accessor of the set. To add a column, you would need a new column on the table,
	''' four methods in the region above and a property here, all passing the same TableUtils
	''' column.
	''' </summary>
	Public Property Country() As String
		Get
			Return MyBase.GetValue(TableUtils.CountryColumn).ToString()
		End Get
		Set( ByVal val As String)
			MyBase.SetValue(New ColumnValue(val), TableUtils.CountryColumn)

		End Set
	End Property
	
#End Region


End Class
End Namespace
