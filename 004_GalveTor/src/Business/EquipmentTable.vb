Option Strict Off
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.Serialization
Imports System.Reflection
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business
	#Region "BaseEquipmentTable Base Class"
	''' <summary>
	''' The generated superclass for the <see cref="EquipmentTable"></see> class.
	''' </summary>
	''' <remarks>
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the methods of the <see cref="EquipmentTable"></see> class.
	''' </remarks>
	''' <seealso cref="EquipmentTable"></seealso>
	
	<Serializable()> _
	Public Class BaseEquipmentTable
		Inherits BaseClasses.Data.PrimaryKeyTable
		
		''' <summary>
		''' Field initializers run before the constructor body, so this XML is already loaded when
		''' New calls Initialize.
		''' </summary>
		Private ReadOnly TableDefinitionString As String = EquipmentDefinition.GetXMLString()
		
		Protected Sub New() 
			' Initialize is Overridable and runs from this constructor. An override therefore runs
			' before the derived class's own field initializers and must not depend on them.
			Me.Initialize()
		End Sub
		
		''' <summary>
		''' The order of steps matters. ConnectionName must be read from the definition before it is
		''' handed to the adapter. The adapter must exist before its metadata is attached to the
		''' table definition.
		''' </summary>
		Protected Overridable Sub Initialize()
			Dim def As BaseClasses.Data.XmlTableDefinition = New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
			Me.TableDefinition = New BaseClasses.Data.TableDefinition()
			' The table class is later found by this qualified name, here
			' "GalveTor.Business.EquipmentTable, App_Code". Renaming the class, its namespace or
			' the assembly without updating this string breaks that lookup.
			Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EquipmentTable")
			' Fills the column list from the XML, and the fixed indexes used by the column
			' properties below depend on the order produced here.
			def.InitializeTableDefinition(Me.TableDefinition)
			Me.ConnectionName = def.GetConnectionName()
	
			' Same naming rule as TableClassName: this string has to match the full name and
			' assembly of EquipmentRecord.
			Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "GalveTor.Business.EquipmentRecord")
			Me.ApplicationName = "App_Code"
	
			Me.DataAdapter = New GalveTor.Data.EquipmentSqlTable()
			' CType throws InvalidCastException unless the adapter is a
			' MicrosoftDynamicSQLAdapter.
			CType(Me.DataAdapter, BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
			Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
		End Sub
	

		#Region "Convenience methods to get/set values of fields"
		''' <summary>
		''' Return the StringColumn object that corresponds to the EquipmentCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.EquipmentCode"/>
		Public ReadOnly Property EquipmentCodeColumn() As StringColumn
			Get
				' Columns are read by position, so indexes 0 to 22 must follow the column order of
				' the XML definition. The cast throws InvalidCastException if the column at an
				' index is of another type. Each Shared name property uses the same index as its
				' column property.
				Return (CType(Me.TableDefinition.ColumnList(0), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the EquipmentCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.EquipmentCode"/>
		Public Shared ReadOnly Property EquipmentCodeName() As String
			Get
				' Being Shared, this reads through EquipmentTable.Instance. The first use of any
				' of these name properties builds the singleton and its table definition.
				Return EquipmentTable.Instance.TableDefinition.ColumnList(0).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the Description field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Description"/>
		Public ReadOnly Property DescriptionColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(1), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the Description field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Description"/>
		Public Shared ReadOnly Property DescriptionName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(1).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the EquipmentTypeCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.EquipmentTypeCode"/>
		Public ReadOnly Property EquipmentTypeCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(2), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the EquipmentTypeCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.EquipmentTypeCode"/>
		Public Shared ReadOnly Property EquipmentTypeCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(2).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the ResourceGroupCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ResourceGroupCode"/>
		Public ReadOnly Property ResourceGroupCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(3), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the ResourceGroupCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ResourceGroupCode"/>
		Public Shared ReadOnly Property ResourceGroupCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(3).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the GroupCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.GroupCode"/>
		Public ReadOnly Property GroupCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(4), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the GroupCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.GroupCode"/>
		Public Shared ReadOnly Property GroupCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(4).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the Status field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Status"/>
		Public ReadOnly Property StatusColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(5), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the Status field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Status"/>
		Public Shared ReadOnly Property StatusName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(5).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the CustomerCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.CustomerCode"/>
		Public ReadOnly Property CustomerCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(6), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the CustomerCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.CustomerCode"/>
		Public Shared ReadOnly Property CustomerCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(6).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the ManufaturerCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ManufaturerCode"/>
		Public ReadOnly Property ManufaturerCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(7), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the ManufaturerCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ManufaturerCode"/>
		Public Shared ReadOnly Property ManufaturerCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(7).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the DepartmentCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.DepartmentCode"/>
		Public ReadOnly Property DepartmentCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(8), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the DepartmentCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.DepartmentCode"/>
		Public Shared ReadOnly Property DepartmentCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(8).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the LocationCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.LocationCode"/>
		Public ReadOnly Property LocationCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(9), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the LocationCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.LocationCode"/>
		Public Shared ReadOnly Property LocationCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(9).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the WorkCenterCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WorkCenterCode"/>
		Public ReadOnly Property WorkCenterCodeColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(10), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the WorkCenterCode field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WorkCenterCode"/>
		Public Shared ReadOnly Property WorkCenterCodeName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(10).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the DateColumn object that corresponds to the WarrantyStartDate field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyStartDate"/>
		Public ReadOnly Property WarrantyStartDateColumn() As DateColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(11), DateColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the WarrantyStartDate field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyStartDate"/>
		Public Shared ReadOnly Property WarrantyStartDateName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(11).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the DateColumn object that corresponds to the WarrantyEndDate field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyEndDate"/>
		Public ReadOnly Property WarrantyEndDateColumn() As DateColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(12), DateColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the WarrantyEndDate field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyEndDate"/>
		Public Shared ReadOnly Property WarrantyEndDateName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(12).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the NumberColumn object that corresponds to the WarrantyCost field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyCost"/>
		Public ReadOnly Property WarrantyCostColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(13), NumberColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the WarrantyCost field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyCost"/>
		Public Shared ReadOnly Property WarrantyCostName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(13).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the ClobColumn object that corresponds to the WarrantyCoverage field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyCoverage"/>
		Public ReadOnly Property WarrantyCoverageColumn() As ClobColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(14), ClobColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the WarrantyCoverage field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.WarrantyCoverage"/>
		Public Shared ReadOnly Property WarrantyCoverageName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(14).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the Model field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Model"/>
		Public ReadOnly Property ModelColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(15), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the Model field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Model"/>
		Public Shared ReadOnly Property ModelName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(15).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the NumberColumn object that corresponds to the ModelYear field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ModelYear"/>
		Public ReadOnly Property ModelYearColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(16), NumberColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the ModelYear field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ModelYear"/>
		Public Shared ReadOnly Property ModelYearName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(16).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the SerialNo field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.SerialNo"/>
		Public ReadOnly Property SerialNoColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(17), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the SerialNo field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.SerialNo"/>
		Public Shared ReadOnly Property SerialNoName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(17).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the DateColumn object that corresponds to the PurchaseDate field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.PurchaseDate"/>
		Public ReadOnly Property PurchaseDateColumn() As DateColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(18), DateColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the PurchaseDate field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.PurchaseDate"/>
		Public Shared ReadOnly Property PurchaseDateName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(18).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the NumberColumn object that corresponds to the PurchaseAmount field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.PurchaseAmount"/>
		Public ReadOnly Property PurchaseAmountColumn() As NumberColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(19), NumberColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the PurchaseAmount field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.PurchaseAmount"/>
		Public Shared ReadOnly Property PurchaseAmountName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(19).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the StringColumn object that corresponds to the Vendor field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Vendor"/>
		Public ReadOnly Property VendorColumn() As StringColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(20), StringColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the Vendor field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.Vendor"/>
		Public Shared ReadOnly Property VendorName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(20).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the ClobColumn object that corresponds to the ModelNotes field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ModelNotes"/>
		Public ReadOnly Property ModelNotesColumn() As ClobColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(21), ClobColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the ModelNotes field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.ModelNotes"/>
		Public Shared ReadOnly Property ModelNotesName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(21).UniqueName
			End Get
		End Property

		''' <summary>
		''' Return the ClobColumn object that corresponds to the GeneralNotes field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.GeneralNotes"/>
		Public ReadOnly Property GeneralNotesColumn() As ClobColumn
			Get
				Return (CType(Me.TableDefinition.ColumnList(22), ClobColumn))
			End Get
		End Property
		
		''' <summary>
		''' Return the unique name that identifies the GeneralNotes field.
		''' </summary>
		''' <remarks></remarks>
		''' <seealso cref="EquipmentRecord.GeneralNotes"/>
		Public Shared ReadOnly Property GeneralNotesName() As String
			Get
				Return EquipmentTable.Instance.TableDefinition.ColumnList(22).UniqueName
			End Get
		End Property

		#End Region
	
		#Region "Convenience methods to create a record"
		''' <summary>
		''' Create a EquipmentRecord record and initialize it with default values.
		''' </summary>
		''' <remarks></remarks>
		''' <returns>EquipmentRecord</returns>	
		Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As EquipmentRecord
			' If no record comes back, Nothing passes through the cast unchanged. A record of
			' another class makes the cast throw InvalidCastException.
			return CType(Me.GetRecordData(id, bMutable), EquipmentRecord)			
		End Function 

		''' <summary>
		''' Create a EquipmentRecord record and initialize it with default values.
		''' </summary>
		''' <remarks></remarks>
		''' <returns>EquipmentRecord</returns>	
		Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As EquipmentRecord
			' Same cast rule as the string overload: Nothing passes through, a record of another
			' class throws.
			return CType(Me.GetRecordData(id, bMutable), EquipmentRecord)			
		End Function 

		''' <summary>
		''' Create a EquipmentRecord record and initialize it with passed values.
		''' </summary>
		''' <remarks></remarks>
		''' <returns>The ID of the newly created EquipmentRecord record.</returns>	
		Public Function [NewRecord]( _
ByVal EquipmentCodeValue As String, _ 
ByVal DescriptionValue As String, _ 
ByVal EquipmentTypeCodeValue As String, _ 
ByVal ResourceGroupCodeValue As String, _ 
ByVal GroupCodeValue As String, _ 
ByVal StatusValue As String, _ 
ByVal CustomerCodeValue As String, _ 
ByVal ManufaturerCodeValue As String, _ 
ByVal DepartmentCodeValue As String, _ 
ByVal LocationCodeValue As String, _ 
ByVal WorkCenterCodeValue As String, _ 
ByVal WarrantyStartDateValue As String, _ 
ByVal WarrantyEndDateValue As String, _ 
ByVal WarrantyCostValue As String, _ 
ByVal WarrantyCoverageValue As String, _ 
ByVal ModelValue As String, _ 
ByVal ModelYearValue As String, _ 
ByVal SerialNoValue As String, _ 
ByVal PurchaseDateValue As String, _ 
ByVal PurchaseAmountValue As String, _ 
ByVal VendorValue As String, _ 
ByVal ModelNotesValue As String, _ 
ByVal GeneralNotesValue As String _ 
) As KeyValue
			' Every value arrives as a string, including the dates, numbers and note fields, so
			' callers pass dates and amounts as text too.
			Dim rec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
	
			' A new column needs a parameter above and a line here, otherwise NewRecord never sets
			' it.
			rec.SetString(EquipmentCodeValue, EquipmentCodeColumn)
			rec.SetString(DescriptionValue, DescriptionColumn)
			rec.SetString(EquipmentTypeCodeValue, EquipmentTypeCodeColumn)
			rec.SetString(ResourceGroupCodeValue, ResourceGroupCodeColumn)
			rec.SetString(GroupCodeValue, GroupCodeColumn)
			rec.SetString(StatusValue, StatusColumn)
			rec.SetString(CustomerCodeValue, CustomerCodeColumn)
			rec.SetString(ManufaturerCodeValue, ManufaturerCodeColumn)
			rec.SetString(DepartmentCodeValue, DepartmentCodeColumn)
			rec.SetString(LocationCodeValue, LocationCodeColumn)
			rec.SetString(WorkCenterCodeValue, WorkCenterCodeColumn)
			rec.SetString(WarrantyStartDateValue, WarrantyStartDateColumn)
			rec.SetString(WarrantyEndDateValue, WarrantyEndDateColumn)
			rec.SetString(WarrantyCostValue, WarrantyCostColumn)
			rec.SetString(WarrantyCoverageValue, WarrantyCoverageColumn)
			rec.SetString(ModelValue, ModelColumn)
			rec.SetString(ModelYearValue, ModelYearColumn)
			rec.SetString(SerialNoValue, SerialNoColumn)
			rec.SetString(PurchaseDateValue, PurchaseDateColumn)
			rec.SetString(PurchaseAmountValue, PurchaseAmountColumn)
			rec.SetString(VendorValue, VendorColumn)
			rec.SetString(ModelNotesValue, ModelNotesColumn)
			rec.SetString(GeneralNotesValue, GeneralNotesColumn)

			rec.Create()
			' The key returned is read from the record after Create has run.
			Return rec.GetID()
		End Function
		#End Region

		#Region "Convenience methods to get records"
		''' <summary>
		''' Get an array of EquipmentRecord records.
		''' </summary>
		''' <returns>Returns an array of EquipmentRecord records</returns>
		''' <remarks></remarks>
		Public Shared Function GetRecords(Byval [where] As String) As EquipmentRecord()
			' With no page arguments this reads the first page at the largest batch size. At most
			' MAX_BATCH_SIZE records come back even when more match.
			return GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function

		''' <summary>
		''' Get an array of EquipmentRecord records.
		''' </summary>
		''' <returns>Returns an array of EquipmentRecord records</returns>
		''' <remarks></remarks>
		Public Shared Function GetRecords(Byval [where] As String, ByVal orderBy As SqlBuilderSortOrder) As EquipmentRecord()
			return GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
		End Function

		''' <summary>
		''' Get an array of EquipmentRecord records.
		''' </summary>
		''' <returns>Returns an array of EquipmentRecord records</returns>
		''' <remarks></remarks>
		Public Shared Function GetRecords(Byval [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As EquipmentRecord()
			Dim filter As SqlFilter = Nothing 
			' A null, empty or whitespace-only where leaves the filter as Nothing, which selects
			' all records rather than none.
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				filter = New SqlFilter([where])
			end if
			
			Dim recList As ArrayList = EquipmentTable.Instance.GetRecordList(filter, orderBy, pageIndex, pageSize)
			' Type.GetType with a name lacking an assembly searches only the calling assembly and
			' mscorlib. If EquipmentRecord moved elsewhere it would return Nothing and ToArray
			' would throw ArgumentNullException. ToArray also throws InvalidCastException if any
			' element is not an EquipmentRecord.
			Return CType(recList.ToArray(Type.GetType("GalveTor.Business.EquipmentRecord")), EquipmentRecord())
		End Function

		''' <summary>
		''' Get the count of EquipmentRecord records within the rangeGet an array of EquipmentRecord records.
		''' </summary>
		''' <returns>Returns an int</returns>
		''' <remarks></remarks>
		Public Shared Function GetRecordCount(Byval [where] As String) As Long
			' Same blank-where rule as GetRecords: with no filter every record is counted.
			Dim filter As SqlFilter = Nothing 
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				filter = New SqlFilter([where])
			end if
		
			' No sort order is passed, since ordering does not change a count.
			Return EquipmentTable.Instance.GetRecordListCount(filter, Nothing)
		End Function

		''' <summary>
		''' Return a single record if found, null otherwise.  This method will throw an exception 
		''' if it finds more than one record which meets the query condition.
		''' </summary>
		''' <param name="where"></param>
		''' <returns>EquipmentRecord</returns>
		Public Shared Function GetRecord(Byval [where] As String) As EquipmentRecord
			' Nothing here means no explicit sort order, so with several matches the first one is
			' whatever the database returns first.
			Dim orderBy As SqlBuilderSortOrder = CType(Nothing, SqlBuilderSortOrder)
			Return GetRecord([where], orderBy)
		End Function

		''' <summary>
		''' Return a single record if found, null otherwise.  This method will throw an exception 
		''' if it finds more than one record which meets the query condition.
		''' </summary>
		''' <param name="where"></param>
		''' <param name="orderBy">The sort order</param>
		''' <returns>EquipmentRecord</returns>
		Public Shared Function GetRecord(Byval [where] As String, ByVal orderBy As SqlBuilderSortOrder) As EquipmentRecord
			Dim filter As SqlFilter = Nothing 
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				filter = New SqlFilter([where])
			end if
		
			' Reads only the first page of MIN_BATCH_SIZE records and returns its first entry.
			' This method itself does not look for or count further matches.
			Dim recList As ArrayList = EquipmentTable.Instance.GetRecordList(filter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
			
			
			Dim firstRec As EquipmentRecord = Nothing
			' No match gives an empty list and a Nothing result, not an exception.
			If recList.Count > 0 Then
				firstRec = CType(recList(0), EquipmentRecord)
			End If
	
			Return firstRec
		End Function

		''' <summary>
		''' Get an array of EquipmentRecord records.
		''' </summary>
		''' <returns>Returns an array of EquipmentRecord records</returns>
		''' <remarks></remarks>
		Public Shared Function GetDataTable(Byval [where] As String) As DataTable
			' Goes through GetRecords, so the table holds at most MAX_BATCH_SIZE rows and a blank
			' where includes all records.
			Return EquipmentTable.Instance.CreateDataTable(GetRecords([where]), Nothing)
		End Function

		''' <summary>
		''' Get an array of EquipmentRecord records.
		''' </summary>
		''' <returns>Returns an array of EquipmentRecord records</returns>
		''' <remarks></remarks>
		Public Shared Function GetDataTable(Byval [where] As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
			' Same limits as the overload above: at most MAX_BATCH_SIZE rows, and a blank where
			' takes all records.
			Return EquipmentTable.Instance.CreateDataTable(GetRecords([where], orderBy), Nothing)
		End Function

		''' <summary>
		''' Get an array of EquipmentRecord records.
		''' </summary>
		''' <returns>Returns an array of EquipmentRecord records</returns>
		''' <remarks></remarks>
		Public Shared Function GetDataTable(Byval [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
			' Paging is passed straight to GetRecords, so pageSize bounds the number of rows in
			' the returned table.
			Return EquipmentTable.Instance.CreateDataTable(GetRecords([where], orderBy, pageIndex, pageSize), Nothing)
		End Function


		#End Region

		#Region "Convenience methods to delete a list of records"
		''' <summary>
		''' Delete a list of EquipmentRecord records.
		''' </summary>
		''' <remarks></remarks>
		''' <param name="where">A where expression defining the set of records to be deleted.</param>
		Public Shared Sub DeleteRecords(ByVal [where] As String)
			' Unlike the query methods, a blank or whitespace-only where returns here without
			' deleting anything. An empty string therefore never reaches DeleteRecordList as an
			' unfiltered delete of the whole table.
			If [where] Is Nothing OrElse [where].Trim() = "" Then
				Return
			End If

			EquipmentTable.Instance.DeleteRecordList(New SqlFilter([where]))
		End Sub
		#End Region
		
		#Region "Convenience methods to export data"
		''' <summary>
		''' Export a list of EquipmentRecord records.
		''' </summary>
		''' <remarks></remarks>
		''' <param name="where">A where expression defining the set of records to be exported.</param>
		Public Shared Function Export(ByVal [where] As String) As String
			' A blank where is not guarded as it is in DeleteRecords: it leaves the filter Nothing
			' and exports every record.
			Dim filter As SqlFilter = Nothing 
			If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
				filter = New SqlFilter([where])
			end if
		
			' The export comes back as a single string, so the whole result is held in memory at
			' once.
			Return EquipmentTable.Instance.ExportRecordData(filter)
		End Function
		#End Region

	End Class
	#End Region


	''' <summary>
	''' The object model for the database table Equipment.
	''' </summary>
	''' <remarks>
	''' Use this class to create new database records, query for existing records, update records
	''' and delete records from the database.  Records obtained from this table are customized by
	''' the <see cref="EquipmentRecord"></see> class.
	''' </remarks>
	''' <seealso cref="EquipmentRecord"></seealso>
	
	<Serializable()> _
	Public Class EquipmentTable
		Inherits BaseEquipmentTable
		Implements ISerializable, ISingleton

		''' <summary>
		''' Private so that Instance is the only EquipmentTable; all setup happens in the base
		''' constructor.
		''' </summary>
		Private Sub New()
		End Sub 

		''' <summary>
		''' Created by the shared field initializer, which the runtime runs once per application
		''' domain on first use of EquipmentTable. Concurrent first requests therefore share one
		''' instance.
		''' </summary>
		Public Shared ReadOnly Instance As EquipmentTable = New EquipmentTable()
		
		'Serialization helper so we serialize only current state
		<Serializable()> Private class EquipmentTable_SerializationHelper
			Implements IObjectReference
	
			''' <summary>
			''' On deserialization the formatter replaces this helper with the live Instance. No
			''' second table is built and no stored state is restored.
			''' </summary>
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
				Return EquipmentTable.Instance
			End Function
		End Class
		
		Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
			' SetType makes the stream record only the helper type and no fields. For that reason
			' EquipmentTable needs no deserialization constructor.
			info.SetType(GetType(EquipmentTable_SerializationHelper))
		End Sub
		
	
	End Class 
	
End Namespace
