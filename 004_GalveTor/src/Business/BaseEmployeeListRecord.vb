' Gives typed read and write access to the columns of one row described by the EmployeeListView
' table object. The row is a KeylessRecord, and every accessor here goes through that base class's
' GetValue, SetValue or SetString. Each call names its column through the shared TableUtils
' instance. Each column has up to three access routes: a Get…Value method that returns the raw
' ColumnValue, a Get…FieldValue method that converts it, and Set…FieldValue overloads for a
' ColumnValue, a string or the native type. The properties at the end repeat the typed routes
' through MyBase, so they reach the base implementations directly rather than through Me.
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

    ''' <summary>
    ''' Typed record for the employee list columns. It adds no storage of its own, so all row state
    ''' lives in the KeylessRecord base and is addressed by the column objects held in TableUtils.
    ''' Both constructors are Protected, so instances come from code inside this class or from a
    ''' derived class.
    ''' </summary>
    Public Class BaseEmployeeListRecord 
        Inherits KeylessRecord

#Region " Class Constructor "
		'Warning!!! DO NOT MODIFY this Region or its contents.

        Public Shared ReadOnly TableUtils As EmployeeListView = EmployeeListView.Instance

        ' Constructors

        Protected Sub New() 
            ' TableUtils is Shared and ReadOnly and is read once from EmployeeListView.Instance,
            ' so every record built here shares the same table object. That object supplies the
            ' column definitions, and passing it to the base lets the base know which columns the
            ' row holds.
            MyBase.New(TableUtils)
        End Sub
        ''' <summary>
        ''' Builds this record around an existing KeylessRecord rather than an empty one. This lets
        ''' a generic record from the data layer be viewed through the typed accessors below.
        ''' </summary>
        Protected Sub New(ByVal record As KeylessRecord) 
            ' The source record and the shared table object go to the base together. Any sharing
            ' or copying of the source's values is left to the KeylessRecord constructor.
            MyBase.New(record, TableUtils)
        End Sub
#End Region

