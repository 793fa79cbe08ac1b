' Gives typed access to two tables through a shared base record framework.
' BaseEquipmentMaintenancePlanRecord wraps one row of the maintenance plan table: each getter or
' setter resolves its column through the shared TableUtils instance and hands the value to the
' inherited GetValue, SetValue or SetString. BaseEmployeeListView builds its table definition from
' an XML string, wires up an EmployeeListSqlView adapter, and then exposes 28 columns by fixed
' position in that definition. Its shared query helpers turn a WHERE text into an SqlFilter, or
' into no filter when the text is blank, and delegate to the EmployeeListView.Instance singleton.
' Serializing that singleton is redirected so that deserializing yields the existing Instance.
Imports BaseClasses
Imports BaseClasses.Data

Imports GalveTor.Data

Namespace Business

''' <summary>
''' Row object for the maintenance plan table. It stores no field values itself; every accessor
''' reads or writes through the base record, using column objects taken from TableUtils.
''' </summary>
Public Class BaseEquipmentMaintenancePlanRecord
	Inherits PrimaryKeyRecord

	''' <summary>
	''' One shared table instance serves every record. Both constructors pass it to the base class,
	''' and every accessor below looks up its column object on it.
	''' </summary>
	Public Shared ReadOnly TableUtils As EquipmentMaintenancePlanTable = EquipmentMaintenancePlanTable.Instance

