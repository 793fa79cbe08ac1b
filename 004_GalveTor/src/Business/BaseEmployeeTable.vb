#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Data

Imports System.Collections

#End Region

Namespace Business

''' <summary>
''' The base class for the EmployeeTable business object. The column accessors read ColumnList by the
''' position that EmployeeDefinition gives each column.
''' </summary>
<Serializable()> _
Public Class BaseEmployeeTable
	Inherits PrimaryKeyTable

	Private ReadOnly TableDefinitionString As String = EmployeeDefinition.GetXMLString()

	Protected Sub New()
		Initialize()
	End Sub

	''' <summary>
	''' Initializes the table with the table definition
	''' </summary>
	Protected Overridable Sub Initialize()
		Dim xmlTable As New XmlTableDefinition(TableDefinitionString)
		Me.TableDefinition = New TableDefinition()
		Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeTable")
		xmlTable.InitializeTableDefinition(Me.TableDefinition)
		Me.ConnectionName = xmlTable.GetConnectionName()
		Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeRecord")
		Me.ApplicationName = "App_Code"
		Me.DataAdapter = New EmployeeSqlTable
		CType(Me.DataAdapter, MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
	End Sub

#Region "Column Objects and Methods"

	''' <summary>
	''' This is the definition object for the EmployeeNo column.
	''' </summary>
	Public ReadOnly Property EmployeeNoColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EmployeeNo column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EmployeeNoName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the FullName column.
	''' </summary>
	Public ReadOnly Property FullNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the FullName column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property FullNameName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the HireStartDate column.
	''' </summary>
	Public ReadOnly Property HireStartDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(2), DateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the HireStartDate column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property HireStartDateName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the HireEndDate column.
	''' </summary>
	Public ReadOnly Property HireEndDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(3), DateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the HireEndDate column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property HireEndDateName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the SocialSecurityNo column.
	''' </summary>
	Public ReadOnly Property SocialSecurityNoColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the SocialSecurityNo column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property SocialSecurityNoName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the DriverLicenseNo column.
	''' </summary>
	Public ReadOnly Property DriverLicenseNoColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the DriverLicenseNo column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property DriverLicenseNoName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the HealthCareNo column.
	''' </summary>
	Public ReadOnly Property HealthCareNoColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the HealthCareNo column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property HealthCareNoName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the DepartmentCode column.
	''' </summary>
	Public ReadOnly Property DepartmentCodeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(7), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the DepartmentCode column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property DepartmentCodeName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the CurrentPositionID column.
	''' </summary>
	Public ReadOnly Property CurrentPositionIDColumn() As NumberColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(8), NumberColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the CurrentPositionID column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property CurrentPositionIDName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the WageType column.
	''' </summary>
	Public ReadOnly Property WageTypeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(9), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the WageType column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property WageTypeName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Notes column.
	''' </summary>
	Public ReadOnly Property NotesColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(10), ClobColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Notes column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property NotesName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the MaritalStatus column.
	''' </summary>
	Public ReadOnly Property MaritalStatusColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(11), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the MaritalStatus column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property MaritalStatusName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(11).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Gender column.
	''' </summary>
	Public ReadOnly Property GenderColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(12), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Gender column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property GenderName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(12).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the BloodType column.
	''' </summary>
	Public ReadOnly Property BloodTypeColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(13), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the BloodType column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property BloodTypeName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(13).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the BirthDate column.
	''' </summary>
	Public ReadOnly Property BirthDateColumn() As DateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(14), DateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the BirthDate column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property BirthDateName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(14).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Hobbys column.
	''' </summary>
	Public ReadOnly Property HobbysColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(15), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Hobbys column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property HobbysName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(15).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Street column.
	''' </summary>
	Public ReadOnly Property StreetColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(16), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Street column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property StreetName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(16).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Apartment column.
	''' </summary>
	Public ReadOnly Property ApartmentColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(17), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Apartment column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property ApartmentName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(17).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the City column.
	''' </summary>
	Public ReadOnly Property CityColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(18), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the City column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property CityName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(18).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the State column.
	''' </summary>
	Public ReadOnly Property StateColumn() As UsaStateColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(19), UsaStateColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the State column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property StateName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(19).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Country column.
	''' </summary>
	Public ReadOnly Property CountryColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(20), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Country column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property CountryName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(20).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the Zip column.
	''' </summary>
	Public ReadOnly Property ZipColumn() As UsaZipCodeColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(21), UsaZipCodeColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the Zip column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property ZipName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(21).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the OfficePhone column.
	''' </summary>
	Public ReadOnly Property OfficePhoneColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(22), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the OfficePhone column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property OfficePhoneName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(22).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the PhoneExt column.
	''' </summary>
	Public ReadOnly Property PhoneExtColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(23), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the PhoneExt column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property PhoneExtName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(23).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the HomePhone column.
	''' </summary>
	Public ReadOnly Property HomePhoneColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(24), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the HomePhone column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property HomePhoneName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(24).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the CellPhone column.
	''' </summary>
	Public ReadOnly Property CellPhoneColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(25), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the CellPhone column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property CellPhoneName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(25).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the EMail column.
	''' </summary>
	Public ReadOnly Property EMailColumn() As EmailColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(26), EmailColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EMail column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EMailName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(26).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the EmergencyContactName column.
	''' </summary>
	Public ReadOnly Property EmergencyContactNameColumn() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(27), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EmergencyContactName column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EmergencyContactNameName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(27).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the EmergencyPhone1 column.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(28), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EmergencyPhone1 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EmergencyPhone1Name() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(28).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the EmergencyPhone2 column.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2Column() As StringColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(29), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EmergencyPhone2 column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EmergencyPhone2Name() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(29).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the EmergencyNote column.
	''' </summary>
	Public ReadOnly Property EmergencyNoteColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(30), ClobColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the EmergencyNote column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property EmergencyNoteName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(30).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the MedicalInformation column.
	''' </summary>
	Public ReadOnly Property MedicalInformationColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(31), ClobColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the MedicalInformation column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property MedicalInformationName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(31).UniqueName
		End Get
	End Property

	''' <summary>
	''' This is the definition object for the OtherInformation column.
	''' </summary>
	Public ReadOnly Property OtherInformationColumn() As ClobColumn
		Get
			Return CType(Me.TableDefinition.ColumnList(32), ClobColumn)
		End Get
	End Property

	''' <summary>
	''' The Unique Name for the OtherInformation column to be used for the Web Service.
	''' </summary>
	Public Shared ReadOnly Property OtherInformationName() As String
		Get
			Return EmployeeTable.Instance.TableDefinition.ColumnList(32).UniqueName
		End Get
	End Property

#End Region

#Region "Get Methods"

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As EmployeeRecord
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeeRecord)
	End Function

	''' <summary>
	''' Gets a single record given its ID.
	''' </summary>
	Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As EmployeeRecord
		Return CType(MyBase.GetRecordData(id, bMutable), EmployeeRecord)
	End Function

	''' <summary>
	''' Creates a new record with the given column values and returns its key.
	''' </summary>
	Public Overloads Function NewRecord(
			ByVal EmployeeNoValue As String, 
			ByVal FullNameValue As String, 
			ByVal HireStartDateValue As String, 
			ByVal HireEndDateValue As String, 
			ByVal SocialSecurityNoValue As String, 
			ByVal DriverLicenseNoValue As String, 
			ByVal HealthCareNoValue As String, 
			ByVal DepartmentCodeValue As String, 
			ByVal CurrentPositionIDValue As String, 
			ByVal WageTypeValue As String, 
			ByVal NotesValue As String, 
			ByVal MaritalStatusValue As String, 
			ByVal GenderValue As String, 
			ByVal BloodTypeValue As String, 
			ByVal BirthDateValue As String, 
			ByVal HobbysValue As String, 
			ByVal StreetValue As String, 
			ByVal ApartmentValue As String, 
			ByVal CityValue As String, 
			ByVal StateValue As String, 
			ByVal CountryValue As String, 
			ByVal ZipValue As String, 
			ByVal OfficePhoneValue As String, 
			ByVal PhoneExtValue As String, 
			ByVal HomePhoneValue As String, 
			ByVal CellPhoneValue As String, 
			ByVal EMailValue As String, 
			ByVal EmergencyContactNameValue As String, 
			ByVal EmergencyPhone1Value As String, 
			ByVal EmergencyPhone2Value As String, 
			ByVal EmergencyNoteValue As String, 
			ByVal MedicalInformationValue As String, 
			ByVal OtherInformationValue As String
		) As KeyValue
		Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
		rec.SetString(EmployeeNoValue, EmployeeNoColumn)
		rec.SetString(FullNameValue, FullNameColumn)
		rec.SetString(HireStartDateValue, HireStartDateColumn)
		rec.SetString(HireEndDateValue, HireEndDateColumn)
		rec.SetString(SocialSecurityNoValue, SocialSecurityNoColumn)
		rec.SetString(DriverLicenseNoValue, DriverLicenseNoColumn)
		rec.SetString(HealthCareNoValue, HealthCareNoColumn)
		rec.SetString(DepartmentCodeValue, DepartmentCodeColumn)
		rec.SetString(CurrentPositionIDValue, CurrentPositionIDColumn)
		rec.SetString(WageTypeValue, WageTypeColumn)
		rec.SetString(NotesValue, NotesColumn)
		rec.SetString(MaritalStatusValue, MaritalStatusColumn)
		rec.SetString(GenderValue, GenderColumn)
		rec.SetString(BloodTypeValue, BloodTypeColumn)
		rec.SetString(BirthDateValue, BirthDateColumn)
		rec.SetString(HobbysValue, HobbysColumn)
		rec.SetString(StreetValue, StreetColumn)
		rec.SetString(ApartmentValue, ApartmentColumn)
		rec.SetString(CityValue, CityColumn)
		rec.SetString(StateValue, StateColumn)
		rec.SetString(CountryValue, CountryColumn)
		rec.SetString(ZipValue, ZipColumn)
		rec.SetString(OfficePhoneValue, OfficePhoneColumn)
		rec.SetString(PhoneExtValue, PhoneExtColumn)
		rec.SetString(HomePhoneValue, HomePhoneColumn)
		rec.SetString(CellPhoneValue, CellPhoneColumn)
		rec.SetString(EMailValue, EMailColumn)
		rec.SetString(EmergencyContactNameValue, EmergencyContactNameColumn)
		rec.SetString(EmergencyPhone1Value, EmergencyPhone1Column)
		rec.SetString(EmergencyPhone2Value, EmergencyPhone2Column)
		rec.SetString(EmergencyNoteValue, EmergencyNoteColumn)
		rec.SetString(MedicalInformationValue, MedicalInformationColumn)
		rec.SetString(OtherInformationValue, OtherInformationColumn)
		rec.Create()
		Return rec.GetID()
	End Function

	''' <summary>Gets a collection of EmployeeRecord objects.</summary>
	Public Shared Overloads Function GetRecords(ByVal where As String) As EmployeeRecord()
		Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeeRecord()
		Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	Public Shared Overloads Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EmployeeRecord()
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = EmployeeTable.Instance.GetRecordList(qualifiedWhere, orderBy, pageIndex, pageSize)
		Return CType(recordList.ToArray(GetType(EmployeeRecord)), EmployeeRecord())
	End Function

	''' <summary>Gets the count of EmployeeRecord objects given the where clause.</summary>
	Public Shared Overloads Function GetRecordCount(ByVal where As String) As Long
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return EmployeeTable.Instance.GetRecordListCount(qualifiedWhere, Nothing)
	End Function

	''' <summary>Gets the first record that matches the where clause.</summary>
	Public Shared Overloads Function GetRecord(ByVal where As String) As EmployeeRecord
		Dim orderBy As SqlBuilderSortOrder = Nothing
		Return GetRecord(where, orderBy)
	End Function

	Public Shared Overloads Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeeRecord
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Dim recordList As ArrayList = EmployeeTable.Instance.GetRecordList(qualifiedWhere, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		Dim record As EmployeeRecord = Nothing
		If recordList.Count > 0 Then
			record = CType(recordList(0), EmployeeRecord)
		End If
		Return record
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String) As DataTable
		Return EmployeeTable.Instance.CreateDataTable(CType(GetRecords(where), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		Return EmployeeTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy), BaseRecord()), Nothing)
	End Function

	Public Shared Overloads Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		Return EmployeeTable.Instance.CreateDataTable(CType(GetRecords(where, orderBy, pageIndex, pageSize), BaseRecord()), Nothing)
	End Function

	''' <summary>Deletes the records that match the where clause; a blank where deletes nothing.</summary>
	Public Shared Overloads Sub DeleteRecords(ByVal where As String)
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
		EmployeeTable.Instance.DeleteRecordList(New SqlFilter(where))
	End Sub

	''' <summary>Exports the records that match the where clause.</summary>
	Public Shared Function [Export](ByVal where As String) As String
		Dim qualifiedWhere As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			qualifiedWhere = New SqlFilter(where)
		End If
		Return EmployeeTable.Instance.ExportRecordData(qualifiedWhere)
	End Function

#End Region

End Class

End Namespace
