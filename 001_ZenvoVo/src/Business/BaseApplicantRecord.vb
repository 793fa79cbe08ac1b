' Maps one applicant row to typed accessors and supplies the user-identity lookups that the
' IUserRecord and IUserIdentityRecord interfaces require. Each accessor goes through the base
' record's GetValue, SetValue or SetString. The column object always comes from the shared
' TableUtils instance, so the table defines the columns and this class only picks the conversion.
' Each column has a raw ColumnValue getter, a converted getter, setter overloads, and a property
' that repeats the converted pair. The identity methods ask TableAccess which columns hold the
' user id, name, password and email. Roles come either from this record itself or from a separate
' role table, queried by the user id.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports ZenvoVo.Business

#End Region

Namespace Business

#Region "BaseApplicantRecord Class"

	''' <summary>
	''' The generated superclass for the <see cref="Applicant"></see> class.
	''' </summary>
	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the methods of the <see cref="Applicant"></see> class.
	''' </remarks>
	''' <seealso cref="Applicant"></seealso>

		Public Class BaseApplicantRecord
		Inherits PrimaryKeyRecord 
		Implements IUserIdentityRecord, IUserRecord, IRecord

#Region "Constructors"

	' This constructor is added to prevent instantiation of this base class
	Protected Sub New()
		' TableUtils is a Shared field, so it is initialized before any instance constructor runs.
		' It is therefore already set when it is handed to the base record here.
		MyBase.New(TableUtils)
	End Sub

	Protected Sub New(record As PrimaryKeyRecord)
		' Protected like the parameterless constructor, so only this class and its subclasses can
		' call it. It passes the source record and the same shared table to the base.
		MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region "IUserRecord Interface Methods"

	' These methods make the Business.Applicant implement the IUserRecord interface

	Public Function GetUserId() As String _
		Implements IUserRecord.GetUserId

		' TableAccess is cast to IUserTable to learn which column holds the user id. If the table
		' does not implement that interface, CType throws InvalidCastException instead of
		' returning Nothing. GetUserRoles uses this value to filter the role table.
		Return GetString(CType(TableAccess, IUserTable).UserIdColumn)
	End Function

	Public Function GetUserName() As String _
		Implements IUserIdentityRecord.GetUserName

		' Reads whichever column the table names as the user name, using the same cast pattern as
		' GetUserId. The column choice therefore lives in the table class, not here.
		Return GetString(CType(TableAccess, IUserIdentityTable).UserNameColumn)
	End Function

	Public Function GetUserPassword() As String _
		Implements IUserIdentityRecord.GetUserPassword

		' Returns the designated password column through GetString. This method applies no
		' transformation of its own, and the cast throws if TableAccess is not an
		' IUserIdentityTable.
		Return GetString(CType(TableAccess, IUserIdentityTable).UserPasswordColumn)
	End Function

	Public Function GetUserEmail() As String _
		Implements IUserIdentityRecord.GetUserEmail

		' Same pattern for the email column: the identity table decides which column is read. This
		' need not be the EMail column used by the accessors below.
		Return GetString(CType(TableAccess, IUserIdentityTable).UserEmailColumn)
	End Function

	''' <summary>
	''' Roles are resolved one of two ways. A record that itself implements IUserRoleRecord yields a
	''' one-element array from its own role value. Otherwise the result is the role value of every
	''' row that one GetRecordList call returns from the role table for this user id.
	''' </summary>
	Public Function GetUserRoles() As String() _
		Implements IUserIdentityRecord.GetUserRoles

		Dim userRole As String
		' TypeOf tests the runtime type, so a subclass that implements IUserRoleRecord takes this
		' branch and never queries a role table.
		If TypeOf Me Is IUserRoleRecord Then
			Dim roleRecord As IUserRoleRecord = CType(Me, IUserRoleRecord)
			' The role comes from this record's own column.
			userRole = roleRecord.GetUserRole()
			' Dim onlyOneRole(0) sets an upper bound of 0, which means exactly one element. A
			' Nothing role therefore comes back as a one-element array holding Nothing, not as an
			' empty array.
			Dim onlyOneRole(0) As String
			onlyOneRole(0) = userRole
			Return onlyOneRole
		End If

		' The identity table supplies the role table. The cast throws if TableAccess does not
		' implement IUserIdentityTable.
		Dim roleTable As IUserRoleTable = CType(TableAccess, IUserIdentityTable).GetUserRoleTable()
		' With no role table the method returns Nothing. A role table with no matching rows gives
		' an empty array instead, so callers must handle both outcomes.
		If roleTable Is Nothing Then
			Return Nothing
		End If

		' The filter is built against the role table's own user id column, hence the cast to
		' IUserTable, and compares it with this record's user id from GetUserId.
		Dim filter As ColumnValueFilter = BaseFilter.CreateUserIdFilter(CType(roleTable, IUserTable), GetUserId())
		Dim sortOrder As New SqlBuilderSortOrder(false, False)
		' BaseTable.MIN_PAGE_NUMBER and BaseTable.MAX_BATCH_SIZE are passed as the page arguments.
		' The result is whatever this single call returns; roles are not gathered across several
		' calls.
		Dim roles As ArrayList = CType(roleTable, ITable).GetRecordList(filter, sortOrder, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		' Preallocated to roles.Count, so the list does not need to grow while the role strings
		' are copied.
		Dim result As ArrayList = New ArrayList(roles.Count)
		' The typed loop variable makes each element be cast to IUserRoleRecord. A returned object
		' that does not implement it raises InvalidCastException and ends the method.
		For Each role As IUserRoleRecord In roles
			result.Add(role.GetUserRole())
		Next

		' ToArray(GetType(String)) builds a real String array that CType can cast. The untyped
		' ToArray() would produce Object(), and the cast would fail at run time. Example: two
		' matching rows with roles R1 and R2 give {R1, R2}, in the order GetRecordList returned
		' them.
		Return CType(result.ToArray(GetType(String)), String())
	End Function

#End Region

#Region "Convenience methods to get/set values of fields"

	' NOTE: This region contains methods to get and set the values of fields from this Record 
	' object.
	' These methods use the BaseRecord.GetValue(), SetValue() and SetString() methods which
	' perform appropriate type conversions. Therefore, you can pass in inputs of several
	' different types. However, the write operation may fail in the database
	' (e.g. a unique key constraint violation) or, the input value may be invalid and generate
	' an exception.

	Public Function GetID0Value() As ColumnValue
		' Returns the ID0 column as a ColumnValue without conversion, so the caller can inspect it
		' before choosing a type. GetID0FieldValue converts the same value with ToInt32.
		Return GetValue(TableUtils.ID0Column)
	End Function

	Public Function GetID0FieldValue() As Integer
		' Goes through ColumnValue.ToInt32. What an empty or non-numeric column turns into is
		' decided by ColumnValue, not here.
		Return GetValue(TableUtils.ID0Column).ToInt32()
	End Function


	Public Function GetApplicantNoValue() As ColumnValue
		Return GetValue(TableUtils.ApplicantNoColumn)
	End Function

	''' <summary>
	''' Always read through ToInt32, even though the setters below accept the wider Long, Double and
	''' Decimal types. A written value must still fit that conversion to read back through this
	''' method or the ApplicantNo property.
	''' </summary>
	Public Function GetApplicantNoFieldValue() As Integer
		Return GetValue(TableUtils.ApplicantNoColumn).ToInt32()
	End Function

	''' <summary>
	''' Stores a prepared ColumnValue unchanged. The typed overloads below first wrap their argument
	''' in a new ColumnValue.
	''' </summary>
	Public Sub SetApplicantNoFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.ApplicantNoColumn)
	End Sub

	Public Sub SetApplicantNoFieldValue(val As String)
			' This column is numeric, so string input goes to SetString. The text columns further
			' down wrap a string directly in a ColumnValue instead. Here the base record's string
			' handling decides how the text maps onto the column.
			SetString(val, TableUtils.ApplicantNoColumn)
	End Sub

	Public Sub SetApplicantNoFieldValue(val As Double)
		' Each numeric overload builds a ColumnValue from the exact type passed, and overload
		' resolution picks which one runs. An Integer argument such as 5 resolves to the Long
		' overload, because Long is the most specific widening target; 5.0 resolves to Double and
		' 5D to Decimal.
		SetValue(New ColumnValue(val), TableUtils.ApplicantNoColumn)
	End Sub

	Public Sub SetApplicantNoFieldValue(val As Decimal)
		SetValue(New ColumnValue(val), TableUtils.ApplicantNoColumn)
	End Sub

	Public Sub SetApplicantNoFieldValue(val As Long)
		SetValue(New ColumnValue(val), TableUtils.ApplicantNoColumn)
	End Sub


	Public Function GetFullNameValue() As ColumnValue
		Return GetValue(TableUtils.FullNameColumn)
	End Function

	''' <summary>
	''' Text columns all follow this pattern. The Value getter returns the ColumnValue and the
	''' FieldValue getter calls ToString. Both setters end in SetValue, the String overload after
	''' wrapping its argument in a new ColumnValue.
	''' </summary>
	Public Function GetFullNameFieldValue() As String
		Return GetValue(TableUtils.FullNameColumn).ToString()
	End Function

	Public Sub SetFullNameFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.FullNameColumn)
	End Sub

	Public Sub SetFullNameFieldValue(val As String)
		' For a text column a String is wrapped directly rather than sent through SetString,
		' unlike the numeric, binary and date columns.
		SetValue(New ColumnValue(val), TableUtils.FullNameColumn)
	End Sub


	Public Function GetEMailValue() As ColumnValue
		Return GetValue(TableUtils.EMailColumn)
	End Function

	Public Function GetEMailFieldValue() As String
		Return GetValue(TableUtils.EMailColumn).ToString()
	End Function

	Public Sub SetEMailFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.EMailColumn)
	End Sub

	Public Sub SetEMailFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.EMailColumn)
	End Sub


	Public Function GetPasswordValue() As ColumnValue
		Return GetValue(TableUtils.PasswordColumn)
	End Function

	Public Function GetPasswordFieldValue() As String
		Return GetValue(TableUtils.PasswordColumn).ToString()
	End Function

	Public Sub SetPasswordFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.PasswordColumn)
	End Sub

	Public Sub SetPasswordFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.PasswordColumn)
	End Sub


	Public Function GetPhotoValue() As ColumnValue
		Return GetValue(TableUtils.PhotoColumn)
	End Function

	Public Function GetPhotoFieldValue() As Byte()
		' Photo is a binary column, so this getter converts with ToBinary instead of ToString and
		' returns the stored bytes as a Byte array.
		Return GetValue(TableUtils.PhotoColumn).ToBinary()
	End Function

	Public Sub SetPhotoFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.PhotoColumn)
	End Sub

	Public Sub SetPhotoFieldValue(val As String)
			' Text input for a binary column also goes through SetString, the same path the
			' numeric and date columns use. Byte arrays are wrapped directly by the next overload.
			SetString(val, TableUtils.PhotoColumn)
	End Sub

	Public Sub SetPhotoFieldValue(val As Byte())
		SetValue(New ColumnValue(val), TableUtils.PhotoColumn)
	End Sub

	Public Function GetResumeFileValue() As ColumnValue
		Return GetValue(TableUtils.ResumeFileColumn)
	End Function

	Public Function GetResumeFileFieldValue() As Byte()
		' Same binary pattern as Photo: ToBinary on read, SetString for text, and a direct
		' ColumnValue wrap for a Byte array.
		Return GetValue(TableUtils.ResumeFileColumn).ToBinary()
	End Function

	Public Sub SetResumeFileFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.ResumeFileColumn)
	End Sub

	Public Sub SetResumeFileFieldValue(val As String)
			SetString(val, TableUtils.ResumeFileColumn)
	End Sub

	Public Sub SetResumeFileFieldValue(val As Byte())
		SetValue(New ColumnValue(val), TableUtils.ResumeFileColumn)
	End Sub

	Public Function GetReferenceValue() As ColumnValue
		Return GetValue(TableUtils.ReferenceColumn)
	End Function

	Public Function GetReferenceFieldValue() As String
		Return GetValue(TableUtils.ReferenceColumn).ToString()
	End Function

	Public Sub SetReferenceFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.ReferenceColumn)
	End Sub

	Public Sub SetReferenceFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.ReferenceColumn)
	End Sub


	Public Function GetRecruiterCodeValue() As ColumnValue
		Return GetValue(TableUtils.RecruiterCodeColumn)
	End Function

	Public Function GetRecruiterCodeFieldValue() As String
		Return GetValue(TableUtils.RecruiterCodeColumn).ToString()
	End Function

	Public Sub SetRecruiterCodeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.RecruiterCodeColumn)
	End Sub

	Public Sub SetRecruiterCodeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.RecruiterCodeColumn)
	End Sub


	Public Function GetJobCodeValue() As ColumnValue
		Return GetValue(TableUtils.JobCodeColumn)
	End Function

	Public Function GetJobCodeFieldValue() As String
		Return GetValue(TableUtils.JobCodeColumn).ToString()
	End Function

	Public Sub SetJobCodeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.JobCodeColumn)
	End Sub

	Public Sub SetJobCodeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.JobCodeColumn)
	End Sub


	Public Function GetDepartmentCodeValue() As ColumnValue
		Return GetValue(TableUtils.DepartmentCodeColumn)
	End Function

	Public Function GetDepartmentCodeFieldValue() As String
		Return GetValue(TableUtils.DepartmentCodeColumn).ToString()
	End Function

	Public Sub SetDepartmentCodeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.DepartmentCodeColumn)
	End Sub

	Public Sub SetDepartmentCodeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.DepartmentCodeColumn)
	End Sub


	Public Function GetDate0Value() As ColumnValue
		Return GetValue(TableUtils.Date0Column)
	End Function

	Public Function GetDate0FieldValue() As DateTime
		' Date0 converts with ToDateTime. DateTime is a value type, so this getter cannot return
		' Nothing, and ToDateTime decides the result for an empty column.
		Return GetValue(TableUtils.Date0Column).ToDateTime()
	End Function

	Public Sub SetDate0FieldValue(val As ColumnValue)
		SetValue(val, TableUtils.Date0Column)
	End Sub

	Public Sub SetDate0FieldValue(val As String)
			' Text dates go through SetString, so the base record, not this class, interprets the
			' string for the date column.
			SetString(val, TableUtils.Date0Column)
	End Sub

	Public Sub SetDate0FieldValue(val As DateTime)
		' A DateTime is wrapped directly and never passes through the string path above.
		SetValue(New ColumnValue(val), TableUtils.Date0Column)
	End Sub

	Public Function GetObjectiveValue() As ColumnValue
		Return GetValue(TableUtils.ObjectiveColumn)
	End Function

	Public Function GetObjectiveFieldValue() As String
		Return GetValue(TableUtils.ObjectiveColumn).ToString()
	End Function

	Public Sub SetObjectiveFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.ObjectiveColumn)
	End Sub

	Public Sub SetObjectiveFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.ObjectiveColumn)
	End Sub


	Public Function GetSocialSecurityNoValue() As ColumnValue
		Return GetValue(TableUtils.SocialSecurityNoColumn)
	End Function

	Public Function GetSocialSecurityNoFieldValue() As String
		' Stored and returned as plain text like the other string columns. These accessors do no
		' formatting, masking or validation.
		Return GetValue(TableUtils.SocialSecurityNoColumn).ToString()
	End Function

	Public Sub SetSocialSecurityNoFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.SocialSecurityNoColumn)
	End Sub

	Public Sub SetSocialSecurityNoFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.SocialSecurityNoColumn)
	End Sub


	Public Function GetDriverLicenseNoValue() As ColumnValue
		Return GetValue(TableUtils.DriverLicenseNoColumn)
	End Function

	Public Function GetDriverLicenseNoFieldValue() As String
		Return GetValue(TableUtils.DriverLicenseNoColumn).ToString()
	End Function

	Public Sub SetDriverLicenseNoFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.DriverLicenseNoColumn)
	End Sub

	Public Sub SetDriverLicenseNoFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.DriverLicenseNoColumn)
	End Sub


	Public Function GetHealthCareNoValue() As ColumnValue
		Return GetValue(TableUtils.HealthCareNoColumn)
	End Function

	Public Function GetHealthCareNoFieldValue() As String
		Return GetValue(TableUtils.HealthCareNoColumn).ToString()
	End Function

	Public Sub SetHealthCareNoFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.HealthCareNoColumn)
	End Sub

	Public Sub SetHealthCareNoFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.HealthCareNoColumn)
	End Sub


	Public Function GetGroupCodeValue() As ColumnValue
		Return GetValue(TableUtils.GroupCodeColumn)
	End Function

	Public Function GetGroupCodeFieldValue() As String
		Return GetValue(TableUtils.GroupCodeColumn).ToString()
	End Function

	Public Sub SetGroupCodeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.GroupCodeColumn)
	End Sub

	Public Sub SetGroupCodeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.GroupCodeColumn)
	End Sub


	Public Function GetMaritalStatusValue() As ColumnValue
		Return GetValue(TableUtils.MaritalStatusColumn)
	End Function

	Public Function GetMaritalStatusFieldValue() As String
		Return GetValue(TableUtils.MaritalStatusColumn).ToString()
	End Function

	Public Sub SetMaritalStatusFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.MaritalStatusColumn)
	End Sub

	Public Sub SetMaritalStatusFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.MaritalStatusColumn)
	End Sub


	Public Function GetGenderValue() As ColumnValue
		Return GetValue(TableUtils.GenderColumn)
	End Function

	Public Function GetGenderFieldValue() As String
		Return GetValue(TableUtils.GenderColumn).ToString()
	End Function

	Public Sub SetGenderFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.GenderColumn)
	End Sub

	Public Sub SetGenderFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.GenderColumn)
	End Sub


	Public Function GetBloodTypeValue() As ColumnValue
		Return GetValue(TableUtils.BloodTypeColumn)
	End Function

	Public Function GetBloodTypeFieldValue() As String
		Return GetValue(TableUtils.BloodTypeColumn).ToString()
	End Function

	Public Sub SetBloodTypeFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.BloodTypeColumn)
	End Sub

	Public Sub SetBloodTypeFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.BloodTypeColumn)
	End Sub


	Public Function GetBirthDateValue() As ColumnValue
		Return GetValue(TableUtils.BirthDateColumn)
	End Function

	Public Function GetBirthDateFieldValue() As DateTime
		' BirthDate follows the Date0 pattern: ToDateTime on read, and either a direct DateTime
		' wrap or SetString on write.
		Return GetValue(TableUtils.BirthDateColumn).ToDateTime()
	End Function

	Public Sub SetBirthDateFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.BirthDateColumn)
	End Sub

	Public Sub SetBirthDateFieldValue(val As String)
			' As with Date0, the caller's string goes to SetString rather than being parsed in
			' this class.
			SetString(val, TableUtils.BirthDateColumn)
	End Sub

	Public Sub SetBirthDateFieldValue(val As DateTime)
		SetValue(New ColumnValue(val), TableUtils.BirthDateColumn)
	End Sub

	Public Function GetStreetValue() As ColumnValue
		Return GetValue(TableUtils.StreetColumn)
	End Function

	Public Function GetStreetFieldValue() As String
		Return GetValue(TableUtils.StreetColumn).ToString()
	End Function

	Public Sub SetStreetFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.StreetColumn)
	End Sub

	Public Sub SetStreetFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.StreetColumn)
	End Sub


	Public Function GetApartmentValue() As ColumnValue
		Return GetValue(TableUtils.ApartmentColumn)
	End Function

	Public Function GetApartmentFieldValue() As String
		Return GetValue(TableUtils.ApartmentColumn).ToString()
	End Function

	Public Sub SetApartmentFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.ApartmentColumn)
	End Sub

	Public Sub SetApartmentFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.ApartmentColumn)
	End Sub


	Public Function GetCityValue() As ColumnValue
		Return GetValue(TableUtils.CityColumn)
	End Function

	Public Function GetCityFieldValue() As String
		Return GetValue(TableUtils.CityColumn).ToString()
	End Function

	Public Sub SetCityFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.CityColumn)
	End Sub

	Public Sub SetCityFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.CityColumn)
	End Sub


	Public Function GetStateValue() As ColumnValue
		Return GetValue(TableUtils.StateColumn)
	End Function

	Public Function GetStateFieldValue() As String
		Return GetValue(TableUtils.StateColumn).ToString()
	End Function

	Public Sub SetStateFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.StateColumn)
	End Sub

	Public Sub SetStateFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.StateColumn)
	End Sub


	Public Function GetCountryValue() As ColumnValue
		Return GetValue(TableUtils.CountryColumn)
	End Function

	Public Function GetCountryFieldValue() As String
		Return GetValue(TableUtils.CountryColumn).ToString()
	End Function

	Public Sub SetCountryFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.CountryColumn)
	End Sub

	Public Sub SetCountryFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.CountryColumn)
	End Sub


	Public Function GetZipValue() As ColumnValue
		Return GetValue(TableUtils.ZipColumn)
	End Function

	Public Function GetZipFieldValue() As String
		Return GetValue(TableUtils.ZipColumn).ToString()
	End Function

	Public Sub SetZipFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.ZipColumn)
	End Sub

	Public Sub SetZipFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.ZipColumn)
	End Sub


	Public Function GetOfficePhoneValue() As ColumnValue
		Return GetValue(TableUtils.OfficePhoneColumn)
	End Function

	Public Function GetOfficePhoneFieldValue() As String
		Return GetValue(TableUtils.OfficePhoneColumn).ToString()
	End Function

	Public Sub SetOfficePhoneFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.OfficePhoneColumn)
	End Sub

	Public Sub SetOfficePhoneFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.OfficePhoneColumn)
	End Sub


	Public Function GetPhoneExtValue() As ColumnValue
		Return GetValue(TableUtils.PhoneExtColumn)
	End Function

	Public Function GetPhoneExtFieldValue() As String
		' The extension is a text column, so it is stored through a String ColumnValue and never
		' goes through a numeric conversion.
		Return GetValue(TableUtils.PhoneExtColumn).ToString()
	End Function

	Public Sub SetPhoneExtFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.PhoneExtColumn)
	End Sub

	Public Sub SetPhoneExtFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.PhoneExtColumn)
	End Sub


	Public Function GetHomePhoneValue() As ColumnValue
		Return GetValue(TableUtils.HomePhoneColumn)
	End Function

	Public Function GetHomePhoneFieldValue() As String
		Return GetValue(TableUtils.HomePhoneColumn).ToString()
	End Function

	Public Sub SetHomePhoneFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.HomePhoneColumn)
	End Sub

	Public Sub SetHomePhoneFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.HomePhoneColumn)
	End Sub


	Public Function GetCellPhoneValue() As ColumnValue
		Return GetValue(TableUtils.CellPhoneColumn)
	End Function

	Public Function GetCellPhoneFieldValue() As String
		Return GetValue(TableUtils.CellPhoneColumn).ToString()
	End Function

	Public Sub SetCellPhoneFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.CellPhoneColumn)
	End Sub

	Public Sub SetCellPhoneFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.CellPhoneColumn)
	End Sub


	Public Function GetPersonalWebPageValue() As ColumnValue
		Return GetValue(TableUtils.PersonalWebPageColumn)
	End Function

	Public Function GetPersonalWebPageFieldValue() As String
		Return GetValue(TableUtils.PersonalWebPageColumn).ToString()
	End Function

	Public Sub SetPersonalWebPageFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.PersonalWebPageColumn)
	End Sub

	Public Sub SetPersonalWebPageFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.PersonalWebPageColumn)
	End Sub


	Public Function GetMedicalInformationValue() As ColumnValue
		Return GetValue(TableUtils.MedicalInformationColumn)
	End Function

	Public Function GetMedicalInformationFieldValue() As String
		' Plain text column. ToString gives the caller a String however ColumnValue holds the
		' stored value.
		Return GetValue(TableUtils.MedicalInformationColumn).ToString()
	End Function

	Public Sub SetMedicalInformationFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.MedicalInformationColumn)
	End Sub

	Public Sub SetMedicalInformationFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.MedicalInformationColumn)
	End Sub


	Public Function GetOtherInformationValue() As ColumnValue
		Return GetValue(TableUtils.OtherInformationColumn)
	End Function

	Public Function GetOtherInformationFieldValue() As String
		Return GetValue(TableUtils.OtherInformationColumn).ToString()
	End Function

	Public Sub SetOtherInformationFieldValue(val As ColumnValue)
		SetValue(val, TableUtils.OtherInformationColumn)
	End Sub

	Public Sub SetOtherInformationFieldValue(val As String)
		SetValue(New ColumnValue(val), TableUtils.OtherInformationColumn)
	End Sub


	Public ReadOnly Property ID0() As Integer
		Get
			' ID0 is exposed only for reading. No setter or Set method for it is declared in this
			' class, and this getter returns the same value as GetID0FieldValue.
			Return GetValue(TableUtils.ID0Column).ToInt32()
		End Get
	End Property



	Public Property ApplicantNo() As Integer
		Get
			Return GetValue(TableUtils.ApplicantNoColumn).ToInt32()
		End Get
		Set(ByVal val As Integer)
			' The property setter takes an Integer and wraps an Integer ColumnValue. This is
			' narrower than the Long, Double and Decimal method overloads that write the same
			' column.
			SetValue(New ColumnValue(val), TableUtils.ApplicantNoColumn)
		End Set
	End Property

	Public Property FullName() As String
		Get
			Return GetValue(TableUtils.FullNameColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.FullNameColumn)
		End Set
	End Property

	Public Property EMail() As String
		Get
			Return GetValue(TableUtils.EMailColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.EMailColumn)
		End Set
	End Property

	Public Property Password() As String
		Get
			Return GetValue(TableUtils.PasswordColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.PasswordColumn)
		End Set
	End Property

	Public Property Photo() As Byte()
		Get
			Return GetValue(TableUtils.PhotoColumn).ToBinary()
		End Get
		Set(ByVal val As Byte())
			' Binary properties read through ToBinary and write a Byte array directly. There is no
			' string path here, unlike SetPhotoFieldValue(String).
			SetValue(New ColumnValue(val), TableUtils.PhotoColumn)
		End Set
	End Property

	Public Property ResumeFile() As Byte()
		Get
			Return GetValue(TableUtils.ResumeFileColumn).ToBinary()
		End Get
		Set(ByVal val As Byte())
			SetValue(New ColumnValue(val), TableUtils.ResumeFileColumn)
		End Set
	End Property

	Public Property Reference() As String
		Get
			Return GetValue(TableUtils.ReferenceColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.ReferenceColumn)
		End Set
	End Property

	Public Property RecruiterCode() As String
		Get
			Return GetValue(TableUtils.RecruiterCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.RecruiterCodeColumn)
		End Set
	End Property

	Public Property JobCode() As String
		Get
			Return GetValue(TableUtils.JobCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.JobCodeColumn)
		End Set
	End Property

	Public Property DepartmentCode() As String
		Get
			Return GetValue(TableUtils.DepartmentCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.DepartmentCodeColumn)
		End Set
	End Property

	Public Property Date0() As DateTime
		Get
			Return GetValue(TableUtils.Date0Column).ToDateTime()
		End Get
		Set(ByVal val As DateTime)
			' Date properties write a DateTime directly. Use SetDate0FieldValue(String) when the
			' input is text.
			SetValue(New ColumnValue(val), TableUtils.Date0Column)
		End Set
	End Property

	Public Property Objective() As String
		Get
			Return GetValue(TableUtils.ObjectiveColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.ObjectiveColumn)
		End Set
	End Property

	Public Property SocialSecurityNo() As String
		Get
			Return GetValue(TableUtils.SocialSecurityNoColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.SocialSecurityNoColumn)
		End Set
	End Property

	Public Property DriverLicenseNo() As String
		Get
			Return GetValue(TableUtils.DriverLicenseNoColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.DriverLicenseNoColumn)
		End Set
	End Property

	Public Property HealthCareNo() As String
		Get
			Return GetValue(TableUtils.HealthCareNoColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.HealthCareNoColumn)
		End Set
	End Property

	Public Property GroupCode() As String
		Get
			Return GetValue(TableUtils.GroupCodeColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.GroupCodeColumn)
		End Set
	End Property

	Public Property MaritalStatus() As String
		Get
			Return GetValue(TableUtils.MaritalStatusColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.MaritalStatusColumn)
		End Set
	End Property

	Public Property Gender() As String
		Get
			Return GetValue(TableUtils.GenderColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.GenderColumn)
		End Set
	End Property

	Public Property BloodType() As String
		Get
			Return GetValue(TableUtils.BloodTypeColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.BloodTypeColumn)
		End Set
	End Property

	Public Property BirthDate() As DateTime
		Get
			Return GetValue(TableUtils.BirthDateColumn).ToDateTime()
		End Get
		Set(ByVal val As DateTime)
			' Same as Date0: getter and setter both work with DateTime, so a text date must go
			' through SetBirthDateFieldValue(String) instead.
			SetValue(New ColumnValue(val), TableUtils.BirthDateColumn)
		End Set
	End Property

	Public Property Street() As String
		Get
			Return GetValue(TableUtils.StreetColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.StreetColumn)
		End Set
	End Property

	Public Property Apartment() As String
		Get
			Return GetValue(TableUtils.ApartmentColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.ApartmentColumn)
		End Set
	End Property

	Public Property City() As String
		Get
			Return GetValue(TableUtils.CityColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CityColumn)
		End Set
	End Property

	Public Property State() As String
		Get
			Return GetValue(TableUtils.StateColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.StateColumn)
		End Set
	End Property

	Public Property Country() As String
		Get
			Return GetValue(TableUtils.CountryColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CountryColumn)
		End Set
	End Property

	Public Property Zip() As String
		Get
			Return GetValue(TableUtils.ZipColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.ZipColumn)
		End Set
	End Property

	Public Property OfficePhone() As String
		Get
			Return GetValue(TableUtils.OfficePhoneColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.OfficePhoneColumn)
		End Set
	End Property

	Public Property PhoneExt() As String
		Get
			Return GetValue(TableUtils.PhoneExtColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.PhoneExtColumn)
		End Set
	End Property

	Public Property HomePhone() As String
		Get
			Return GetValue(TableUtils.HomePhoneColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.HomePhoneColumn)
		End Set
	End Property

	Public Property CellPhone() As String
		Get
			Return GetValue(TableUtils.CellPhoneColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.CellPhoneColumn)
		End Set
	End Property

	Public Property PersonalWebPage() As String
		Get
			Return GetValue(TableUtils.PersonalWebPageColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.PersonalWebPageColumn)
		End Set
	End Property

	Public Property MedicalInformation() As String
		Get
			Return GetValue(TableUtils.MedicalInformationColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New ColumnValue(val), TableUtils.MedicalInformationColumn)
		End Set
	End Property

	Public Property OtherInformation() As String
		Get
			Return GetValue(TableUtils.OtherInformationColumn).ToString()
		End Get
		Set(ByVal val As String)
			' Like each text property, this is a thin wrapper over GetValue and SetValue for one
			' column, with no checks of its own.
			SetValue(New ColumnValue(val), TableUtils.OtherInformationColumn)
		End Set
	End Property



	''' <summary>
	''' Shared by every record of this class. Both constructors pass it to the base, and every
	''' accessor takes its column objects from it, so all instances use the one
	''' ApplicantTable.Instance. Being ReadOnly and Shared, it is assigned once, when the class is
	''' initialized.
	''' </summary>
	Public Shared ReadOnly TableUtils As ApplicantTable = ApplicantTable.Instance

#End Region

End Class

#End Region

End Namespace