#Region "Convenience methods to get/set values of fields"


	''' <summary>
	''' Returns the raw ColumnValue without conversion, so a caller can inspect it before choosing a
	''' type. The FieldValue variants convert immediately.
	''' </summary>
	Public Function GetEquipmentCodeValue() As ColumnValue
	
		return MyBase.GetValue(TableUtils.EquipmentCodeColumn)
	
	End Function

	Public Function GetEquipmentCodeFieldValue() As String
	
		' Converts the stored value to text with ToString. How an empty database value renders
		' depends on ColumnValue.ToString.
		Return MyBase.GetValue(TableUtils.EquipmentCodeColumn).ToString()
	
	End Function

	''' <summary>
	''' Stores an already-built ColumnValue as given. The string overload below wraps plain text in
	''' a new ColumnValue first.
	''' </summary>
	Public Overloads Sub SetEquipmentCodeFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.EquipmentCodeColumn)
	
	End Sub

	Public Overloads Sub SetEquipmentCodeFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.EquipmentCodeColumn)
	
	End Sub

	Public Function GetPlanCodeValue() As ColumnValue
	
		return MyBase.GetValue(TableUtils.PlanCodeColumn)
	
	End Function

	''' <summary>
	''' Same pattern as the equipment code accessors, applied to the plan code column.
	''' </summary>
	Public Function GetPlanCodeFieldValue() As String
	
		Return MyBase.GetValue(TableUtils.PlanCodeColumn).ToString()
	
	End Function

	Public Overloads Sub SetPlanCodeFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.PlanCodeColumn)
	
	End Sub

	Public Overloads Sub SetPlanCodeFieldValue(ByVal val As String)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.PlanCodeColumn)
	
	End Sub

	Public Function GetPeriodValue() As ColumnValue
	
		return MyBase.GetValue(TableUtils.PeriodColumn)
	
	End Function

	Public Function GetPeriodFieldValue() As Double
	
		Return MyBase.GetValue(TableUtils.PeriodColumn).ToDouble()
	
	End Function

	Public Overloads Sub SetPeriodFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.PeriodColumn)
	
	End Sub

	Public Overloads Sub SetPeriodFieldValue(ByVal val As String)
	
		' Unlike the string setters for the text columns, this one passes the raw text to the
		' inherited SetString rather than wrapping it in a ColumnValue. Turning the text into a
		' number is left to the base class.
		MyBase.SetString(val, TableUtils.PeriodColumn)
	
	End Sub

	''' <summary>
	''' The Double, Decimal and Long overloads all store the value the same way, wrapped in a new
	''' ColumnValue. Callers can pass any of these numeric types without converting first.
	''' </summary>
	Public Overloads Sub SetPeriodFieldValue(ByVal val As Double)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.PeriodColumn)
	
	End Sub

	Public Overloads Sub SetPeriodFieldValue(ByVal val As Decimal)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.PeriodColumn)
	
	End Sub

	Public Overloads Sub SetPeriodFieldValue(ByVal val As Long)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.PeriodColumn)
	
	End Sub

	Public Function GetLastMaintenanceDateValue() As ColumnValue
	
		return MyBase.GetValue(TableUtils.LastMaintenanceDateColumn)
	
	End Function

	''' <summary>
	''' Reads the date through ColumnValue.ToDateTime. The result is a non-nullable DateTime, so an
	''' empty column can only be reported in whatever form that conversion produces.
	''' </summary>
	Public Function GetLastMaintenanceDateFieldValue() As DateTime
	
		Return MyBase.GetValue(TableUtils.LastMaintenanceDateColumn).ToDateTime()
	
	End Function

	Public Overloads Sub SetLastMaintenanceDateFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.LastMaintenanceDateColumn)
	
	End Sub

	Public Overloads Sub SetLastMaintenanceDateFieldValue(ByVal val As String)
	
		' Text dates go through SetString, so parsing the date string is left to the base record,
		' as with the Period string setter.
		MyBase.SetString(val, TableUtils.LastMaintenanceDateColumn)
	
	End Sub

	Public Overloads Sub SetLastMaintenanceDateFieldValue(ByVal val As DateTime)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.LastMaintenanceDateColumn)
	
	End Sub

	Public Function GetNextMaintenanceDateValue() As ColumnValue
	
		return MyBase.GetValue(TableUtils.NextMaintenanceDateColumn)
	
	End Function

	''' <summary>
	''' Same conversion as the last maintenance date getter, applied to the next maintenance date
	''' column.
	''' </summary>
	Public Function GetNextMaintenanceDateFieldValue() As DateTime
	
		Return MyBase.GetValue(TableUtils.NextMaintenanceDateColumn).ToDateTime()
	
	End Function

	Public Overloads Sub SetNextMaintenanceDateFieldValue(ByVal val As ColumnValue)
	
		MyBase.SetValue(val, TableUtils.NextMaintenanceDateColumn)
	
	End Sub

	Public Overloads Sub SetNextMaintenanceDateFieldValue(ByVal val As String)
	
		MyBase.SetString(val, TableUtils.NextMaintenanceDateColumn)
	
	End Sub

	Public Overloads Sub SetNextMaintenanceDateFieldValue(ByVal val As DateTime)
	
		MyBase.SetValue(New ColumnValue(val), TableUtils.NextMaintenanceDateColumn)
	
	End Sub

#End Region

#Region "Convenience methods to get field names"

	''' <summary>
	''' Each property repeats the matching Get/Set FieldValue pair, so the two forms read and write
	''' the same column. Only the typed setter form exists here; the String and ColumnValue
	''' overloads are reachable only through the Set methods.
	''' </summary>
	Public Property EquipmentCode() As String
		Get
		
			Return MyBase.GetValue(TableUtils.EquipmentCodeColumn).ToString()
		
		End Get
		Set(ByVal value As String)			
		
			Dim valAsColVal As New ColumnValue(value)
			MyBase.SetValue(valAsColVal, TableUtils.EquipmentCodeColumn)
			
		End Set
	End Property

	Public Property PlanCode() As String
		Get
		
			Return MyBase.GetValue(TableUtils.PlanCodeColumn).ToString()
		
		End Get
		Set(ByVal value As String)			
		
			Dim valAsColVal As New ColumnValue(value)
			MyBase.SetValue(valAsColVal, TableUtils.PlanCodeColumn)
			
		End Set
	End Property

	''' <summary>
	''' The setter accepts only Double. To assign from text or Decimal, use the SetPeriodFieldValue
	''' overloads.
	''' </summary>
	Public Property Period() As Double
		Get
		
			Return MyBase.GetValue(TableUtils.PeriodColumn).ToDouble()
		
		End Get
		Set(ByVal value As Double)			
		
			Dim valAsColVal As New ColumnValue(value)
			MyBase.SetValue(valAsColVal, TableUtils.PeriodColumn)
			
		End Set
	End Property

	Public Property LastMaintenanceDate() As DateTime
		Get
		
			Return MyBase.GetValue(TableUtils.LastMaintenanceDateColumn).ToDateTime()
		
		End Get
		Set(ByVal value As DateTime)			
		
			Dim valAsColVal As New ColumnValue(value)
			MyBase.SetValue(valAsColVal, TableUtils.LastMaintenanceDateColumn)
			
		End Set
	End Property

	Public Property NextMaintenanceDate() As DateTime
		Get
		
			Return MyBase.GetValue(TableUtils.NextMaintenanceDateColumn).ToDateTime()
		
		End Get
		Set(ByVal value As DateTime)			
		
			Dim valAsColVal As New ColumnValue(value)
			MyBase.SetValue(valAsColVal, TableUtils.NextMaintenanceDateColumn)
			
		End Set
	End Property

