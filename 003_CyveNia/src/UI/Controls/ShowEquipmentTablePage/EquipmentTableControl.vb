' Two web controls for a paged equipment list: a table control that reaches its header, search,
' filter, button and pagination children, and a row control that reaches one row's buttons,
' selection radio button and field literals. Neither class keeps state of its own. Each property
' getter searches the control's subtree by ID on every access and casts the result with CType,
' which passes Nothing through and throws InvalidCastException when the found control is of
' another type. Reading the selected record goes from the table's GetSelectedRecord to
' GetSelectedRecordControl, then to that row's GetRecord, which casts the base GetRecordData
' result to EquipmentRecord.
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Utils.NetUtils
Imports CyveNia.Business
Imports CyveNia.Data
Imports CyveNia.Security
Imports CyveNia.UI
Imports CyveNia.UI.Controls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI
Imports System.Web.UI.WebControls


Namespace UI.Controls.ShowEquipmentTablePage


'
' The table control displays its records in a table layout.
'
<ToolboxData("<{0}:EquipmentTableControl runat=server></{0}:EquipmentTableControl>"), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), PersistChildren(True)> _
Public Class EquipmentTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Calls the hookup method from the constructor, so any wiring added there runs once for each
    ''' new instance, before any lifecycle event of that instance.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so construction wires nothing. Because it is Public and already called by
    ''' the constructor, a second call from elsewhere would attach any handler added here twice.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

        ' 
        ' End of special event hookups.
        ' 
    End Sub

