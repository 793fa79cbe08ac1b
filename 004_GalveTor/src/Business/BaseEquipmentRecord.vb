Option Strict Off
Option Explicit On
Namespace Business

''' <summary>
''' The constructors are Protected, so only derived classes can create instances. Every instance is
''' tied to the single EquipmentTable held in TableUtils, which supplies each column object the
''' accessors below use.
''' </summary>
Public Class BaseEquipmentRecord
	Inherits BaseClasses.Data.PrimaryKeyRecord


	''' <summary>
	''' This is initialized once, when the class is first used, and shared by every instance. Each
	''' accessor reads its column definition from here, so a new accessor must take its column from
	''' TableUtils to refer to the same table the constructors pass to the base record.
	''' </summary>
	Public Shared ReadOnly TableUtils As EquipmentTable = EquipmentTable.Instance


#Region "Constructors"

	''' <summary>
	''' Builds a record bound to the equipment table. Passing TableUtils to the base constructor is
	''' what ties the record to the table whose columns the accessors name.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub


	''' <summary>
	''' Builds this record from an existing PrimaryKeyRecord and again supplies the equipment table,
	''' so the record is bound to these columns. What is taken from the argument is decided by the
	''' base constructor.
	''' </summary>
	Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
		MyBase.New(record, TableUtils)

	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"


	''' <summary>
	''' Each column follows the same pattern, starting here: GetXValue returns the raw ColumnValue,
	''' GetXFieldValue converts it, and the SetXFieldValue overloads write it. GetValue takes only
	''' the column, while SetValue takes the value first and the column second, so keep that order
	''' when adding columns.
	''' </summary>
	Public Function GetEquipmentCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.EquipmentCodeColumn)
	End Function

	''' <summary>
	''' Text columns are read through ColumnValue.ToString.
	''' </summary>
	Public Function GetEquipmentCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.EquipmentCodeColumn).ToString()
	End Function

	''' <summary>
	''' Passes the caller's ColumnValue straight to SetValue without building a new one, unlike the
	''' string overload below.
	''' </summary>
	Public Sub SetEquipmentCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.EquipmentCodeColumn)
	End Sub

	''' <summary>
	''' For text columns, a string is wrapped in a new ColumnValue. The date and numeric columns
	''' further down differ: their string overloads call SetString instead.
	''' </summary>
	Public Sub SetEquipmentCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EquipmentCodeColumn)
	End Sub

	Public Function GetDescriptionValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.DescriptionColumn)
	End Function

	Public Function GetDescriptionFieldValue() As String
		Return MyBase.GetValue(TableUtils.DescriptionColumn).ToString()
	End Function

	Public Sub SetDescriptionFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.DescriptionColumn)
	End Sub

	Public Sub SetDescriptionFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DescriptionColumn)
	End Sub

	Public Function GetEquipmentTypeCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.EquipmentTypeCodeColumn)
	End Function

	Public Function GetEquipmentTypeCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.EquipmentTypeCodeColumn).ToString()
	End Function

	Public Sub SetEquipmentTypeCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.EquipmentTypeCodeColumn)
	End Sub

	Public Sub SetEquipmentTypeCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.EquipmentTypeCodeColumn)
	End Sub

	Public Function GetResourceGroupCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ResourceGroupCodeColumn)
	End Function

	Public Function GetResourceGroupCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.ResourceGroupCodeColumn).ToString()
	End Function

	Public Sub SetResourceGroupCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.ResourceGroupCodeColumn)
	End Sub

	Public Sub SetResourceGroupCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ResourceGroupCodeColumn)
	End Sub

	Public Function GetGroupCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.GroupCodeColumn)
	End Function

	Public Function GetGroupCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.GroupCodeColumn).ToString()
	End Function

	Public Sub SetGroupCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.GroupCodeColumn)
	End Sub

	Public Sub SetGroupCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.GroupCodeColumn)
	End Sub

	''' <summary>
	''' Status is stored and read as plain text, like the code columns. Nothing in this class checks
	''' or interprets its value.
	''' </summary>
	Public Function GetStatusValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.StatusColumn)
	End Function

	Public Function GetStatusFieldValue() As String
		Return MyBase.GetValue(TableUtils.StatusColumn).ToString()
	End Function

	Public Sub SetStatusFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.StatusColumn)
	End Sub

	Public Sub SetStatusFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.StatusColumn)
	End Sub

	Public Function GetCustomerCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.CustomerCodeColumn)
	End Function

	Public Function GetCustomerCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.CustomerCodeColumn).ToString()
	End Function

	Public Sub SetCustomerCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.CustomerCodeColumn)
	End Sub

	Public Sub SetCustomerCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.CustomerCodeColumn)
	End Sub

	Public Function GetManufaturerCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ManufaturerCodeColumn)
	End Function

	Public Function GetManufaturerCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.ManufaturerCodeColumn).ToString()
	End Function

	Public Sub SetManufaturerCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.ManufaturerCodeColumn)
	End Sub

	Public Sub SetManufaturerCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ManufaturerCodeColumn)
	End Sub

	Public Function GetDepartmentCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.DepartmentCodeColumn)
	End Function

	Public Function GetDepartmentCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.DepartmentCodeColumn).ToString()
	End Function

	Public Sub SetDepartmentCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.DepartmentCodeColumn)
	End Sub

	Public Sub SetDepartmentCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.DepartmentCodeColumn)
	End Sub

	Public Function GetLocationCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.LocationCodeColumn)
	End Function

	Public Function GetLocationCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.LocationCodeColumn).ToString()
	End Function

	Public Sub SetLocationCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.LocationCodeColumn)
	End Sub

	Public Sub SetLocationCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.LocationCodeColumn)
	End Sub

	Public Function GetWorkCenterCodeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.WorkCenterCodeColumn)
	End Function

	Public Function GetWorkCenterCodeFieldValue() As String
		Return MyBase.GetValue(TableUtils.WorkCenterCodeColumn).ToString()
	End Function

	Public Sub SetWorkCenterCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.WorkCenterCodeColumn)
	End Sub

	Public Sub SetWorkCenterCodeFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WorkCenterCodeColumn)
	End Sub

	Public Function GetWarrantyStartDateValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.WarrantyStartDateColumn)
	End Function

	''' <summary>
	''' Date columns are read through ToDateTime, so the result is a System.DateTime value type. How
	''' an empty column converts is decided by ColumnValue.ToDateTime.
	''' </summary>
	Public Function GetWarrantyStartDateFieldValue() As System.DateTime
		Return MyBase.GetValue(TableUtils.WarrantyStartDateColumn).ToDateTime()
	End Function

	Public Sub SetWarrantyStartDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.WarrantyStartDateColumn)
	End Sub

	''' <summary>
	''' Unlike the text columns, a string for a date column is not wrapped directly. It is passed to
	''' the inherited SetString together with the target column, and that method turns the text into
	''' the stored value.
	''' </summary>
	Public Sub SetWarrantyStartDateFieldValue(ByVal val As String) 
		SetString(val, TableUtils.WarrantyStartDateColumn)
	End Sub

	''' <summary>
	''' Overload resolution picks this overload for Date arguments, so a Date is wrapped as it is
	''' and never goes through SetString's text handling.
	''' </summary>
	Public Sub SetWarrantyStartDateFieldValue(ByVal val As System.DateTime) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WarrantyStartDateColumn)
	End Sub

	Public Function GetWarrantyEndDateValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.WarrantyEndDateColumn)
	End Function

	Public Function GetWarrantyEndDateFieldValue() As System.DateTime
		Return MyBase.GetValue(TableUtils.WarrantyEndDateColumn).ToDateTime()
	End Function

	Public Sub SetWarrantyEndDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.WarrantyEndDateColumn)
	End Sub

	Public Sub SetWarrantyEndDateFieldValue(ByVal val As String) 
		SetString(val, TableUtils.WarrantyEndDateColumn)
	End Sub

	Public Sub SetWarrantyEndDateFieldValue(ByVal val As System.DateTime) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WarrantyEndDateColumn)
	End Sub

	Public Function GetWarrantyCostValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.WarrantyCostColumn)
	End Function

	Public Function GetWarrantyCostFieldValue() As Double
		Return MyBase.GetValue(TableUtils.WarrantyCostColumn).ToDouble()
	End Function

	Public Sub SetWarrantyCostFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.WarrantyCostColumn)
	End Sub

	''' <summary>
	''' Text for this numeric column goes through SetString, as with the date columns, rather than
	''' being wrapped.
	''' </summary>
	Public Sub SetWarrantyCostFieldValue(ByVal val As String) 
		SetString(val, TableUtils.WarrantyCostColumn)
	End Sub

	''' <summary>
	''' The Double, Decimal and Long overloads each wrap their argument in a new ColumnValue. Visual
	''' Basic picks the most specific widening match. An Integer such as 500 widens to Long, Decimal
	''' and Double; Long widens to both of the others, so the Long overload wins. A literal 12.5 is
	''' a Double and lands here, while 12.5D lands in the Decimal overload.
	''' </summary>
	Public Sub SetWarrantyCostFieldValue(ByVal val As Double) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WarrantyCostColumn)
	End Sub

	''' <summary>
	''' The getter above still returns a Double for a value written through this Decimal overload.
	''' </summary>
	Public Sub SetWarrantyCostFieldValue(ByVal val As Decimal) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WarrantyCostColumn)
	End Sub

	Public Sub SetWarrantyCostFieldValue(ByVal val As Long) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WarrantyCostColumn)
	End Sub

	Public Function GetWarrantyCoverageValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.WarrantyCoverageColumn)
	End Function

	Public Function GetWarrantyCoverageFieldValue() As String
		Return MyBase.GetValue(TableUtils.WarrantyCoverageColumn).ToString()
	End Function

	Public Sub SetWarrantyCoverageFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.WarrantyCoverageColumn)
	End Sub

	Public Sub SetWarrantyCoverageFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.WarrantyCoverageColumn)
	End Sub

	Public Function GetModelValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ModelColumn)
	End Function

	Public Function GetModelFieldValue() As String
		Return MyBase.GetValue(TableUtils.ModelColumn).ToString()
	End Function

	Public Sub SetModelFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.ModelColumn)
	End Sub

	Public Sub SetModelFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ModelColumn)
	End Sub

	Public Function GetModelYearValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ModelYearColumn)
	End Function

	''' <summary>
	''' ModelYear is read through ToInt16, so the getter returns a 16-bit Short in the range -32768
	''' to 32767. What happens to a stored value outside that range is decided by ToInt16.
	''' </summary>
	Public Function GetModelYearFieldValue() As Short
		Return MyBase.GetValue(TableUtils.ModelYearColumn).ToInt16()
	End Function

	Public Sub SetModelYearFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.ModelYearColumn)
	End Sub

	''' <summary>
	''' As with the other non-text columns, a year given as a string goes to SetString.
	''' </summary>
	Public Sub SetModelYearFieldValue(ByVal val As String) 
		SetString(val, TableUtils.ModelYearColumn)
	End Sub

	''' <summary>
	''' There is no Short overload. A Short argument widens to Long, Decimal and Double, and Long is
	''' the most specific, so SetModelYearFieldValue(CShort(2019)) and SetModelYearFieldValue(2019)
	''' both use the Long overload. A Double such as 2019.0 comes here and is wrapped as a Double,
	''' yet the getter still reads it back as a Short.
	''' </summary>
	Public Sub SetModelYearFieldValue(ByVal val As Double) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ModelYearColumn)
	End Sub

	Public Sub SetModelYearFieldValue(ByVal val As Decimal) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ModelYearColumn)
	End Sub

	Public Sub SetModelYearFieldValue(ByVal val As Long) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ModelYearColumn)
	End Sub

	Public Function GetSerialNoValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SerialNoColumn)
	End Function

	Public Function GetSerialNoFieldValue() As String
		Return MyBase.GetValue(TableUtils.SerialNoColumn).ToString()
	End Function

	Public Sub SetSerialNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.SerialNoColumn)
	End Sub

	Public Sub SetSerialNoFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.SerialNoColumn)
	End Sub

	Public Function GetPurchaseDateValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.PurchaseDateColumn)
	End Function

	''' <summary>
	''' This column follows the same date pattern as the warranty dates: ToDateTime on read,
	''' SetString for text, and a direct wrap for a DateTime.
	''' </summary>
	Public Function GetPurchaseDateFieldValue() As System.DateTime
		Return MyBase.GetValue(TableUtils.PurchaseDateColumn).ToDateTime()
	End Function

	Public Sub SetPurchaseDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.PurchaseDateColumn)
	End Sub

	Public Sub SetPurchaseDateFieldValue(ByVal val As String) 
		SetString(val, TableUtils.PurchaseDateColumn)
	End Sub

	Public Sub SetPurchaseDateFieldValue(ByVal val As System.DateTime) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PurchaseDateColumn)
	End Sub

	Public Function GetPurchaseAmountValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.PurchaseAmountColumn)
	End Function

	Public Function GetPurchaseAmountFieldValue() As Double
		Return MyBase.GetValue(TableUtils.PurchaseAmountColumn).ToDouble()
	End Function

	Public Sub SetPurchaseAmountFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.PurchaseAmountColumn)
	End Sub

	''' <summary>
	''' The string goes to SetString. The Double, Decimal and Long overloads that follow match
	''' WarrantyCost's, so the same overload-resolution example applies: 500 picks Long, 12.5 picks
	''' Double, 12.5D picks Decimal.
	''' </summary>
	Public Sub SetPurchaseAmountFieldValue(ByVal val As String) 
		SetString(val, TableUtils.PurchaseAmountColumn)
	End Sub

	Public Sub SetPurchaseAmountFieldValue(ByVal val As Double) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PurchaseAmountColumn)
	End Sub

	Public Sub SetPurchaseAmountFieldValue(ByVal val As Decimal) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PurchaseAmountColumn)
	End Sub

	Public Sub SetPurchaseAmountFieldValue(ByVal val As Long) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.PurchaseAmountColumn)
	End Sub

	Public Function GetVendorValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.VendorColumn)
	End Function

	Public Function GetVendorFieldValue() As String
		Return MyBase.GetValue(TableUtils.VendorColumn).ToString()
	End Function

	Public Sub SetVendorFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.VendorColumn)
	End Sub

	Public Sub SetVendorFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.VendorColumn)
	End Sub

	''' <summary>
	''' The notes columns use the same plain string wrap as the code columns. No length or content
	''' rule is applied in this class.
	''' </summary>
	Public Function GetModelNotesValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ModelNotesColumn)
	End Function

	Public Function GetModelNotesFieldValue() As String
		Return MyBase.GetValue(TableUtils.ModelNotesColumn).ToString()
	End Function

	Public Sub SetModelNotesFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.ModelNotesColumn)
	End Sub

	Public Sub SetModelNotesFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ModelNotesColumn)
	End Sub

	Public Function GetGeneralNotesValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.GeneralNotesColumn)
	End Function

	Public Function GetGeneralNotesFieldValue() As String
		Return MyBase.GetValue(TableUtils.GeneralNotesColumn).ToString()
	End Function

	Public Sub SetGeneralNotesFieldValue(ByVal val As BaseClasses.Data.ColumnValue) 
		MyBase.SetValue(val, TableUtils.GeneralNotesColumn)
	End Sub

	Public Sub SetGeneralNotesFieldValue(ByVal val As String) 
		MyBase.SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.GeneralNotesColumn)
	End Sub

#End Region

#Region "Convenience properties to get/set values of fields"

    ''' <summary>
    ''' The properties repeat the method accessors in property form. They call Me.GetValue and
    ''' Me.SetValue rather than MyBase, so if a derived class overrides those methods, the
    ''' properties go through the override while the methods above call the base implementation
    ''' directly.
    ''' </summary>
    Public Property EquipmentCode() As String
        Get
            Return Me.GetValue(TableUtils.EquipmentCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            ' Each assignment builds a new ColumnValue from the string and passes it to SetValue;
            ' the String setter's path matches SetEquipmentCodeFieldValue(String).
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.EquipmentCodeColumn)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return Me.GetValue(TableUtils.DescriptionColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.DescriptionColumn)
        End Set
    End Property

    Public Property EquipmentTypeCode() As String
        Get
            Return Me.GetValue(TableUtils.EquipmentTypeCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.EquipmentTypeCodeColumn)
        End Set
    End Property

    Public Property ResourceGroupCode() As String
        Get
            Return Me.GetValue(TableUtils.ResourceGroupCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.ResourceGroupCodeColumn)
        End Set
    End Property

    Public Property GroupCode() As String
        Get
            Return Me.GetValue(TableUtils.GroupCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.GroupCodeColumn)
        End Set
    End Property

    Public Property Status() As String
        Get
            Return Me.GetValue(TableUtils.StatusColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.StatusColumn)
        End Set
    End Property

    Public Property CustomerCode() As String
        Get
            Return Me.GetValue(TableUtils.CustomerCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.CustomerCodeColumn)
        End Set
    End Property

    Public Property ManufaturerCode() As String
        Get
            Return Me.GetValue(TableUtils.ManufaturerCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.ManufaturerCodeColumn)
        End Set
    End Property

    Public Property DepartmentCode() As String
        Get
            Return Me.GetValue(TableUtils.DepartmentCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.DepartmentCodeColumn)
        End Set
    End Property

    Public Property LocationCode() As String
        Get
            Return Me.GetValue(TableUtils.LocationCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.LocationCodeColumn)
        End Set
    End Property

    Public Property WorkCenterCode() As String
        Get
            Return Me.GetValue(TableUtils.WorkCenterCodeColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.WorkCenterCodeColumn)
        End Set
    End Property

    ''' <summary>
    ''' Date properties offer only the DateTime getter and setter. Assigning a string to
    ''' WarrantyStartDate compiles only where the caller's Option Strict setting allows the implicit
    ''' conversion to Date, and that route skips SetString entirely.
    ''' </summary>
    Public Property WarrantyStartDate() As Date
        Get
            Return Me.GetValue(TableUtils.WarrantyStartDateColumn).ToDateTime()
        End Get
        Set(ByVal value As Date)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.WarrantyStartDateColumn)
        End Set
    End Property

    Public Property WarrantyEndDate() As Date
        Get
            Return Me.GetValue(TableUtils.WarrantyEndDateColumn).ToDateTime()
        End Get
        Set(ByVal value As Date)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.WarrantyEndDateColumn)
        End Set
    End Property

    ''' <summary>
    ''' There is only a Double setter, so assigning 12.5D widens the Decimal to Double before
    ''' wrapping, while SetWarrantyCostFieldValue(12.5D) picks the Decimal overload. The two routes
    ''' can therefore store differently typed ColumnValues for the same amount.
    ''' </summary>
    Public Property WarrantyCost() As Double
        Get
            Return Me.GetValue(TableUtils.WarrantyCostColumn).ToDouble()
        End Get
        Set(ByVal value As Double)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.WarrantyCostColumn)
        End Set
    End Property

    Public Property WarrantyCoverage() As String
        Get
            Return Me.GetValue(TableUtils.WarrantyCoverageColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.WarrantyCoverageColumn)
        End Set
    End Property

    Public Property Model() As String
        Get
            Return Me.GetValue(TableUtils.ModelColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.ModelColumn)
        End Set
    End Property

    ''' <summary>
    ''' The setter takes a Short. The constant 2019 converts to Short implicitly because it fits,
    ''' but an Integer variable needs a narrowing conversion that Option Strict On callers must
    ''' write as CShort. CShort on a value above 32767 throws OverflowException before this setter
    ''' runs.
    ''' </summary>
    Public Property ModelYear() As Short
        Get
            Return Me.GetValue(TableUtils.ModelYearColumn).ToInt16()
        End Get
        Set(ByVal value As Short)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.ModelYearColumn)
        End Set
    End Property

    Public Property SerialNo() As String
        Get
            Return Me.GetValue(TableUtils.SerialNoColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.SerialNoColumn)
        End Set
    End Property

    Public Property PurchaseDate() As Date
        Get
            Return Me.GetValue(TableUtils.PurchaseDateColumn).ToDateTime()
        End Get
        Set(ByVal value As Date)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.PurchaseDateColumn)
        End Set
    End Property

    ''' <summary>
    ''' This property has the same Double-only setter shape as WarrantyCost, so Decimal and Long
    ''' assignments widen to Double before being wrapped.
    ''' </summary>
    Public Property PurchaseAmount() As Double
        Get
            Return Me.GetValue(TableUtils.PurchaseAmountColumn).ToDouble()
        End Get
        Set(ByVal value As Double)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.PurchaseAmountColumn)
        End Set
    End Property

    Public Property Vendor() As String
        Get
            Return Me.GetValue(TableUtils.VendorColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.VendorColumn)
        End Set
    End Property

    Public Property ModelNotes() As String
        Get
            Return Me.GetValue(TableUtils.ModelNotesColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.ModelNotesColumn)
        End Set
    End Property

    ''' <summary>
    ''' This is the last property. The class exposes only the columns named explicitly above, so a
    ''' column added to EquipmentTable needs its own methods and property written here in the same
    ''' pattern.
    ''' </summary>
    Public Property GeneralNotes() As String
        Get
            Return Me.GetValue(TableUtils.GeneralNotesColumn).ToString()
        End Get
        Set(ByVal value As String)
            Dim c As New BaseClasses.Data.ColumnValue(value)
            Me.SetValue(c, TableUtils.GeneralNotesColumn)
        End Set
    End Property

#End Region

End Class

End Namespace