#End Region

#Region "Misc"

	''' <summary>
	''' Protected, so subclasses create records. The new record is bound to the shared maintenance
	''' plan table.
	''' </summary>
	Protected Sub New() 
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds this record from an existing PrimaryKeyRecord while still binding it to the
	''' maintenance plan table. What the base class copies is up to PrimaryKeyRecord.
	''' </summary>
	Protected Sub New(ByVal [record] As PrimaryKeyRecord)
		MyBase.New([record], TableUtils)
	End Sub

#End Region

End Class

''' <summary>
''' Table object for the employee list view. Its structure comes entirely from the XML definition
''' loaded in Initialize.
''' </summary>
<Serializable()> _
Public Class BaseEmployeeListView
	Inherits KeylessTable

	''' <summary>
	''' VB runs instance field initializers before the rest of the constructor body, so this string
	''' is already set when the constructor calls Initialize.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = EmployeeListDefinition.GetXMLString()

	' this constructor simply initializes the TableDefinition object
    Protected Sub New()
        ' initialize the TableDefinition
		Initialize()
    End Sub 

    ''' <summary>
    ''' Steps run in a fixed order. The definition object is created and named, filled from the XML,
    ''' and then given the connection. Only after that is the adapter created and its metadata
    ''' copied, so the adapter already has the connection name when its metadata is read.
    ''' </summary>
    Protected Overridable Sub Initialize()
        ' Read the definition of this table from the xml definition
        Dim xmlDef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
		' initialize the TableDefinition object from the xml passed in.
		TableDefinition = New TableDefinition()
		' CreateQualifiedName joins the type name and the assembly name into
		' "GalveTor.Business.EmployeeListView, App_Code", an assembly-qualified type name.
		TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeListView")

		' Initialize the rest of the TableDefinition object from the xml def.
		xmlDef.InitializeTableDefinition(TableDefinition)

		' The connection name comes from the XML definition. The same value is handed to the
		' adapter below, so the table and the adapter use one connection.
		ConnectionName = xmlDef.GetConnectionName()
		' Names the record type created for each row, in the same assembly-qualified form as
		' TableClassName.
		RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EmployeeListRecord")
		ApplicationName = "App_Code"

        ' The concrete adapter is created here. The cast on the next line reaches its
        ' ConnectionName property through the DataAdapter reference.
        DataAdapter = New EmployeeListSqlView() 
		
		CType(DataAdapter, EmployeeListSqlView).ConnectionName = ConnectionName

		'Use the SqlAdapter to set the AdapterMetaData 
		TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData 
    End Sub