#Region "Control Properties"

    ''' <summary>
    ''' The string passed to the search must match the child's ID in markup exactly. Renaming the
    ''' property alone changes nothing, but renaming the string breaks the lookup. No result is
    ''' cached, so each read walks the subtree again.
    ''' </summary>
    Public ReadOnly Property EquipmentTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property
    
    Public ReadOnly Property EquipmentTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Typed as PagingControl, not as a literal, even though the name suggests a count display. A
    ''' child with this ID must derive from PagingControl, or the cast throws when the property is
    ''' read.
    ''' </summary>
    Public ReadOnly Property EquipmentTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property
    
    ''' <summary>
    ''' Holds the free-text search input. It is read here only as a control; how its text becomes a
    ''' query is handled outside this class.
    ''' </summary>
    Public ReadOnly Property EquipmentSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property
    
    ''' <summary>
    ''' Cast to the IThemeButton interface rather than a concrete class, so any child with this ID
    ''' that implements the interface satisfies the cast.
    ''' </summary>
    Public ReadOnly Property EquipmentSearchButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSearchButton"), IThemeButton)
        End Get
    End Property
    
    Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' The filter control and its drop-down list below are found through separate searches under
    ''' different IDs. Each can be present or absent independently of the other.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    ''' <summary>
    ''' The drop-down list is a separate child from the filter control above. Code that needs both
    ''' must read both properties, and each read does its own tree walk.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Same split as the equipment-type filter: the filter control and its drop-down list are
    ''' separate children, found under their own IDs.
    ''' </summary>
    Public ReadOnly Property CustomerCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    Public ReadOnly Property CustomerCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    ''' <summary>
    ''' The new, edit, delete and export buttons all use the interface cast, like the search button.
    ''' Swapping the concrete button class in markup needs no change here, as long as it implements
    ''' IThemeButton.
    ''' </summary>
    Public ReadOnly Property EquipmentNewButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentNewButton"), IThemeButton)
        End Get
    End Property
    
    Public ReadOnly Property EquipmentEditButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentEditButton"), IThemeButton)
        End Get
    End Property
    
    Public ReadOnly Property EquipmentDeleteButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDeleteButton"), IThemeButton)
        End Get
    End Property
    
    Public ReadOnly Property EquipmentExportButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentExportButton"), IThemeButton)
        End Get
    End Property
    
    ''' <summary>
    ''' Cast to the IPagination interface. The concrete pager control can vary as long as it
    ''' implements the interface.
    ''' </summary>
    Public ReadOnly Property EquipmentPagination() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentPagination"), IPagination)
        End Get
    End Property
    
    ''' <summary>
    ''' From here the column headers are FieldSortControl instances, unlike the Literal labels used
    ''' beside the filters above.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    ''' <summary>
    ''' The suffix 1 separates this FieldSortControl header from the Literal EquipmentTypeCodeLabel
    ''' at the filter. The two IDs must stay distinct, or a search by ID would return whichever
    ''' control it reaches first.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property ResourceGroupCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property GroupCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    ''' <summary>
    ''' Like EquipmentTypeCodeLabel1, this suffixed ID keeps the sort header apart from the Literal
    ''' CustomerCodeLabel next to the customer filter.
    ''' </summary>
    Public ReadOnly Property CustomerCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    ''' <summary>
    ''' The ID string is spelled ManufaturerCodeLabel and must stay spelled that way while the
    ''' markup uses that ID. Correcting only the spelling here makes the lookup miss.
    ''' </summary>
    Public ReadOnly Property ManufaturerCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property LocationCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property WorkCenterCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property WarrantyStartDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property WarrantyEndDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property WarrantyCostLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    ''' <summary>
    ''' Typed as Literal, not FieldSortControl, unlike the headers around it. A child under this ID
    ''' must be a Literal, or the cast throws.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    Public ReadOnly Property ModelLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property ModelYearLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property PurchaseDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property PurchaseAmountLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    Public ReadOnly Property VendorLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    ''' <summary>
    ''' ModelNotesLabel and GeneralNotesLabel below are also Literal headers, like
    ''' WarrantyCoverageLabel.
    ''' </summary>
    Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Shadows hides the base Page member only when the caller holds a reference typed as this
    ''' class. A reference typed as a plain Control still gets the untyped base property. The CType
    ''' throws if the hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
    ''' <summary>
    ''' Returns Nothing when no row control is selected. Otherwise readWrite is forwarded unchanged
    ''' to that row's GetRecord, so the choice of a read-only or writable record is made by the
    ''' caller.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
        Dim recControl As EquipmentTableControlRecordControl = GetSelectedRecordControl()
        ' This early return keeps GetRecord from being called on Nothing, which would raise a
        ' NullReferenceException.
        If recControl Is Nothing Then Return Nothing
        Return recControl.GetRecord(readWrite)
    End Function
    
    ''' <summary>
    ''' Narrows the base class's selected component to this file's row type. The cast throws if the
    ''' selected component is some other record component.
    ''' </summary>
    Public Function GetSelectedRecordControl() As EquipmentTableControlRecordControl
        Return CType(GetSelectedRecordComponent(), EquipmentTableControlRecordControl)
    End Function
    
    ''' <summary>
    ''' Turns the untyped list of child record components into a typed array, keeping the order the
    ''' base helper returns.
    ''' </summary>
    Public Function GetRecordControls() As EquipmentTableControlRecordControl()
        Dim recordList() As IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB array bounds are inclusive, so the upper bound is Length - 1. With 3 records the
        ' array gets indexes 0 to 2. With 0 records the bound is -1, which gives an empty array
        ' rather than an error, so callers can loop over the result without a Nothing check.
        Dim recordCtlList(recordList.Length - 1) As EquipmentTableControlRecordControl
        Dim i As Integer = 0
        ' Each element is cast on its own. One child record component that is not an
        ' EquipmentTableControlRecordControl makes the whole call throw InvalidCastException, and
        ' no partial array is returned.
        While i < recordList.Length
            recordCtlList(i) = CType(recordList(i), EquipmentTableControlRecordControl)
            i += 1
        End While
        Return recordCtlList
    End Function

#End Region

End Class


'
' The record control is used to manipulate the display and behavior of 
' the fields for a particular record in a control.
'
<ToolboxData("<{0}:EquipmentTableControlRecordControl runat=server></{0}:EquipmentTableControlRecordControl>"), PersistChildren(True), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class EquipmentTableControlRecordControl
    Inherits BaseApplicationRecordControl


    ''' <summary>
    ''' Same constructor pattern as the table control: hookups run once for each row instance as it
    ''' is created.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Empty like the table control's version. Anything added here applies to every row, since each
    ''' row instance calls it from its own constructor.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

        ' 
        ' End of special event hookups.
        ' 
    End Sub    

#Region "Control Properties"
   
    ''' <summary>
    ''' The row buttons are cast to the concrete ImageButton class, unlike the table's buttons,
    ''' which are cast to IThemeButton. A replacement control in markup must therefore derive from
    ''' ImageButton.
    ''' </summary>
    Public ReadOnly Property EquipmentRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property
    
    Public ReadOnly Property EquipmentRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property
    
    ''' <summary>
    ''' The row's selection input is a TableControlRadioButton. A child under this ID of another
    ''' type makes this getter throw.
    ''' </summary>
    Public ReadOnly Property EquipmentRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property
    
    ''' <summary>
    ''' Each field display from here down is a FieldValueLiteral found by an ID equal to the field's
    ''' name. Adding a column means adding both the markup control and a property whose search
    ''' string matches its ID.
    ''' </summary>
    Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property ResourceGroupCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    ''' <summary>
    ''' The misspelled ID ManufaturerCode is matched literally, just as ManufaturerCodeLabel is in
    ''' the table control.
    ''' </summary>
    Public ReadOnly Property ManufaturerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property LocationCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property WorkCenterCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property PurchaseAmount() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmount"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property Vendor() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Vendor"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Same shadowing as the table control: it is typed only through a reference of this class, and
    ''' throws if the hosting page is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
    ''' <summary>
    ''' Converts the base record data to EquipmentRecord, forwarding readWrite. GetSelectedRecord in
    ''' the table control depends on this cast, so if the base returns another record type, both
    ''' calls throw.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
        Return CType(GetRecordData(readWrite), GalveTor.Business.EquipmentRecord)
    End Function

#End Region

End Class

End Namespace
