' Holds the metadata and data access for the Applicant table. Construction parses an XML table
' definition, then attaches the record class name, the connection name and a SQL data adapter, and
' copies the adapter's metadata back into the definition. Typed properties read columns by fixed
' position in TableDefinition.ColumnList. The shared helpers wrap a raw where string in an
' SqlFilter and send each query, count, delete and export through ApplicantTable.Instance. The
' user identity members reuse columns 0, 3 and 4 as user id, login name and password, narrowing
' the caller's filter before delegating, and every column accessor depends on Initialize having
' filled the definition first.
Namespace Business
	
	''' <summary>
	''' Base for ApplicantTable. Its constructor is Protected, so instances come only from
	''' subclasses, and the shared members below work on ApplicantTable.Instance rather than on a
	''' new object.
	''' </summary>
	<Serializable()> _
Public Class BaseApplicantTable
	Inherits BaseClasses.Data.PrimaryKeyTable
	Implements BaseClasses.IUserIdentityTable
	Implements BaseClasses.IUserTable
		
	''' <summary>
	''' Column 0 serves as the user id for IUserTable. It is the same column that ID0Column returns,
	''' but here it is typed only as BaseColumn.
	''' </summary>
	Public Overridable ReadOnly Property UserId() As BaseClasses.Data.BaseColumn Implements BaseClasses.IUserTable.UserIdColumn
		Get
			Return MyBase.TableDefinition.ColumnList(0)
		End Get
	End Property

	''' <summary>
	''' Implements IUserTable.GetRecordList by narrowing the caller's filter to one user and then
	''' delegating. filter is passed by value, so reassigning it here leaves the caller's variable
	''' untouched, while totalRows is ByRef and receives the count set by the inner call.
	''' </summary>
	Public Overridable Function GetRecordList(ByVal userId As String, filter As BaseClasses.Data.BaseFilter, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageNumber As Integer, ByVal batchSize As Integer, ByRef totalRows As Integer) As ArrayList Implements BaseClasses.IUserTable.GetRecordList
		' A Nothing userId means no user restriction, and the filter passes through unchanged;
		' that filter may itself be Nothing.
		If userId IsNot Nothing Then
			' The user id filter is ANDed with the caller's filter, so returned rows must satisfy
			' both.
			filter = BaseClasses.Data.BaseFilter.CombineFilters(BaseClasses.Data.CompoundFilter.CompoundingOperators.And, filter, BaseClasses.Data.BaseFilter.CreateUserIdFilter(Me, userId))
		End If
		
		' Dispatches through the ITable interface with the narrowed filter, so the paging
		' arguments and totalRows go straight to the table's general list method.
		Return CType(Me, BaseClasses.ITable).GetRecordList(filter, orderBy, pageNumber, batchSize, totalRows)
	End Function
		

		
	''' <summary>
	''' The login name maps to column 3, the column that EMailColumn exposes, so the value stored in
	''' an applicant's e-mail field is what the authentication filter matches as the user name.
	''' </summary>
	Public Overridable ReadOnly Property UserName() As BaseClasses.Data.BaseColumn Implements BaseClasses.IUserIdentityTable.UserNameColumn
		Get
			Return MyBase.TableDefinition.ColumnList(3)
		End Get
	End Property

	''' <summary>
	''' The password maps to column 4, the same column that PasswordColumn exposes as a
	''' PasswordColumn.
	''' </summary>
	Public Overridable ReadOnly Property UserPassword() As BaseClasses.Data.BaseColumn Implements BaseClasses.IUserIdentityTable.UserPasswordColumn
		Get
			Return MyBase.TableDefinition.ColumnList(4)
		End Get
	End Property

	''' <summary>
	''' Returns Nothing, so IUserIdentityTable callers get no separate e-mail column even though
	''' column 3 holds e-mail data. Code reading this property has to handle Nothing.
	''' </summary>
	Public Overridable ReadOnly Property UserEmail() As BaseClasses.Data.BaseColumn Implements BaseClasses.IUserIdentityTable.UserEmailColumn
		Get
			Return Nothing
		End Get
	End Property

	
		
	''' <summary>
	''' Returns Nothing, so role lookups through this interface get no role table from this class.
	''' </summary>
	Public Overridable Function GetUserRoleTable() As BaseClasses.IUserRoleTable Implements BaseClasses.IUserIdentityTable.GetUserRoleTable
		Return Nothing
	End Function
		
	''' <summary>
	''' Authentication lookup that adds a filter built from the supplied name and password to the
	''' caller's filter, then runs the same ITable list query as the user id overload.
	''' </summary>
	Public Overridable Function GetRecordList(ByVal userName As String, ByVal userPassword As String, filter As BaseClasses.Data.BaseFilter, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageNumber As Integer, ByVal batchSize As Integer, ByRef totalRows As Integer) As ArrayList Implements BaseClasses.IUserIdentityTable.GetRecordList
		' The filter is added when either value is present, so a name with a Nothing password
		' still goes to CreateUserAuthenticationFilter. The caller's filter passes through
		' unchanged only when both values are Nothing.
		If userName IsNot Nothing OrElse userPassword IsNot Nothing Then
			filter = BaseClasses.Data.BaseFilter.CombineFilters(BaseClasses.Data.CompoundFilter.CompoundingOperators.And, filter, BaseClasses.Data.BaseFilter.CreateUserAuthenticationFilter(Me, userName, userPassword))
		End If
		
		Return CType(Me, BaseClasses.ITable).GetRecordList(filter, orderBy, pageNumber, batchSize, totalRows)
	End Function
		
	' Custom property declaration code - drop your code after this line
	
	' End custom property declaration code
	

	Private ReadOnly TableDefinitionString As String = ApplicantDefinition.GetXMLString()

	''' <summary>
	''' Field initializers such as TableDefinitionString run after MyBase.New returns and before the
	''' next statement, so the XML string is already loaded when Initialize reads it.
	''' </summary>
	Protected Sub New()
		MyBase.New()
		' Initialize is declared Shadows, so this call binds to the version in this class, and
		' calls to Initialize from base class code do not reach it.
		Me.Initialize()
	End Sub

	''' <summary>
	''' Builds all table metadata. Each step uses the result of an earlier one, so the order of the
	''' steps has to be kept when this method is changed.
	''' </summary>
	Protected Overridable Shadows Sub Initialize()
		' Parses the XML definition string once. def is used below both to fill the table
		' definition and to supply the connection name.
		Dim def As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
		' A fresh TableDefinition replaces whatever the base constructor set. It has to exist
		' before InitializeTableDefinition fills it.
		MyBase.TableDefinition = New BaseClasses.Data.TableDefinition

		' CreateQualifiedName puts the type name first, giving "ZenvoVo.Business.ApplicantTable,
		' App_Code".
		MyBase.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantTable")
		' Fills the definition, including ColumnList, from the parsed XML. The column properties
		' below index into that list by position, so the XML column order decides which column
		' each property returns.
		def.InitializeTableDefinition(MyBase.TableDefinition)

		' The connection name comes from the XML definition and is read before the adapter is
		' created, so the adapter below has a value to copy.
		MyBase.ConnectionName = def.GetConnectionName()
		' Assembly-qualified in the same way as TableClassName; it names the record type the base
		' table works with for each row.
		MyBase.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZenvoVo.Business.ApplicantRecord")
		MyBase.ApplicationName = "App_Code"

		MyBase.DataAdapter = New ZenvoVo.Data.ApplicantSqlTable
		' DataAdapter is typed by the base class, so the cast to MicrosoftDynamicSQLAdapter is
		' needed to reach its ConnectionName. The cast throws InvalidCastException if the adapter
		' is not of that type.
		CType(MyBase.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = MyBase.ConnectionName
		' Has to follow the adapter assignment, because the definition's AdapterMetaData is taken
		' from the adapter just created.
		MyBase.TableDefinition.AdapterMetaData = MyBase.DataAdapter.AdapterMetaData

	End Sub
	
		#Region "Derived Properties"

	#End Region

	#Region "Public Static Properties and Methods"
		
		''' <summary>
		''' Each instance column property casts a fixed ColumnList position to its specific column
		''' type; this one uses position 0, the same column the UserId property returns. If the
		''' definition has a different column type at that position, the cast throws
		''' InvalidCastException.
		''' </summary>
		Public ReadOnly Property ID0Column() As BaseClasses.Data.NumberColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
			End Get
		End Property
		
		''' <summary>
		''' Each shared Name property reads the same position through ApplicantTable.Instance
		''' instead of Me. It therefore works without a table reference and reflects the singleton's
		''' definition.
		''' </summary>
		Public Shared ReadOnly Property ID0Name() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property ApplicantNoColumn() As BaseClasses.Data.NumberColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(1), BaseClasses.Data.NumberColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property ApplicantNoName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property FullNameColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property FullNameName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		''' <summary>
		''' Position 3 is typed EmailColumn here, and the same column is also returned as the
		''' generic UserName column for login.
		''' </summary>
		Public ReadOnly Property EMailColumn() As BaseClasses.Data.EmailColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(3), BaseClasses.Data.EmailColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property EMailName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(3), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		''' <summary>
		''' Position 4 is also the UserPassword column that the authentication filter uses.
		''' </summary>
		Public ReadOnly Property PasswordColumn() As BaseClasses.Data.PasswordColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(4), BaseClasses.Data.PasswordColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property PasswordName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(4), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		''' <summary>
		''' Photo and ResumeFile, at positions 5 and 6, are ImageColumn values, yet NewRecord still
		''' sets them through SetString.
		''' </summary>
		Public ReadOnly Property PhotoColumn() As BaseClasses.Data.ImageColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(5), BaseClasses.Data.ImageColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property PhotoName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(5), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property ResumeFileColumn() As BaseClasses.Data.ImageColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(6), BaseClasses.Data.ImageColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property ResumeFileName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(6), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property ReferenceColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(7), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property ReferenceName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(7), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property RecruiterCodeColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(8), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property RecruiterCodeName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(8), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property JobCodeColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(9), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property JobCodeName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(9), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property DepartmentCodeColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(10), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property DepartmentCodeName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(10), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		''' <summary>
		''' Date0 at position 11 is a DateColumn, and NewRecord passes its value as a string like
		''' all the others.
		''' </summary>
		Public ReadOnly Property Date0Column() As BaseClasses.Data.DateColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(11), BaseClasses.Data.DateColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property Date0Name() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(11), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property ObjectiveColumn() As BaseClasses.Data.ClobColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(12), BaseClasses.Data.ClobColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property ObjectiveName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(12), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property SocialSecurityNoColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(13), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property SocialSecurityNoName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(13), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property DriverLicenseNoColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(14), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property DriverLicenseNoName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(14), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property HealthCareNoColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(15), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property HealthCareNoName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(15), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property GroupCodeColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(16), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property GroupCodeName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(16), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property MaritalStatusColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(17), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property MaritalStatusName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(17), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property GenderColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(18), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property GenderName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(18), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property BloodTypeColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(19), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property BloodTypeName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(19), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property BirthDateColumn() As BaseClasses.Data.DateColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(20), BaseClasses.Data.DateColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property BirthDateName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(20), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property StreetColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(21), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property StreetName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(21), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property ApartmentColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(22), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property ApartmentName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(22), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property CityColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(23), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property CityName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(23), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property StateColumn() As BaseClasses.Data.UsaStateColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(24), BaseClasses.Data.UsaStateColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property StateName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(24), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property CountryColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(25), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(25), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property ZipColumn() As BaseClasses.Data.UsaZipCodeColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(26), BaseClasses.Data.UsaZipCodeColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property ZipName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(26), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property OfficePhoneColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(27), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property OfficePhoneName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(27), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property PhoneExtColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(28), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property PhoneExtName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(28), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property HomePhoneColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(29), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property HomePhoneName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(29), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property CellPhoneColumn() As BaseClasses.Data.StringColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(30), BaseClasses.Data.StringColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property CellPhoneName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(30), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property PersonalWebPageColumn() As BaseClasses.Data.UrlColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(31), BaseClasses.Data.UrlColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property PersonalWebPageName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(31), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		Public ReadOnly Property MedicalInformationColumn() As BaseClasses.Data.ClobColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(32), BaseClasses.Data.ClobColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property MedicalInformationName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(32), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		''' <summary>
		''' Position 33 is the last column these properties cover. NewRecord sets positions 1
		''' through 33.
		''' </summary>
		Public ReadOnly Property OtherInformationColumn() As BaseClasses.Data.ClobColumn
			Get
				Return CType(MyBase.TableDefinition.ColumnList(33), BaseClasses.Data.ClobColumn)
			End Get
		End Property
		
		Public Shared ReadOnly Property OtherInformationName() As String
			Get
				Return CType(ApplicantTable.Instance.TableDefinition.ColumnList(33), BaseClasses.Data.BaseColumn).UniqueName
			End Get
		End Property
		
		''' <summary>
		''' Shadows hides the base GetRecord overloads with versions that return ApplicantRecord.
		''' The object from GetRecordData is cast, so a row object of another type throws
		''' InvalidCastException. bMutable is passed straight to GetRecordData.
		''' </summary>
		Public Shadows Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As ApplicantRecord

			Return CType(MyBase.GetRecordData(id, bMutable), ApplicantRecord)
		End Function
		
		''' <summary>
		''' Same as the string overload, but takes a KeyValue, such as the one NewRecord returns.
		''' </summary>
		Public Shadows Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As ApplicantRecord

			Return CType(MyBase.GetRecordData(id, bMutable), ApplicantRecord)
		End Function
		
		
		''' <summary>
		''' Creates and saves one Applicant row from 33 string values, one for each column from
		''' position 1 to 33, and returns the new row's key. Position 0 is not set here; the key is
		''' read back after Create.
		''' </summary>
		Public Function NewRecord(ByVal ApplicantNoValue As String, ByVal FullNameValue As String, ByVal EMailValue As String, ByVal PasswordValue As String, ByVal PhotoValue As String, ByVal ResumeFileValue As String, ByVal ReferenceValue As String, ByVal RecruiterCodeValue As String, ByVal JobCodeValue As String, ByVal DepartmentCodeValue As String, ByVal Date0Value As String, ByVal ObjectiveValue As String, ByVal SocialSecurityNoValue As String, ByVal DriverLicenseNoValue As String, ByVal HealthCareNoValue As String, ByVal GroupCodeValue As String, ByVal MaritalStatusValue As String, ByVal GenderValue As String, ByVal BloodTypeValue As String, ByVal BirthDateValue As String, ByVal StreetValue As String, ByVal ApartmentValue As String, ByVal CityValue As String, ByVal StateValue As String, ByVal CountryValue As String, ByVal ZipValue As String, ByVal OfficePhoneValue As String, ByVal PhoneExtValue As String, ByVal HomePhoneValue As String, ByVal CellPhoneValue As String, ByVal PersonalWebPageValue As String, ByVal MedicalInformationValue As String, ByVal OtherInformationValue As String) As BaseClasses.Data.KeyValue
			' The result of CreateRecord is cast to IPrimaryKeyRecord so that SetString, Create
			' and GetID can be called.
			Dim newRec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(), BaseClasses.IPrimaryKeyRecord)
			
			' Values are passed as strings for every column type, including number, date, image
			' and memo columns. This method does no conversion or validation of its own.
			newRec.SetString(ApplicantNoValue, Me.ApplicantNoColumn)
			newRec.SetString(FullNameValue, Me.FullNameColumn)
			newRec.SetString(EMailValue, Me.EMailColumn)
			newRec.SetString(PasswordValue, Me.PasswordColumn)
			newRec.SetString(PhotoValue, Me.PhotoColumn)
			newRec.SetString(ResumeFileValue, Me.ResumeFileColumn)
			newRec.SetString(ReferenceValue, Me.ReferenceColumn)
			newRec.SetString(RecruiterCodeValue, Me.RecruiterCodeColumn)
			newRec.SetString(JobCodeValue, Me.JobCodeColumn)
			newRec.SetString(DepartmentCodeValue, Me.DepartmentCodeColumn)
			newRec.SetString(Date0Value, Me.Date0Column)
			newRec.SetString(ObjectiveValue, Me.ObjectiveColumn)
			newRec.SetString(SocialSecurityNoValue, Me.SocialSecurityNoColumn)
			newRec.SetString(DriverLicenseNoValue, Me.DriverLicenseNoColumn)
			newRec.SetString(HealthCareNoValue, Me.HealthCareNoColumn)
			newRec.SetString(GroupCodeValue, Me.GroupCodeColumn)
			newRec.SetString(MaritalStatusValue, Me.MaritalStatusColumn)
			newRec.SetString(GenderValue, Me.GenderColumn)
			newRec.SetString(BloodTypeValue, Me.BloodTypeColumn)
			newRec.SetString(BirthDateValue, Me.BirthDateColumn)
			newRec.SetString(StreetValue, Me.StreetColumn)
			newRec.SetString(ApartmentValue, Me.ApartmentColumn)
			newRec.SetString(CityValue, Me.CityColumn)
			newRec.SetString(StateValue, Me.StateColumn)
			newRec.SetString(CountryValue, Me.CountryColumn)
			newRec.SetString(ZipValue, Me.ZipColumn)
			newRec.SetString(OfficePhoneValue, Me.OfficePhoneColumn)
			newRec.SetString(PhoneExtValue, Me.PhoneExtColumn)
			newRec.SetString(HomePhoneValue, Me.HomePhoneColumn)
			newRec.SetString(CellPhoneValue, Me.CellPhoneColumn)
			newRec.SetString(PersonalWebPageValue, Me.PersonalWebPageColumn)
			newRec.SetString(MedicalInformationValue, Me.MedicalInformationColumn)
			newRec.SetString(OtherInformationValue, Me.OtherInformationColumn)
			' Create writes the record, and GetID is called only after that, so the returned key
			' is read from the saved row.
			newRec.Create()
			Return newRec.GetID()
		End Function
		
		''' <summary>
		''' Convenience overload with no sort order, the first page and MAX_BATCH_SIZE rows.
		''' </summary>
		Public Shared Function GetRecords(ByVal [where] As String) As ApplicantRecord()
			Return GetRecords([where], Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
		End Function
		
		''' <summary>
		''' Same page defaults as the one-argument overload, but with the caller's sort order.
		''' </summary>
		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ApplicantRecord()
			Return GetRecords([where], orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
		End Function
		
		''' <summary>
		''' Runs a paged query on the singleton. A where string that is Nothing, empty or whitespace
		''' gives no filter, so the page is taken from all rows. For example, "  " trims to "" and
		''' leaves whereFilter as Nothing.
		''' </summary>
		Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ApplicantRecord()
			
			Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
			' AndAlso short-circuits, so Trim is only called on a where string that is not
			' Nothing.
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If
			
			' The cast to BaseTable selects the base four-argument GetRecordList, because this
			' class declares no overload of that shape.
			Dim recList As ArrayList = CType(ApplicantTable.Instance, BaseClasses.Data.BaseTable).GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
			' ToArray builds a typed array from the ArrayList. Type.GetType with a name that has
			' no assembly part resolves only from the calling assembly or mscorlib, and if it
			' returns Nothing, ToArray throws. Each element has to be an ApplicantRecord, or
			' ToArray throws InvalidCastException.
			Return CType(recList.ToArray(System.Type.GetType("ZenvoVo.Business.ApplicantRecord")), ApplicantRecord())
		End Function
		
		''' <summary>
		''' Counts matching rows under the same blank-where rule as GetRecords, so a blank string
		''' counts every row. No sort order is passed, since none is needed for a count.
		''' </summary>
		Public Shared Function GetRecordCount(ByVal [where] As String) As Long
			Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If
			
			Return ApplicantTable.Instance.GetRecordListCount(whereFilter, Nothing)
		End Function
		
		
		''' <summary>
		''' Shadows hides the base shared GetRecord overloads by name. This overload delegates with
		''' an orderBy of Nothing.
		''' </summary>
		Public Shared Shadows Function GetRecord(ByVal [where] As String) As ApplicantRecord
			
			Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
			Return GetRecord([where], orderBy)
		End Function		

		''' <summary>
		''' Returns the first matching record, or Nothing when no row matches. Only one page of
		''' MIN_BATCH_SIZE rows is requested, so when several rows match, orderBy decides which one
		''' comes back.
		''' </summary>
		Public Shared Shadows Function GetRecord(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As ApplicantRecord
			
			Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If
			
			Dim recList As ArrayList = CType(ApplicantTable.Instance, BaseClasses.Data.BaseTable).GetRecordList(whereFilter, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)
			
			Dim foundRecord As ApplicantRecord = Nothing
			' An empty list yields Nothing rather than an exception, so callers have to check the
			' result.
			If recList.Count > 0 Then
				foundRecord = CType(recList(0), ApplicantRecord)
			End If
			
			Return foundRecord
		End Function

		''' <summary>
		''' Converts the records from GetRecords(where) into a DataTable through the singleton's
		''' CreateDataTable.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String) As DataTable
			' Uses the same paging defaults as GetRecords, so the table holds at most
			' MAX_BATCH_SIZE rows.
			' The ApplicantRecord array is passed through array covariance as a BaseRecord array
			' without copying the elements.
			Return ApplicantTable.Instance.CreateDataTable(GetRecords([where]), Nothing)
		End Function

		''' <summary>
		''' Same as the one-argument overload, but the records are sorted by orderBy before
		''' conversion.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
			Return ApplicantTable.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
		End Function
		
		''' <summary>
		''' Full paging form; the DataTable holds only the rows GetRecords returns for that page.
		''' </summary>
		Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
			Return ApplicantTable.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
		End Function

		''' <summary>
		''' Deletes every row that matches where. Unlike the query methods, a blank where is not
		''' treated as all rows: for Nothing, "" or "   " the method returns without deleting
		''' anything.
		''' </summary>
		Public Shared Sub DeleteRecords(ByVal [where] As String)
			If [where] Is Nothing OrElse [where].Trim() = "" Then
				Return
			End If
			
			' Only reached with a non-blank where, so the filter here is never Nothing.
			Dim whereFilter As BaseClasses.Data.SqlFilter = New BaseClasses.Data.SqlFilter([where])
			ApplicantTable.Instance.DeleteRecordList(whereFilter)
		End Sub

		''' <summary>
		''' Returns the text that ExportRecordData produces for the rows selected by where. A blank
		''' where passes Nothing, the same no-filter value the query methods use.
		''' </summary>
		Public Shared Function Export(ByVal [where] As String) As String
	
			Dim whereFilter As BaseClasses.Data.SqlFilter = Nothing
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				whereFilter = New BaseClasses.Data.SqlFilter([where])
			End If

			Return ApplicantTable.Instance.ExportRecordData(whereFilter)
		End Function
		
	#End Region	
	
End Class

End Namespace