#Region "Table properties"

	''' <summary>
	''' Every Column property indexes ColumnList by a fixed position, 0 to 27. The XML definition
	''' must list the columns in exactly this order and with these column types; otherwise CType
	''' throws InvalidCastException, or the property silently returns a different column of the same
	''' type.
	''' </summary>
	Public ReadOnly Property EmployeeNoColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(0), StringColumn)
		End Get
	End Property

	''' <summary>
	''' The shared Name properties always read from EmployeeListView.Instance, not from the object
	''' they might be called on. They return the UniqueName of the column at the same index as the
	''' matching Column property.
	''' </summary>
	Public Shared ReadOnly Property EmployeeNoName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(0).UniqueName
		End Get
	End Property

	Public ReadOnly Property FullNameColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(1), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property FullNameName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(1).UniqueName
		End Get
	End Property

	Public ReadOnly Property HireStartDateColumn() As DateColumn
		Get
			Return CType(TableDefinition.ColumnList(2), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property HireStartDateName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(2).UniqueName
		End Get
	End Property

	Public ReadOnly Property HireEndDateColumn() As DateColumn
		Get
			Return CType(TableDefinition.ColumnList(3), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property HireEndDateName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(3).UniqueName
		End Get
	End Property

	''' <summary>
	''' Position 4 must be an ImageColumn in the definition, unlike the string columns around it.
	''' </summary>
	Public ReadOnly Property PictureColumn() As ImageColumn
		Get
			Return CType(TableDefinition.ColumnList(4), ImageColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PictureName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(4).UniqueName
		End Get
	End Property

	Public ReadOnly Property SocialSecurityNoColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(5), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property SocialSecurityNoName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(5).UniqueName
		End Get
	End Property

	Public ReadOnly Property DriverLicenseNoColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(6), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property DriverLicenseNoName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(6).UniqueName
		End Get
	End Property

	Public ReadOnly Property HealthCareNoColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(7), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property HealthCareNoName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(7).UniqueName
		End Get
	End Property

	Public ReadOnly Property PositionNameColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(8), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PositionNameName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(8).UniqueName
		End Get
	End Property

	Public ReadOnly Property DepartmentNameColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(9), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property DepartmentNameName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(9).UniqueName
		End Get
	End Property

	Public ReadOnly Property WageTypeColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(10), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property WageTypeName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(10).UniqueName
		End Get
	End Property

	''' <summary>
	''' Notes is read as a ClobColumn, so position 11 must hold that type.
	''' </summary>
	Public ReadOnly Property NotesColumn() As ClobColumn
		Get
			Return CType(TableDefinition.ColumnList(11), ClobColumn)
		End Get
	End Property

	Public Shared ReadOnly Property NotesName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(11).UniqueName
		End Get
	End Property

	Public ReadOnly Property MaritalStatusColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(12), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property MaritalStatusName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(12).UniqueName
		End Get
	End Property

	Public ReadOnly Property GenderColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(13), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property GenderName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(13).UniqueName
		End Get
	End Property

	Public ReadOnly Property BloodTypeColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(14), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property BloodTypeName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(14).UniqueName
		End Get
	End Property

	Public ReadOnly Property BirthDateColumn() As DateColumn
		Get
			Return CType(TableDefinition.ColumnList(15), DateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property BirthDateName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(15).UniqueName
		End Get
	End Property

	Public ReadOnly Property StreetColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(16), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property StreetName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(16).UniqueName
		End Get
	End Property

	Public ReadOnly Property ApartmentColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(17), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ApartmentName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(17).UniqueName
		End Get
	End Property

	Public ReadOnly Property CityColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(18), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CityName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(18).UniqueName
		End Get
	End Property

	''' <summary>
	''' State and zip use the specialised UsaStateColumn and UsaZipCodeColumn types, at positions 19
	''' and 20.
	''' </summary>
	Public ReadOnly Property StateColumn() As UsaStateColumn
		Get
			Return CType(TableDefinition.ColumnList(19), UsaStateColumn)
		End Get
	End Property

	Public Shared ReadOnly Property StateName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(19).UniqueName
		End Get
	End Property

	Public ReadOnly Property ZipColumn() As UsaZipCodeColumn
		Get
			Return CType(TableDefinition.ColumnList(20), UsaZipCodeColumn)
		End Get
	End Property

	Public Shared ReadOnly Property ZipName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(20).UniqueName
		End Get
	End Property

	Public ReadOnly Property OfficePhoneColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(21), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property OfficePhoneName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(21).UniqueName
		End Get
	End Property

	Public ReadOnly Property PhoneExtColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(22), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property PhoneExtName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(22).UniqueName
		End Get
	End Property

	Public ReadOnly Property HomePhoneColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(23), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property HomePhoneName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(23).UniqueName
		End Get
	End Property

	Public ReadOnly Property CellPhoneColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(24), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property CellPhoneName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(24).UniqueName
		End Get
	End Property

	''' <summary>
	''' Position 25 must be an EmailColumn.
	''' </summary>
	Public ReadOnly Property EMailColumn() As EmailColumn
		Get
			Return CType(TableDefinition.ColumnList(25), EmailColumn)
		End Get
	End Property

	Public Shared ReadOnly Property EMailName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(25).UniqueName
		End Get
	End Property

	Public ReadOnly Property EmergencyContactNameColumn() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(26), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property EmergencyContactNameName() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(26).UniqueName
		End Get
	End Property

	''' <summary>
	''' Index 27 is the last column accessor, so the definition is expected to provide at least 28
	''' columns.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1Column() As StringColumn
		Get
			Return CType(TableDefinition.ColumnList(27), StringColumn)
		End Get
	End Property

	Public Shared ReadOnly Property EmergencyPhone1Name() As String
		Get
		Return EmployeeListView.Instance.TableDefinition.ColumnList(27).UniqueName
		End Get
	End Property

#End Region

#Region "Object Methods"

	''' <summary>
	''' Gets an array of EmployeeListRecord records that satisfies the <paramref name="where"/> condition.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
	''' <returns>An array of EmployeeListRecord objects.</returns>
	Public Shared Function GetRecords(ByVal [where] As String) As EmployeeListRecord()
		' Uses the first page and the largest batch size from BaseTable, so the result is capped
		' at MAX_BATCH_SIZE rows and is not truly unbounded.
		return EmployeeListView.GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function
	
	''' <summary>
	''' Gets an array of EmployeeListRecord records that satisfies the <paramref name="where"/> condition.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
	''' <param name="orderBy">The sort order of the returned records.</param> 
	''' <returns>An array of EmployeeListRecord objects.</returns>
	Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeeListRecord()
		return EmployeeListView.GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function
    
    ''' <summary>
    ''' Gets an array of EmployeeListRecord records that satisfies the <paramref name="where"/> condition.
    ''' </summary>
    ''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
    ''' <param name="orderBy">The sort order of the returned records.</param> 
    ''' <param name="pageIndex">The index of the page to be returned.</param> 
    ''' <param name="pageSize">The expected page size.</param> 
    ''' <returns>An array of EmployeeListRecord objects.</returns>
    Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, _
            ByVal pageIndex As Integer, ByVal pageSize As Integer) As EmployeeListRecord()
		
    	Dim SearchClause As SqlFilter
		
		' A null or whitespace-only condition becomes no filter at all, so every row matches. For
		' example, "  " trims to "", which leaves SearchClause as Nothing.
		If [where] Is Nothing OrElse [where].Trim() = "" Then
			SearchClause = Nothing
		Else
			SearchClause = New SqlFilter([where])
		End If
		
		
		' The page index and size are passed through unchanged, so paging and its limits are
		' applied by GetRecordList.
		Dim arr As ArrayList = EmployeeListView.Instance.GetRecordList(SearchClause, orderBy, pageIndex, pageSize)
		' GetRecordList returns an untyped ArrayList. ToArray with the record type builds a typed
		' array that can then be cast to EmployeeListRecord().
		Return CType(arr.ToArray(Type.GetType("GalveTor.Business.EmployeeListRecord")),EmployeeListRecord())
		
	End Function
    
	''' <summary>
	''' Gets the number of records that satisfy the <paramref name="where"/> condition.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
	''' <returns>Returns an integer indicating the number of records.</returns>
	Public Overloads Shared Function GetRecordCount(ByVal [where] As String) As Long 
		Dim SearchClause As SqlFilter

		If [where] Is Nothing OrElse [where].Trim() = "" Then
			SearchClause = Nothing
		Else
			SearchClause = New SqlFilter([where])
		End If

		
		' The count applies only the filter, with Nothing passed for the second argument, so it is
		' the total number of matching rows and ignores page size. With a blank condition it
		' counts every row.
		return EmployeeListView.Instance.GetRecordListCount(SearchClause, Nothing)  
		
	End Function
    
	''' <summary>
	''' Gets the first record that satisfies the <paramref name="where"/> condition.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
	''' <returns>An EmployeeListRecord, or null if no objects satisfy the SQL <paramref name="where"/> condition.</returns>
	Public Overloads Shared Function GetRecord(ByVal [where] As String) As EmployeeListRecord
        ' Passing no sort order means "first" is whatever row the adapter returns first.
        Dim orderBy As SqlBuilderSortOrder = Nothing
       
		return GetRecord([where], orderBy)
    End Function
     
	''' <summary>
	''' Gets the first record that satisfies the <paramref name="where"/> condition.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
	''' <param name="orderBy">The sort order of the records.</param> 
	''' <returns>Returns an EmployeeListRecord, but null if no objects satisfy the <paramref name="where"/> condition.</returns>
    Public Overloads Shared Function GetRecord(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As EmployeeListRecord
		
		Dim SearchClause As SqlFilter
		
		If [where] Is Nothing OrElse [where].Trim() = "" Then
			SearchClause = Nothing
		Else
			SearchClause = New SqlFilter([where])
		End If
		
		' Requests only the first page at MIN_BATCH_SIZE, so at most a minimal batch is loaded to
		' pick one record.
		Dim arr As ArrayList = EmployeeListView.Instance.GetRecordList(SearchClause, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
		
		' No match returns Nothing rather than throwing, so callers must check for Nothing.
		If arr.Count > 0 Then
			Return CType(arr(0), EmployeeListRecord)
		Else
			Return Nothing
		End If
		 	
	End Function

	''' <summary>
	''' Goes through GetRecords, so the DataTable inherits the same MAX_BATCH_SIZE cap and the same
	''' treatment of blank conditions.
	''' </summary>
	Public Shared Function GetDataTable(ByVal [where] As String) As DataTable
		dim recs() As EmployeeListRecord = EmployeeListView.GetRecords([where])
		return EmployeeListView.Instance.CreateDataTable(recs, Nothing)
	End Function
	
	Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
		dim recs() As EmployeeListRecord = EmployeeListView.GetRecords([where], orderBy)
		return EmployeeListView.Instance.CreateDataTable(recs, Nothing)
	End Function
	
	''' <summary>
	''' Paged form. The page is fetched first, and only those rows are turned into the DataTable.
	''' </summary>
	Public Shared Function GetDataTable(ByVal [where] As String _
		, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer _
		, ByVal pageSize As Integer) As DataTable
		
		dim recs() As EmployeeListRecord = EmployeeListView.GetRecords([where] _
			, orderBy, pageIndex, pageSize)
		return EmployeeListView.Instance.CreateDataTable(recs, Nothing)
	End Function
	
    ''' <summary>
    ''' Deletes the record that satisfies the <paramref name="where"/> condition.
    ''' </summary>
    ''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
    Public Shared Sub DeleteRecords(ByVal [where] As String)
    	' Unlike the query methods, a blank condition here exits without doing anything, so a null
    	' or empty string deletes nothing instead of running with no filter.
    	If [where] Is Nothing OrElse [where].Trim() = "" Then
			   Return
		End If
		
		Dim SearchClause As New SqlFilter([where])

		EmployeeListView.Instance.DeleteRecordList(SearchClause)
		Return
	    End Sub
    
	''' <summary>
	''' Gets a well-formed XML string containing records from this table that satisfy the <paramref name="where"/> condition.
	''' </summary>
	''' <param name="where">A valid SQL WHERE clause. The clause should not contain the keyword WHERE.</param>
	''' <returns>A well-formed XML string containing records from this table that satisfy the <paramref name="where"/> condition.</returns>
	Public Shared Function Export(ByVal [where] As String) as String

		' A blank condition exports every row. Otherwise only the rows that match the filter are
		' written into the XML string.
		Dim SearchClause As SqlFilter = Nothing		
		
		If [where] Is Nothing OrElse [where].Trim() = "" Then
			SearchClause = Nothing
		Else
			SearchClause = New SqlFilter([where])
		End If
	    	
		return EmployeeListView.Instance.ExportRecordData(SearchClause)

	End Function


#End Region

End Class

#Region "EmployeeListView Class"

''' <summary>
''' Provides convenient strongly typed access to fields of records in the EmployeeListView table.
''' </summary>
<Serializable()> _
Public Class EmployeeListView

	Inherits BaseEmployeeListView
	Implements System.Runtime.Serialization.ISerializable, ISingleton

    ''' <summary>
    ''' During serialization, the helper type is recorded in place of this object, and no table
    ''' state is written. Deserializing therefore produces the helper, which then resolves to the
    ''' singleton.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        info.SetType(GetType(EmployeeListView_SerializationHelper))
	End Sub
    
	''' <summary>
	''' Private, so the only instance is the one created for the Instance field below.
	''' </summary>
	Private Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Created once when the class is first used. Its construction runs Initialize, so the
	''' definition, connection and adapter are ready before any shared helper uses Instance.
	''' </summary>
	Public Shared ReadOnly Instance As EmployeeListView = New EmployeeListView()

    <Serializable()> Private Class EmployeeListView_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference
	    ''' <summary>
	    ''' Returns the existing Instance, so every deserialized reference points to the one live
	    ''' table object and no second copy is created.
	    ''' </summary>
	    Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
	        Return EmployeeListView.Instance
	    End Function
	End Class

End Class

#End Region

End Namespace