#Region " GetValue Functions "

        ''' <summary>
        ''' Returns the ColumnValue itself with no conversion. Use this when a caller must inspect
        ''' or pass on the value as it is stored, instead of forcing it into a string as
        ''' GetEmployeeNoFieldValue does.
        ''' </summary>
        Public Function GetEmployeeNoValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.EmployeeNoColumn)
        End Function

        ''' <summary>
        ''' Converts through ColumnValue.ToString. Whatever that method yields for an empty or
        ''' missing value is what callers receive, because no check is made here.
        ''' </summary>
        Public Function GetEmployeeNoFieldValue() As String
            Return MyBase.GetValue(TableUtils.EmployeeNoColumn).ToString()
        End Function

        ''' <summary>
        ''' Stores the given ColumnValue unchanged. The call goes through Me, so if SetValue is
        ''' overridable a derived class's override runs. The EmployeeNo property further down calls
        ''' MyBase.SetValue instead and skips any such override.
        ''' </summary>
        Public Sub SetEmployeeNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.EmployeeNoColumn)
        End Sub

        ''' <summary>
        ''' Wraps the text in a new ColumnValue before storing it. This is the same wrapping the
        ''' EmployeeNo property setter uses, so both string routes hand the base an equivalent
        ''' value.
        ''' </summary>
        Public Sub SetEmployeeNoFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmployeeNoColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the full name column. It is read through MyBase, so an override
        ''' of GetValue in a derived class is not used here.
        ''' </summary>
        Public Function GetFullNameValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.FullNameColumn)
        End Function

        ''' <summary>
        ''' The string form comes from ColumnValue.ToString. For example, a stored ColumnValue built
        ''' from the text "A B" comes back through this method as whatever ToString renders for it.
        ''' </summary>
        Public Function GetFullNameFieldValue() As String
            Return MyBase.GetValue(TableUtils.FullNameColumn).ToString()
        End Function

        ''' <summary>
        ''' Passes the caller's ColumnValue straight to Me.SetValue with the full name column. No
        ''' type check is done here, so what the value may hold is decided by SetValue.
        ''' </summary>
        Public Sub SetFullNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.FullNameColumn)
        End Sub

        ''' <summary>
        ''' Text overload. It builds a ColumnValue from the string and stores it through the same
        ''' Me.SetValue path as the ColumnValue overload above.
        ''' </summary>
        Public Sub SetFullNameFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.FullNameColumn)
        End Sub

        ''' <summary>
        ''' Returns the stored hire start value without turning it into a DateTime. This lets a
        ''' caller look at the value before calling ToDateTime.
        ''' </summary>
        Public Function GetHireStartDateValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.HireStartDateColumn)
        End Function

        ''' <summary>
        ''' Converts with ColumnValue.ToDateTime. The result for an empty stored value depends
        ''' entirely on that conversion, since nothing here tests for it first.
        ''' </summary>
        Public Function GetHireStartDateFieldValue() As System.DateTime
            Return MyBase.GetValue(TableUtils.HireStartDateColumn).ToDateTime()
        End Function

        ''' <summary>
        ''' Stores a ready-made ColumnValue for the hire start column. Unlike the string overload
        ''' below, this does not route through SetString.
        ''' </summary>
        Public Sub SetHireStartDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.HireStartDateColumn)
        End Sub

        ''' <summary>
        ''' Date columns take text through SetString rather than through a ColumnValue built from
        ''' the string, which is what the text columns do. Parsing the text into a date, and
        ''' handling text that does not parse, is left to the base class's SetString.
        ''' </summary>
        Public Sub SetHireStartDateFieldValue(ByVal val As String)
            Me.SetString(val, TableUtils.HireStartDateColumn)
        End Sub

        ''' <summary>
        ''' DateTime overload. The value is wrapped directly in a ColumnValue, so no text parsing is
        ''' involved. A Date argument therefore takes this route, while the same date held in a
        ''' string takes the SetString route above.
        ''' </summary>
        Public Sub SetHireStartDateFieldValue(ByVal val As System.DateTime)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HireStartDateColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the hire end column, matching GetHireStartDateValue. Both date
        ''' columns follow the same three-way pattern.
        ''' </summary>
        Public Function GetHireEndDateValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.HireEndDateColumn)
        End Function

        ''' <summary>
        ''' ToDateTime conversion of the hire end column. No ordering against the hire start value
        ''' is checked here or anywhere in this class.
        ''' </summary>
        Public Function GetHireEndDateFieldValue() As System.DateTime
            Return MyBase.GetValue(TableUtils.HireEndDateColumn).ToDateTime()
        End Function

        ''' <summary>
        ''' Stores a ColumnValue for the hire end column through Me.SetValue. This allows an
        ''' override of SetValue to take part.
        ''' </summary>
        Public Sub SetHireEndDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.HireEndDateColumn)
        End Sub

        ''' <summary>
        ''' Text is sent to SetString for this date column. The resulting stored value depends on
        ''' how SetString treats the hire end column's type.
        ''' </summary>
        Public Sub SetHireEndDateFieldValue(ByVal val As String)
            Me.SetString(val, TableUtils.HireEndDateColumn)
        End Sub

        ''' <summary>
        ''' Wraps the DateTime in a ColumnValue and stores it. This is the same route the
        ''' HireEndDate property setter takes, apart from Me versus MyBase.
        ''' </summary>
        Public Sub SetHireEndDateFieldValue(ByVal val As System.DateTime)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HireEndDateColumn)
        End Sub

        ''' <summary>
        ''' Returns the picture column as a ColumnValue. Use this when the binary value should be
        ''' passed along or checked without calling ToBinary.
        ''' </summary>
        Public Function GetPictureValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.PictureColumn)
        End Function

        ''' <summary>
        ''' Converts through ColumnValue.ToBinary and returns a byte array. The array's contents and
        ''' length are whatever that conversion produces, with no size limit applied here.
        ''' </summary>
        Public Function GetPictureFieldValue() As Byte()
            Return MyBase.GetValue(TableUtils.PictureColumn).ToBinary()
        End Function

        ''' <summary>
        ''' Stores a ColumnValue for the picture column as given.
        ''' </summary>
        Public Sub SetPictureFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.PictureColumn)
        End Sub

        ''' <summary>
        ''' Text for the binary picture column also goes through SetString, like the date columns.
        ''' How the string becomes stored content is decided by SetString.
        ''' </summary>
        Public Sub SetPictureFieldValue(ByVal val As String)
            Me.SetString(val, TableUtils.PictureColumn)
        End Sub

        ''' <summary>
        ''' Byte array overload. It builds a ColumnValue from the array and stores it, so callers
        ''' holding raw bytes never need to produce text.
        ''' </summary>
        Public Sub SetPictureFieldValue(ByVal val As Byte())
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PictureColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the social security number column. This column and the other text
        ''' columns that follow have only two setter forms: ColumnValue and string.
        ''' </summary>
        Public Function GetSocialSecurityNoValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.SocialSecurityNoColumn)
        End Function

        ''' <summary>
        ''' ToString conversion of the social security number column. No formatting or validation is
        ''' applied.
        ''' </summary>
        Public Function GetSocialSecurityNoFieldValue() As String
            Return MyBase.GetValue(TableUtils.SocialSecurityNoColumn).ToString()
        End Function

        ''' <summary>
        ''' Stores the ColumnValue unchanged.
        ''' </summary>
        Public Sub SetSocialSecurityNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.SocialSecurityNoColumn)
        End Sub

        ''' <summary>
        ''' Wraps the text in a ColumnValue. Text columns never use SetString, unlike the date and
        ''' picture columns.
        ''' </summary>
        Public Sub SetSocialSecurityNoFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.SocialSecurityNoColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the driver licence number column.
        ''' </summary>
        Public Function GetDriverLicenseNoValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.DriverLicenseNoColumn)
        End Function

        ''' <summary>
        ''' The string comes from ColumnValue.ToString with no trimming.
        ''' </summary>
        Public Function GetDriverLicenseNoFieldValue() As String
            Return MyBase.GetValue(TableUtils.DriverLicenseNoColumn).ToString()
        End Function

        Public Sub SetDriverLicenseNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.DriverLicenseNoColumn)
        End Sub

        ''' <summary>
        ''' The text is wrapped and stored as is. Empty text is not rejected here.
        ''' </summary>
        Public Sub SetDriverLicenseNoFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DriverLicenseNoColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the health care number column.
        ''' </summary>
        Public Function GetHealthCareNoValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.HealthCareNoColumn)
        End Function

        ''' <summary>
        ''' ToString conversion for the health care number column.
        ''' </summary>
        Public Function GetHealthCareNoFieldValue() As String
            Return MyBase.GetValue(TableUtils.HealthCareNoColumn).ToString()
        End Function

        Public Sub SetHealthCareNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.HealthCareNoColumn)
        End Sub

        ''' <summary>
        ''' String overload storing the text through a new ColumnValue.
        ''' </summary>
        Public Sub SetHealthCareNoFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HealthCareNoColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the position name column.
        ''' </summary>
        Public Function GetPositionNameValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.PositionNameColumn)
        End Function

        ''' <summary>
        ''' Returns the position name as text through ColumnValue.ToString.
        ''' </summary>
        Public Function GetPositionNameFieldValue() As String
            Return MyBase.GetValue(TableUtils.PositionNameColumn).ToString()
        End Function

        Public Sub SetPositionNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.PositionNameColumn)
        End Sub

        ''' <summary>
        ''' Wraps the position name text and stores it via Me.SetValue.
        ''' </summary>
        Public Sub SetPositionNameFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PositionNameColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the department name column.
        ''' </summary>
        Public Function GetDepartmentNameValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.DepartmentNameColumn)
        End Function

        ''' <summary>
        ''' Returns the department name as text through ColumnValue.ToString.
        ''' </summary>
        Public Function GetDepartmentNameFieldValue() As String
            Return MyBase.GetValue(TableUtils.DepartmentNameColumn).ToString()
        End Function

        Public Sub SetDepartmentNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.DepartmentNameColumn)
        End Sub

        ''' <summary>
        ''' Wraps the department name text and stores it.
        ''' </summary>
        Public Sub SetDepartmentNameFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DepartmentNameColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the wage type column. The column is exposed as text, and no fixed
        ''' set of values is enforced in this class.
        ''' </summary>
        Public Function GetWageTypeValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.WageTypeColumn)
        End Function

        ''' <summary>
        ''' Text form of the wage type. Callers that compare it against expected values receive
        ''' exactly what ToString gives.
        ''' </summary>
        Public Function GetWageTypeFieldValue() As String
            Return MyBase.GetValue(TableUtils.WageTypeColumn).ToString()
        End Function

        Public Sub SetWageTypeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.WageTypeColumn)
        End Sub

        ''' <summary>
        ''' Any string is accepted and stored for the wage type, because nothing here checks it
        ''' against allowed values.
        ''' </summary>
        Public Sub SetWageTypeFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WageTypeColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the notes column.
        ''' </summary>
        Public Function GetNotesValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.NotesColumn)
        End Function

        ''' <summary>
        ''' Text form of the notes column. Length is not limited here.
        ''' </summary>
        Public Function GetNotesFieldValue() As String
            Return MyBase.GetValue(TableUtils.NotesColumn).ToString()
        End Function

        Public Sub SetNotesFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.NotesColumn)
        End Sub

        ''' <summary>
        ''' Stores notes text of any length. Limits, if any, lie in the base or the data source.
        ''' </summary>
        Public Sub SetNotesFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.NotesColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the marital status column.
        ''' </summary>
        Public Function GetMaritalStatusValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.MaritalStatusColumn)
        End Function

        ''' <summary>
        ''' Text form of the marital status. No mapping to other values is done here.
        ''' </summary>
        Public Function GetMaritalStatusFieldValue() As String
            Return MyBase.GetValue(TableUtils.MaritalStatusColumn).ToString()
        End Function

        Public Sub SetMaritalStatusFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.MaritalStatusColumn)
        End Sub

        ''' <summary>
        ''' Stores the marital status text as given.
        ''' </summary>
        Public Sub SetMaritalStatusFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.MaritalStatusColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the gender column.
        ''' </summary>
        Public Function GetGenderValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.GenderColumn)
        End Function

        ''' <summary>
        ''' Text form of the gender column through ColumnValue.ToString.
        ''' </summary>
        Public Function GetGenderFieldValue() As String
            Return MyBase.GetValue(TableUtils.GenderColumn).ToString()
        End Function

        Public Sub SetGenderFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.GenderColumn)
        End Sub

        ''' <summary>
        ''' Stores the gender text as given, through a new ColumnValue.
        ''' </summary>
        Public Sub SetGenderFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.GenderColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the blood type column.
        ''' </summary>
        Public Function GetBloodTypeValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.BloodTypeColumn)
        End Function

        ''' <summary>
        ''' Text form of the blood type column.
        ''' </summary>
        Public Function GetBloodTypeFieldValue() As String
            Return MyBase.GetValue(TableUtils.BloodTypeColumn).ToString()
        End Function

        Public Sub SetBloodTypeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.BloodTypeColumn)
        End Sub

        ''' <summary>
        ''' Stores the blood type text as given.
        ''' </summary>
        Public Sub SetBloodTypeFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.BloodTypeColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the birth date column, the third date column. It follows the same
        ''' pattern as the hire dates.
        ''' </summary>
        Public Function GetBirthDateValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.BirthDateColumn)
        End Function

        ''' <summary>
        ''' Converts the birth date with ToDateTime. No age or range check is made.
        ''' </summary>
        Public Function GetBirthDateFieldValue() As System.DateTime
            Return MyBase.GetValue(TableUtils.BirthDateColumn).ToDateTime()
        End Function

        ''' <summary>
        ''' Stores a ColumnValue for the birth date column unchanged.
        ''' </summary>
        Public Sub SetBirthDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.BirthDateColumn)
        End Sub

        ''' <summary>
        ''' Like the hire dates, birth date text goes to SetString instead of being wrapped. The
        ''' same string could therefore be stored differently here than in a text column.
        ''' </summary>
        Public Sub SetBirthDateFieldValue(ByVal val As String)
            Me.SetString(val, TableUtils.BirthDateColumn)
        End Sub

        ''' <summary>
        ''' DateTime overload that wraps the value and stores it. This is the path the BirthDate
        ''' property uses.
        ''' </summary>
        Public Sub SetBirthDateFieldValue(ByVal val As System.DateTime)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.BirthDateColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the street column. It begins the address columns, which all
        ''' follow the text pattern.
        ''' </summary>
        Public Function GetStreetValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.StreetColumn)
        End Function

        ''' <summary>
        ''' Text form of the street column.
        ''' </summary>
        Public Function GetStreetFieldValue() As String
            Return MyBase.GetValue(TableUtils.StreetColumn).ToString()
        End Function

        Public Sub SetStreetFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.StreetColumn)
        End Sub

        ''' <summary>
        ''' Stores the street text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetStreetFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.StreetColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the apartment column.
        ''' </summary>
        Public Function GetApartmentValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.ApartmentColumn)
        End Function

        ''' <summary>
        ''' Text form of the apartment column.
        ''' </summary>
        Public Function GetApartmentFieldValue() As String
            Return MyBase.GetValue(TableUtils.ApartmentColumn).ToString()
        End Function

        Public Sub SetApartmentFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.ApartmentColumn)
        End Sub

        ''' <summary>
        ''' Stores the apartment text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetApartmentFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ApartmentColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the city column.
        ''' </summary>
        Public Function GetCityValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.CityColumn)
        End Function

        ''' <summary>
        ''' Text form of the city column.
        ''' </summary>
        Public Function GetCityFieldValue() As String
            Return MyBase.GetValue(TableUtils.CityColumn).ToString()
        End Function

        Public Sub SetCityFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.CityColumn)
        End Sub

        ''' <summary>
        ''' Stores the city text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetCityFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CityColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the state column.
        ''' </summary>
        Public Function GetStateValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.StateColumn)
        End Function

        ''' <summary>
        ''' Text form of the state column.
        ''' </summary>
        Public Function GetStateFieldValue() As String
            Return MyBase.GetValue(TableUtils.StateColumn).ToString()
        End Function

        Public Sub SetStateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.StateColumn)
        End Sub

        ''' <summary>
        ''' Stores the state text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetStateFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.StateColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the zip column. It is exposed as text, not a number, so leading
        ''' zeros in stored text are kept by this accessor.
        ''' </summary>
        Public Function GetZipValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.ZipColumn)
        End Function

        ''' <summary>
        ''' Text form of the zip column.
        ''' </summary>
        Public Function GetZipFieldValue() As String
            Return MyBase.GetValue(TableUtils.ZipColumn).ToString()
        End Function

        Public Sub SetZipFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.ZipColumn)
        End Sub

        ''' <summary>
        ''' Stores the zip text as given, with no format check.
        ''' </summary>
        Public Sub SetZipFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ZipColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the office phone column.
        ''' </summary>
        Public Function GetOfficePhoneValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.OfficePhoneColumn)
        End Function

        ''' <summary>
        ''' Text form of the office phone column.
        ''' </summary>
        Public Function GetOfficePhoneFieldValue() As String
            Return MyBase.GetValue(TableUtils.OfficePhoneColumn).ToString()
        End Function

        Public Sub SetOfficePhoneFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.OfficePhoneColumn)
        End Sub

        ''' <summary>
        ''' Stores the office phone text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetOfficePhoneFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.OfficePhoneColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the phone extension column, kept separate from the office phone.
        ''' </summary>
        Public Function GetPhoneExtValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.PhoneExtColumn)
        End Function

        ''' <summary>
        ''' Text form of the phone extension.
        ''' </summary>
        Public Function GetPhoneExtFieldValue() As String
            Return MyBase.GetValue(TableUtils.PhoneExtColumn).ToString()
        End Function

        Public Sub SetPhoneExtFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.PhoneExtColumn)
        End Sub

        ''' <summary>
        ''' Stores the phone extension text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetPhoneExtFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PhoneExtColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the home phone column.
        ''' </summary>
        Public Function GetHomePhoneValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.HomePhoneColumn)
        End Function

        ''' <summary>
        ''' Text form of the home phone column.
        ''' </summary>
        Public Function GetHomePhoneFieldValue() As String
            Return MyBase.GetValue(TableUtils.HomePhoneColumn).ToString()
        End Function

        Public Sub SetHomePhoneFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.HomePhoneColumn)
        End Sub

        ''' <summary>
        ''' Stores the home phone text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetHomePhoneFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HomePhoneColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the cell phone column.
        ''' </summary>
        Public Function GetCellPhoneValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.CellPhoneColumn)
        End Function

        ''' <summary>
        ''' Text form of the cell phone column.
        ''' </summary>
        Public Function GetCellPhoneFieldValue() As String
            Return MyBase.GetValue(TableUtils.CellPhoneColumn).ToString()
        End Function

        Public Sub SetCellPhoneFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.CellPhoneColumn)
        End Sub

        ''' <summary>
        ''' Stores the cell phone text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetCellPhoneFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CellPhoneColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the e-mail column.
        ''' </summary>
        Public Function GetEMailValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.EMailColumn)
        End Function

        ''' <summary>
        ''' Text form of the e-mail column. The address format is not checked.
        ''' </summary>
        Public Function GetEMailFieldValue() As String
            Return MyBase.GetValue(TableUtils.EMailColumn).ToString()
        End Function

        Public Sub SetEMailFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.EMailColumn)
        End Sub

        ''' <summary>
        ''' Stores the e-mail text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetEMailFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EMailColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the emergency contact name column.
        ''' </summary>
        Public Function GetEmergencyContactNameValue() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.EmergencyContactNameColumn)
        End Function

        ''' <summary>
        ''' Text form of the emergency contact name.
        ''' </summary>
        Public Function GetEmergencyContactNameFieldValue() As String
            Return MyBase.GetValue(TableUtils.EmergencyContactNameColumn).ToString()
        End Function

        Public Sub SetEmergencyContactNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.EmergencyContactNameColumn)
        End Sub

        ''' <summary>
        ''' Stores the emergency contact name wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetEmergencyContactNameFieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmergencyContactNameColumn)
        End Sub

        ''' <summary>
        ''' Raw-value accessor for the emergency phone column, the last column covered by these
        ''' methods.
        ''' </summary>
        Public Function GetEmergencyPhone1Value() As BaseClasses.Data.ColumnValue
            Return MyBase.GetValue(TableUtils.EmergencyPhone1Column)
        End Function

        ''' <summary>
        ''' Text form of the emergency phone.
        ''' </summary>
        Public Function GetEmergencyPhone1FieldValue() As String
            Return MyBase.GetValue(TableUtils.EmergencyPhone1Column).ToString()
        End Function

        Public Sub SetEmergencyPhone1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
            Me.SetValue(val, TableUtils.EmergencyPhone1Column)
        End Sub

        ''' <summary>
        ''' Stores the emergency phone text wrapped in a ColumnValue.
        ''' </summary>
        Public Sub SetEmergencyPhone1FieldValue(ByVal val As String)
            Me.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmergencyPhone1Column)
        End Sub

