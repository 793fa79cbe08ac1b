Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports GalveTor.Business
Imports GalveTor.Data

Namespace Business

  ''' <summary>
  ''' The generated superclass for the <see cref="SupplierAddressRecord"></see> class.
  ''' </summary>
  ''' <remarks>
  ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
  ''' use <see cref="SupplierAddressTable.GetRecord(String)"></see> and similar methods in <see cref="SupplierAddressTable"></see>.
  ''' </remarks>
  ''' <seealso cref="SupplierAddressTable.GetRecord(String)"></seealso>
  Public class BaseSupplierAddressRecord
    Inherits Global.BaseClasses.Data.PrimaryKeyRecord
  
    ''' <summary>
    ''' Both constructors hand the base the shared TableUtils, so every record is bound to the one
    ''' SupplierAddressTable instance and its columns. TableUtils is a Shared field, so it is
    ''' initialized before any instance constructor runs.
    ''' </summary>
    Protected Sub New()
      MyBase.New(TableUtils)
    End Sub
    
    ''' <summary>
    ''' This builds the record from an existing PrimaryKeyRecord through the base.
    ''' SupplierAddressRecord exposes only the parameterless form, so this overload is reachable
    ''' only from subclasses.
    ''' </summary>
    Protected Sub New(ByVal record As PrimaryKeyRecord)
      MyBase.New(record, TableUtils)
    End Sub
    
    #Region "Convenience methods to get/set values of fields"


    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.SupplierCodeColumn"></seealso>
    Public Function GetSupplierCodeValue() As ColumnValue
      ' Returns the ColumnValue itself, so a caller can inspect the stored value before it is
      ' turned into text.
      Return Me.GetValue(TableUtils.SupplierCodeColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.SupplierCodeColumn"></seealso>
    Public Function GetSupplierCodeFieldValue() As String
      ' The text form comes from ToString. The SupplierCode property getter does the same, so both
      ' return identical text.
      Return Me.GetValue(TableUtils.SupplierCodeColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.SupplierCodeColumn"></seealso>
    Public Sub SetSupplierCodeFieldValue(ByVal val As ColumnValue)
      ' Stores the given ColumnValue unchanged. This is the overload that can carry NULL.
      Me.SetValue(val, TableUtils.SupplierCodeColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.SupplierCodeColumn"></seealso>
    Public Sub SetSupplierCodeFieldValue(ByVal val As String)
      ' Wraps the string in a new ColumnValue, the same path the SupplierCode property setter
      ' takes.
      Me.SetValue(New ColumnValue(val), TableUtils.SupplierCodeColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.AddressTitleColumn"></seealso>
    Public Function GetAddressTitleValue() As ColumnValue
      ' Use this form when the caller needs the ColumnValue rather than its text.
      Return Me.GetValue(TableUtils.AddressTitleColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.AddressTitleColumn"></seealso>
    Public Function GetAddressTitleFieldValue() As String
      ' Gives the same text as the AddressTitle property getter, since both call ToString on the
      ' same column value.
      Return Me.GetValue(TableUtils.AddressTitleColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.AddressTitleColumn"></seealso>
    Public Sub SetAddressTitleFieldValue(ByVal val As ColumnValue)
      ' Passes the ColumnValue to SetValue without wrapping it.
      Me.SetValue(val, TableUtils.AddressTitleColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.AddressTitleColumn"></seealso>
    Public Sub SetAddressTitleFieldValue(ByVal val As String)
      ' Builds a fresh ColumnValue from the string on every call, the same as the AddressTitle
      ' property setter.
      Me.SetValue(New ColumnValue(val), TableUtils.AddressTitleColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.StreetColumn"></seealso>
    Public Function GetStreetValue() As ColumnValue
      ' The column comes from the shared TableUtils. A column renamed or removed in
      ' SupplierAddressTable breaks this at compile time.
      Return Me.GetValue(TableUtils.StreetColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.StreetColumn"></seealso>
    Public Function GetStreetFieldValue() As String
      ' Matches the Street property getter, as both read StreetColumn and call ToString.
      Return Me.GetValue(TableUtils.StreetColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.StreetColumn"></seealso>
    Public Sub SetStreetFieldValue(ByVal val As ColumnValue)
      ' Any ColumnValue is accepted here unchanged, including one that represents NULL.
      Me.SetValue(val, TableUtils.StreetColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.StreetColumn"></seealso>
    Public Sub SetStreetFieldValue(ByVal val As String)
      ' Same effect as assigning the Street property.
      Me.SetValue(New ColumnValue(val), TableUtils.StreetColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.Street2Column"></seealso>
    Public Function GetStreet2Value() As ColumnValue
      ' Street2 has its own column, separate from Street, and each is read independently.
      Return Me.GetValue(TableUtils.Street2Column)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.Street2Column"></seealso>
    Public Function GetStreet2FieldValue() As String
      ' Gives the same text as the Street2 property getter.
      Return Me.GetValue(TableUtils.Street2Column).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.Street2Column"></seealso>
    Public Sub SetStreet2FieldValue(ByVal val As ColumnValue)
      ' Writes only Street2Column. Street is left as it is.
      Me.SetValue(val, TableUtils.Street2Column)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.Street2Column"></seealso>
    Public Sub SetStreet2FieldValue(ByVal val As String)
      ' Wraps the string in a new ColumnValue, like the Street2 property setter.
      Me.SetValue(New ColumnValue(val), TableUtils.Street2Column)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.StateColumn"></seealso>
    Public Function GetStateValue() As ColumnValue
      ' Returns the raw ColumnValue for StateColumn.
      Return Me.GetValue(TableUtils.StateColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.StateColumn"></seealso>
    Public Function GetStateFieldValue() As String
      ' Gives the same text as the State property getter.
      Return Me.GetValue(TableUtils.StateColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.StateColumn"></seealso>
    Public Sub SetStateFieldValue(ByVal val As ColumnValue)
      ' The ColumnValue overload, used when the value is already wrapped or must be NULL.
      Me.SetValue(val, TableUtils.StateColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.StateColumn"></seealso>
    Public Sub SetStateFieldValue(ByVal val As String)
      ' Same path as assigning the State property.
      Me.SetValue(New ColumnValue(val), TableUtils.StateColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.CityColumn"></seealso>
    Public Function GetCityValue() As ColumnValue
      ' Returns the raw ColumnValue for CityColumn.
      Return Me.GetValue(TableUtils.CityColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.CityColumn"></seealso>
    Public Function GetCityFieldValue() As String
      ' Gives the same text as the City property getter.
      Return Me.GetValue(TableUtils.CityColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.CityColumn"></seealso>
    Public Sub SetCityFieldValue(ByVal val As ColumnValue)
      ' Stores the ColumnValue unchanged in CityColumn.
      Me.SetValue(val, TableUtils.CityColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.CityColumn"></seealso>
    Public Sub SetCityFieldValue(ByVal val As String)
      ' Same path as assigning the City property.
      Me.SetValue(New ColumnValue(val), TableUtils.CityColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.TelephoneColumn"></seealso>
    Public Function GetTelephoneValue() As ColumnValue
      ' Telephone and Telephone2 are separate columns, and this reads only TelephoneColumn.
      Return Me.GetValue(TableUtils.TelephoneColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.TelephoneColumn"></seealso>
    Public Function GetTelephoneFieldValue() As String
      ' Gives the same text as the Telephone property getter.
      Return Me.GetValue(TableUtils.TelephoneColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.TelephoneColumn"></seealso>
    Public Sub SetTelephoneFieldValue(ByVal val As ColumnValue)
      ' Writes only TelephoneColumn. Telephone2 is left as it is.
      Me.SetValue(val, TableUtils.TelephoneColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.TelephoneColumn"></seealso>
    Public Sub SetTelephoneFieldValue(ByVal val As String)
      ' Same path as assigning the Telephone property.
      Me.SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.Telephone2Column"></seealso>
    Public Function GetTelephone2Value() As ColumnValue
      ' Reads only Telephone2Column.
      Return Me.GetValue(TableUtils.Telephone2Column)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.Telephone2Column"></seealso>
    Public Function GetTelephone2FieldValue() As String
      ' Gives the same text as the Telephone2 property getter.
      Return Me.GetValue(TableUtils.Telephone2Column).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.Telephone2Column"></seealso>
    Public Sub SetTelephone2FieldValue(ByVal val As ColumnValue)
      ' Stores the ColumnValue unchanged in Telephone2Column.
      Me.SetValue(val, TableUtils.Telephone2Column)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.Telephone2Column"></seealso>
    Public Sub SetTelephone2FieldValue(ByVal val As String)
      ' Same path as assigning the Telephone2 property.
      Me.SetValue(New ColumnValue(val), TableUtils.Telephone2Column)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.FaxColumn"></seealso>
    Public Function GetFaxValue() As ColumnValue
      ' Returns the raw ColumnValue for FaxColumn.
      Return Me.GetValue(TableUtils.FaxColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.FaxColumn"></seealso>
    Public Function GetFaxFieldValue() As String
      ' Gives the same text as the Fax property getter.
      Return Me.GetValue(TableUtils.FaxColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.FaxColumn"></seealso>
    Public Sub SetFaxFieldValue(ByVal val As ColumnValue)
      ' Stores the ColumnValue unchanged in FaxColumn.
      Me.SetValue(val, TableUtils.FaxColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.FaxColumn"></seealso>
    Public Sub SetFaxFieldValue(ByVal val As String)
      ' Same path as assigning the Fax property.
      Me.SetValue(New ColumnValue(val), TableUtils.FaxColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.ZipCodeColumn"></seealso>
    Public Function GetZipCodeValue() As ColumnValue
      ' Returns the raw ColumnValue for ZipCodeColumn.
      Return Me.GetValue(TableUtils.ZipCodeColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.ZipCodeColumn"></seealso>
    Public Function GetZipCodeFieldValue() As String
      ' The value is returned as text, whatever the column's stored type, and matches the ZipCode
      ' property getter.
      Return Me.GetValue(TableUtils.ZipCodeColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.ZipCodeColumn"></seealso>
    Public Sub SetZipCodeFieldValue(ByVal val As ColumnValue)
      ' Stores the ColumnValue unchanged in ZipCodeColumn.
      Me.SetValue(val, TableUtils.ZipCodeColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.ZipCodeColumn"></seealso>
    Public Sub SetZipCodeFieldValue(ByVal val As String)
      ' Same path as assigning the ZipCode property.
      Me.SetValue(New ColumnValue(val), TableUtils.ZipCodeColumn)
    End Sub

    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.CountryColumn"></seealso>
    Public Function GetCountryValue() As ColumnValue
      ' Returns the raw ColumnValue for CountryColumn.
      Return Me.GetValue(TableUtils.CountryColumn)
    End Function
    
    ''' <summary>
    ''' This is a convenience method that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.CountryColumn"></seealso>
    Public Function GetCountryFieldValue() As String
      ' Gives the same text as the Country property getter.
      Return Me.GetValue(TableUtils.CountryColumn).ToString() 
    End Function
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.  It may be used to set the field to NULL.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.CountryColumn"></seealso>
    Public Sub SetCountryFieldValue(ByVal val As ColumnValue)
      ' Stores the ColumnValue unchanged in CountryColumn.
      Me.SetValue(val, TableUtils.CountryColumn)
    End Sub
    
    ''' <summary>
    ''' This is a convenience method that allows direct modification of the value of the associated field.
    ''' </summary>
    ''' <seealso cref="SupplierAddressTable.CountryColumn"></seealso>
    Public Sub SetCountryFieldValue(ByVal val As String)
      ' Same path as assigning the Country property.
      Me.SetValue(New ColumnValue(val), TableUtils.CountryColumn)
    End Sub

#End Region
    
#Region "Convenience methods to get field names"
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.SupplierCodeColumn"></seealso>
    Public Property SupplierCode() As String
        Get
          ' The properties in this region are shorthand for the Get...FieldValue and
          ' Set...FieldValue(String) pairs above. The getters call ToString on the same column
          ' value, and the setters wrap the string in a new ColumnValue.
          Return Me.GetValue(TableUtils.SupplierCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.SupplierCodeColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.AddressTitleColumn"></seealso>
    Public Property AddressTitle() As String
        Get
          Return Me.GetValue(TableUtils.AddressTitleColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.AddressTitleColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.StreetColumn"></seealso>
    Public Property Street() As String
        Get
          Return Me.GetValue(TableUtils.StreetColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.StreetColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.Street2Column"></seealso>
    Public Property Street2() As String
        Get
          Return Me.GetValue(TableUtils.Street2Column).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.Street2Column)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.StateColumn"></seealso>
    Public Property State() As String
        Get
          Return Me.GetValue(TableUtils.StateColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.StateColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.CityColumn"></seealso>
    Public Property City() As String
        Get
          Return Me.GetValue(TableUtils.CityColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.CityColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.TelephoneColumn"></seealso>
    Public Property Telephone() As String
        Get
          Return Me.GetValue(TableUtils.TelephoneColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.TelephoneColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.Telephone2Column"></seealso>
    Public Property Telephone2() As String
        Get
          Return Me.GetValue(TableUtils.Telephone2Column).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.Telephone2Column)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.FaxColumn"></seealso>
    Public Property Fax() As String
        Get
          Return Me.GetValue(TableUtils.FaxColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.FaxColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.ZipCodeColumn"></seealso>
    Public Property ZipCode() As String
        Get
          Return Me.GetValue(TableUtils.ZipCodeColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.ZipCodeColumn)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the associated field.
    ''' </summary>
    ''' <remarks>The type of the returned value is the native data type of the associated field.</remarks>
    ''' <seealso cref="SupplierAddressTable.CountryColumn"></seealso>
    Public Property Country() As String
        Get
          Return Me.GetValue(TableUtils.CountryColumn).ToString()
        End Get
        Set(ByVal val As String)
          Me.SetValue(New ColumnValue(val), TableUtils.CountryColumn)
        End Set
    End Property
    
#End Region
    
#Region "Foreign Key Properties"

#End Region
    
#Region "Shared Fields"

    ''' <summary>
    ''' Shared, so it is not part of a serialized record and every record uses the same table
    ''' object. All the accessors above resolve their columns through it.
    ''' </summary>
    Public Shared ReadOnly TableUtils As SupplierAddressTable = SupplierAddressTable.Instance
    
#End Region

  End Class

  ''' <summary>
  ''' SerializableAttribute is not inherited, so this subclass marks itself.
  ''' </summary>
  <Serializable()> _
  Public Class SupplierAddressRecord
    Inherits BaseSupplierAddressRecord

    ''' <summary>
    ''' This is the public way to create an empty record, since the base constructors are protected.
    ''' </summary>
    Public Sub New()
      MyBase.New()
    End Sub

  End Class

End Namespace