#End Region

#Region " Convenience methods to get/set values of fields "

        ''' <summary>
        ''' The properties mirror the typed Get…FieldValue and Set…FieldValue pairs. Changing a
        ''' conversion in one place does not change the other, so keep both in step.
        ''' </summary>
        Public Property EmployeeNo() As String
            Get
                Return MyBase.GetValue(TableUtils.EmployeeNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                ' The setter calls MyBase.SetValue, while SetEmployeeNoFieldValue calls
                ' Me.SetValue. If SetValue is overridden in this class or a derived one, this
                ' property skips the override and the method does not.
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmployeeNoColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the full name, built on the same base calls as the full name methods
        ''' above.
        ''' </summary>
        Public Property FullName() As String
            Get
                Return MyBase.GetValue(TableUtils.FullNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.FullNameColumn)
            End Set
        End Property

        ''' <summary>
        ''' Date properties accept only a DateTime. No property offers the SetString text route, so
        ''' text input must use the Set…FieldValue(String) overloads.
        ''' </summary>
        Public Property HireStartDate() As System.DateTime
            Get
                Return MyBase.GetValue(TableUtils.HireStartDateColumn).ToDateTime()
            End Get
            Set(ByVal val As System.DateTime)
                ' Wraps the DateTime in a ColumnValue, exactly as
                ' SetHireStartDateFieldValue(DateTime) does, but through MyBase.
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HireStartDateColumn)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as HireStartDate, applied to the hire end column.
        ''' </summary>
        Public Property HireEndDate() As System.DateTime
            Get
                Return MyBase.GetValue(TableUtils.HireEndDateColumn).ToDateTime()
            End Get
            Set(ByVal val As System.DateTime)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HireEndDateColumn)
            End Set
        End Property

        ''' <summary>
        ''' Binary property. The getter returns ToBinary's array and the setter wraps the given
        ''' array in a ColumnValue. There is no string form here.
        ''' </summary>
        Public Property Picture() As Byte()
            Get
                Return MyBase.GetValue(TableUtils.PictureColumn).ToBinary()
            End Get
            Set(ByVal val As Byte())
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PictureColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the social security number, matching the pair of methods above.
        ''' </summary>
        Public Property SocialSecurityNo() As String
            Get
                Return MyBase.GetValue(TableUtils.SocialSecurityNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.SocialSecurityNoColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the driver licence number.
        ''' </summary>
        Public Property DriverLicenseNo() As String
            Get
                Return MyBase.GetValue(TableUtils.DriverLicenseNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DriverLicenseNoColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the health care number.
        ''' </summary>
        Public Property HealthCareNo() As String
            Get
                Return MyBase.GetValue(TableUtils.HealthCareNoColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HealthCareNoColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the position name.
        ''' </summary>
        Public Property PositionName() As String
            Get
                Return MyBase.GetValue(TableUtils.PositionNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PositionNameColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the department name.
        ''' </summary>
        Public Property DepartmentName() As String
            Get
                Return MyBase.GetValue(TableUtils.DepartmentNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DepartmentNameColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the wage type. It accepts any string, like its setter method.
        ''' </summary>
        Public Property WageType() As String
            Get
                Return MyBase.GetValue(TableUtils.WageTypeColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WageTypeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the notes column.
        ''' </summary>
        Public Property Notes() As String
            Get
                Return MyBase.GetValue(TableUtils.NotesColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.NotesColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the marital status.
        ''' </summary>
        Public Property MaritalStatus() As String
            Get
                Return MyBase.GetValue(TableUtils.MaritalStatusColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.MaritalStatusColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the gender column.
        ''' </summary>
        Public Property Gender() As String
            Get
                Return MyBase.GetValue(TableUtils.GenderColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.GenderColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the blood type.
        ''' </summary>
        Public Property BloodType() As String
            Get
                Return MyBase.GetValue(TableUtils.BloodTypeColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.BloodTypeColumn)
            End Set
        End Property

        ''' <summary>
        ''' Date property for the birth date. It uses ToDateTime to read and wraps the DateTime to
        ''' write.
        ''' </summary>
        Public Property BirthDate() As System.DateTime
            Get
                Return MyBase.GetValue(TableUtils.BirthDateColumn).ToDateTime()
            End Get
            Set(ByVal val As System.DateTime)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.BirthDateColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the street.
        ''' </summary>
        Public Property Street() As String
            Get
                Return MyBase.GetValue(TableUtils.StreetColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.StreetColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the apartment.
        ''' </summary>
        Public Property Apartment() As String
            Get
                Return MyBase.GetValue(TableUtils.ApartmentColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ApartmentColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the city.
        ''' </summary>
        Public Property City() As String
            Get
                Return MyBase.GetValue(TableUtils.CityColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CityColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the state.
        ''' </summary>
        Public Property State() As String
            Get
                Return MyBase.GetValue(TableUtils.StateColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.StateColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the zip, which stays text rather than a number.
        ''' </summary>
        Public Property Zip() As String
            Get
                Return MyBase.GetValue(TableUtils.ZipColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ZipColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the office phone.
        ''' </summary>
        Public Property OfficePhone() As String
            Get
                Return MyBase.GetValue(TableUtils.OfficePhoneColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.OfficePhoneColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the phone extension.
        ''' </summary>
        Public Property PhoneExt() As String
            Get
                Return MyBase.GetValue(TableUtils.PhoneExtColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PhoneExtColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the home phone.
        ''' </summary>
        Public Property HomePhone() As String
            Get
                Return MyBase.GetValue(TableUtils.HomePhoneColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.HomePhoneColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the cell phone.
        ''' </summary>
        Public Property CellPhone() As String
            Get
                Return MyBase.GetValue(TableUtils.CellPhoneColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CellPhoneColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the e-mail column.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return MyBase.GetValue(TableUtils.EMailColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EMailColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the emergency contact name.
        ''' </summary>
        Public Property EmergencyContactName() As String
            Get
                Return MyBase.GetValue(TableUtils.EmergencyContactNameColumn).ToString()
            End Get
            Set(ByVal val As String)
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmergencyContactNameColumn)
            End Set
        End Property

        ''' <summary>
        ''' Text property for the emergency phone, the last column exposed.
        ''' </summary>
        Public Property EmergencyPhone1() As String
            Get
                Return MyBase.GetValue(TableUtils.EmergencyPhone1Column).ToString()
            End Get
            Set(ByVal val As String)
                ' Writes through MyBase like every other property setter, so an override of
                ' SetValue would not see this change.
                MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EmergencyPhone1Column)
            End Set
        End Property


#End Region


    End Class

End Namespace
