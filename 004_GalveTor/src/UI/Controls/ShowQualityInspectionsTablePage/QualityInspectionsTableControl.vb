Option Strict On
Option Explicit On
Imports BaseClasses.Web.UI.WebControls
Imports Microsoft.VisualBasic


Namespace UI.Controls.ShowQualityInspectionsTablePage

''' <summary>
''' Displays a table of quality inspection rows: QualityInspectionsTableControlRecordControl renders
''' one row's fields, and QualityInspectionsTableControl holds those rows plus the header, filter,
''' search, export and paging controls. Every control property searches the child tree by ID each
''' time it is read and casts the match to the expected type, so nothing is cached between calls.
''' Records reach callers through a chain: GetSelectedRecord asks GetSelectedRecordControl for the
''' row, which asks the inherited GetSelectedRecordComponent, and that row's GetRecord wraps the
''' inherited GetRecordData. Both classes also shadow Page to return it typed as BasePage.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:QualityInspectionsTableControlRecordControl runat=server></{0}:QualityInspectionsTableControlRecordControl>")> _
Public Class QualityInspectionsTableControlRecordControl
    Inherits GalveTor.UI.BaseApplicationRecordControl
    
    ''' <summary>
    ''' The constructor runs before ASP.NET adds the markup's child controls or assigns Page, so the
    ''' hook-up call below cannot reach any of the field controls exposed by this class.
    ''' </summary>
    Public Sub New()
        ' Called on every construction, so any handler wired in AddSpecialEventHookUps is attached
        ' exactly once per row instance.
        Me.AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Has no body, so constructing a row attaches no handlers; it is public, so code outside the
    ''' constructor can call it too, and any handler added here would then be attached again on each
    ''' extra call.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
    
    '''<summary>
    '''Control EntryNo.
    '''</summary>
    Public ReadOnly Property EntryNo() As FieldValueLiteral
        Get
            ' Searches the whole subtree, not only direct children, on every read; code that
            ' touches a field many times should keep the result in a local. If the lookup yields
            ' Nothing the cast gives Nothing, while a control with this ID of another type throws
            ' InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EntryNo"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control ArrivingDate.
    '''</summary>
    Public ReadOnly Property ArrivingDate() As FieldValueLiteral
        Get
            ' Same lookup-and-cast pattern as EntryNo; the ID string must match the control ID in
            ' the row template exactly, or the lookup finds nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ArrivingDate"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control Type.
    '''</summary>
    Public ReadOnly Property Type() As FieldValueLiteral
        Get
            ' This property is named Type, so inside this class an unqualified Type refers to the
            ' property rather than System.Type; qualify the framework type if it is ever needed
            ' here.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control OrderNo.
    '''</summary>
    Public ReadOnly Property OrderNo() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderNo"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control DocumentDate.
    '''</summary>
    Public ReadOnly Property DocumentDate() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DocumentDate"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control BusinessTitle.
    '''</summary>
    Public ReadOnly Property BusinessTitle() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BusinessTitle"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control LotNumber.
    '''</summary>
    Public ReadOnly Property LotNumber() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LotNumber"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control PartNo.
    '''</summary>
    Public ReadOnly Property PartNo() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNo"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control PartName.
    '''</summary>
    Public ReadOnly Property PartName() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartName"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control CustomersPartCode.
    '''</summary>
    Public ReadOnly Property CustomersPartCode() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCode"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control Amount.
    '''</summary>
    Public ReadOnly Property Amount() As FieldValueLiteral
        Get
            ' Amount is exposed as a FieldValueLiteral like the text fields, so callers get a
            ' display control; any number has to be read back from the record via GetRecord, not
            ' from this control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Amount"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control Unit.
    '''</summary>
    Public ReadOnly Property Unit() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Unit"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control Priority.
    '''</summary>
    Public ReadOnly Property Priority() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectionPlan.
    '''</summary>
    Public ReadOnly Property InspectionPlan() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionPlan"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control K1.
    '''</summary>
    Public ReadOnly Property K1() As FieldValueLiteral
        Get
            ' The ID looked up is the literal string shown, so renaming the property alone does
            ' not change which control is found.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "K1"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control K2.
    '''</summary>
    Public ReadOnly Property K2() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "K2"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control K3.
    '''</summary>
    Public ReadOnly Property K3() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "K3"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control RecordedBy.
    '''</summary>
    Public ReadOnly Property RecordedBy() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecordedBy"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control ReportNo.
    '''</summary>
    Public ReadOnly Property ReportNo() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReportNo"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control StartingDate.
    '''</summary>
    Public ReadOnly Property StartingDate() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartingDate"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control EndingDate.
    '''</summary>
    Public ReadOnly Property EndingDate() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndingDate"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectionArea.
    '''</summary>
    Public ReadOnly Property InspectionArea() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionArea"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control Result.
    '''</summary>
    Public ReadOnly Property Result() As FieldValueLiteral
        Get
            ' Result, like every other field property here, is read-only; it returns a reference
            ' to the child control, so callers change what it shows by changing that control, not
            ' by assigning the property.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Result"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control RejectedAmount.
    '''</summary>
    Public ReadOnly Property RejectedAmount() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RejectedAmount"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control Inspected.
    '''</summary>
    Public ReadOnly Property Inspected() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Inspected"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectedBy.
    '''</summary>
    Public ReadOnly Property InspectedBy() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectedBy"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Control Responsibility.
    '''</summary>
    Public ReadOnly Property Responsibility() As FieldValueLiteral
        Get
            ' Responsibility is the last field property of the row; the table control has a
            ' matching ResponsibilityLabel sort header.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Responsibility"), FieldValueLiteral)
        End Get
    End Property
    
    '''<summary>
    '''Returns a typed reference to the current Record
    '''</summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.QualityInspectionsRecord
        ' The readWrite flag is forwarded unchanged to the inherited GetRecordData, which decides
        ' what record object comes back.
        Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' A row with no data gives Nothing here, and checking first keeps the method returning
        ' Nothing for that case instead of passing it on to the cast.
        If record Is Nothing
            Return Nothing
        End If
        ' Narrows the generic IRecord to the typed inspection record; if the data belongs to
        ' another record class the cast throws InvalidCastException instead of returning Nothing.
        Return CType(record, GalveTor.Business.QualityInspectionsRecord)
    End Function
    
    '''<summary>
    '''The Page that this control is on
    '''</summary>
    '''<remarks>
    '''Also provides a typecast to BaseClasses.Web.UI.BasePage instead
    '''of the normal Page that is returned from the Control.Page property.
    '''</remarks>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Because this property is declared Shadows, only code holding a reference typed as
            ' this class gets the BasePage result, while code holding it as Control still gets the
            ' plain Page. Before the row is added to a page MyBase.Page is Nothing and so is the
            ' result, and a page that is not a BasePage makes the cast throw.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
End Class

''' <summary>
''' The table container: its properties reach the title, search, filter, export, pagination and
''' column-header controls, and its functions turn the inherited record-component lookups into typed
''' row controls.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:QualityInspectionsTableControl runat=server></{0}:QualityInspectionsTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class QualityInspectionsTableControl
    Inherits GalveTor.UI.BaseApplicationTableControl
    
    ''' <summary>
    ''' As with the row class, this runs before child controls exist, so the hook-up call cannot
    ''' reach any of the properties below.
    ''' </summary>
    Public Sub New()
        ' Runs on every construction of the table control.
        Me.AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Has no body, so the table attaches no extra handlers when built; any added here would run
    ''' from the constructor, before the search, filter and pagination controls exist.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
    
    '''<summary>
    '''Control QualityInspectionsTableIcon.
    '''</summary>
    Public ReadOnly Property QualityInspectionsTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Searches the table's whole subtree, which includes the row controls as well as
            ' header controls, so the ID must not be reused inside a row or the first match found
            ' is the one returned.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualityInspectionsTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property
    
    '''<summary>
    '''Control QualityInspectionsTableTitle.
    '''</summary>
    Public ReadOnly Property QualityInspectionsTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualityInspectionsTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''Control QualityInspectionsTotalItems.
    '''</summary>
    Public ReadOnly Property QualityInspectionsTotalItems() As PagingControl
        Get
            ' The total-items display is typed as PagingControl, so a control with this ID of any
            ' other type makes the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualityInspectionsTotalItems"), PagingControl)
        End Get
    End Property
    
    '''<summary>
    '''Control QualityInspectionsSearchArea.
    '''</summary>
    Public ReadOnly Property QualityInspectionsSearchArea() As SearchTextControl
        Get
            ' The search text box and the search button below are separate lookups; code that
            ' handles a search must read the text from this control, as the button carries none.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualityInspectionsSearchArea"), SearchTextControl)
        End Get
    End Property
    
    '''<summary>
    '''Control QualityInspectionsSearchButton.
    '''</summary>
    Public ReadOnly Property QualityInspectionsSearchButton() As GalveTor.UI.IThemeButton
        Get
            ' The cast is to the interface IThemeButton, so any control that implements it can
            ' serve as the search button; a control with this ID that does not implement it makes
            ' the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualityInspectionsSearchButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    '''<summary>
    '''Control TypeLabel.
    '''</summary>
    Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' TypeLabel is a plain Literal caption for the filter, distinct from TypeLabel1
            ' further down, which is the sortable column header; the trailing 1 is what keeps the
            ' two IDs apart.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''Control TypeFilter.
    '''</summary>
    Public ReadOnly Property TypeFilter() As FieldValueFilterControl
        Get
            ' Each filtered field has a pair: this FieldValueFilterControl and a DropDownList with
            ' the same prefix, each found by its own ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilter"), FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''Control TypeFilterDropDownList.
    '''</summary>
    Public ReadOnly Property TypeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            ' The drop-down is exposed on its own so callers can read or set the selected filter
            ' value without going through TypeFilter.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''Control OrderNoLabel.
    '''</summary>
    Public ReadOnly Property OrderNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''Control OrderNoFilter.
    '''</summary>
    Public ReadOnly Property OrderNoFilter() As FieldValueFilterControl
        Get
            ' Same filter pairing as Type: OrderNoFilter here and OrderNoFilterDropDownList next,
            ' each looked up by its own ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderNoFilter"), FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''Control OrderNoFilterDropDownList.
    '''</summary>
    Public ReadOnly Property OrderNoFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderNoFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''Control PartName1Label.
    '''</summary>
    Public ReadOnly Property PartName1Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' PartName1Label is the Literal caption over the part-name filter, while PartNameLabel
            ' below is the FieldSortControl column header; picking the wrong one changes both the
            ' control found and the cast type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartName1Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''Control PartNameFilter.
    '''</summary>
    Public ReadOnly Property PartNameFilter() As FieldValueFilterControl
        Get
            ' The part-name filter pair reuses the PartName prefix without the 1, so only the
            ' caption carries the suffix.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNameFilter"), FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''Control PartNameFilterDropDownList.
    '''</summary>
    Public ReadOnly Property PartNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''Control QualityInspectionsExportButton.
    '''</summary>
    Public ReadOnly Property QualityInspectionsExportButton() As GalveTor.UI.IThemeButton
        Get
            ' Like the search button, the export button is reached through the IThemeButton
            ' interface rather than a concrete class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualityInspectionsExportButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    '''<summary>
    '''Control QualityInspectionsPagination.
    '''</summary>
    Public ReadOnly Property QualityInspectionsPagination() As GalveTor.UI.IPagination
        Get
            ' Pagination is cast to the IPagination interface, so the page-navigation control can
            ' be any type that implements it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualityInspectionsPagination"), GalveTor.UI.IPagination)
        End Get
    End Property
    
    '''<summary>
    '''Control EntryNoLabel.
    '''</summary>
    Public ReadOnly Property EntryNoLabel() As FieldSortControl
        Get
            ' Column headers are FieldSortControl instances, and each field the row control
            ' displays has one here, such as EntryNo and EntryNoLabel.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EntryNoLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control ArrivingDateLabel.
    '''</summary>
    Public ReadOnly Property ArrivingDateLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ArrivingDateLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control TypeLabel1.
    '''</summary>
    Public ReadOnly Property TypeLabel1() As FieldSortControl
        Get
            ' The sortable Type header uses TypeLabel1 because TypeLabel is already taken by the
            ' filter caption above.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel1"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control OrderNoLabel1.
    '''</summary>
    Public ReadOnly Property OrderNoLabel1() As FieldSortControl
        Get
            ' Same split as Type: OrderNoLabel is the filter caption and OrderNoLabel1 the sort
            ' header.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderNoLabel1"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control DocumentDateLabel.
    '''</summary>
    Public ReadOnly Property DocumentDateLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DocumentDateLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control BusinessTitleLabel.
    '''</summary>
    Public ReadOnly Property BusinessTitleLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BusinessTitleLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control LotNumberLabel.
    '''</summary>
    Public ReadOnly Property LotNumberLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LotNumberLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control PartNoLabel.
    '''</summary>
    Public ReadOnly Property PartNoLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control PartNameLabel.
    '''</summary>
    Public ReadOnly Property PartNameLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNameLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control CustomersPartCodeLabel.
    '''</summary>
    Public ReadOnly Property CustomersPartCodeLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control AmountLabel.
    '''</summary>
    Public ReadOnly Property AmountLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AmountLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control UnitLabel.
    '''</summary>
    Public ReadOnly Property UnitLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control PriorityLabel.
    '''</summary>
    Public ReadOnly Property PriorityLabel() As FieldSortControl
        Get
            ' Priority has both a sort header and a filter pair, like InspectionPlan and
            ' InspectedBy below; the other columns only have a sort header.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control PriorityFilter.
    '''</summary>
    Public ReadOnly Property PriorityFilter() As FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFilter"), FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''Control PriorityFilterDropDownList.
    '''</summary>
    Public ReadOnly Property PriorityFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectionPlanLabel.
    '''</summary>
    Public ReadOnly Property InspectionPlanLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionPlanLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectionPlanFilter.
    '''</summary>
    Public ReadOnly Property InspectionPlanFilter() As FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionPlanFilter"), FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectionPlanFilterDropDownList.
    '''</summary>
    Public ReadOnly Property InspectionPlanFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionPlanFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''Control K1Label.
    '''</summary>
    Public ReadOnly Property K1Label() As FieldSortControl
        Get
            ' The header IDs are K1Label, K2Label and K3Label, one for each of the row controls
            ' K1, K2 and K3.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "K1Label"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control K2Label.
    '''</summary>
    Public ReadOnly Property K2Label() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "K2Label"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control K3Label.
    '''</summary>
    Public ReadOnly Property K3Label() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "K3Label"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control RecordedByLabel.
    '''</summary>
    Public ReadOnly Property RecordedByLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecordedByLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control ReportNoLabel.
    '''</summary>
    Public ReadOnly Property ReportNoLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReportNoLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control StartingDateLabel.
    '''</summary>
    Public ReadOnly Property StartingDateLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartingDateLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control EndingDateLabel.
    '''</summary>
    Public ReadOnly Property EndingDateLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndingDateLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectionAreaLabel.
    '''</summary>
    Public ReadOnly Property InspectionAreaLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionAreaLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control ResultLabel.
    '''</summary>
    Public ReadOnly Property ResultLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResultLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control RejectedAmountLabel.
    '''</summary>
    Public ReadOnly Property RejectedAmountLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RejectedAmountLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectedLabel.
    '''</summary>
    Public ReadOnly Property InspectedLabel() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectedLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectedByLabel.
    '''</summary>
    Public ReadOnly Property InspectedByLabel() As FieldSortControl
        Get
            ' InspectedBy is the last column that has both a sort header and a filter pair.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectedByLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectedByFilter.
    '''</summary>
    Public ReadOnly Property InspectedByFilter() As FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectedByFilter"), FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''Control InspectedByFilterDropDownList.
    '''</summary>
    Public ReadOnly Property InspectedByFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectedByFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''Control ResponsibilityLabel.
    '''</summary>
    Public ReadOnly Property ResponsibilityLabel() As FieldSortControl
        Get
            ' ResponsibilityLabel is the last column header and sits over the row control's
            ' Responsibility field.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponsibilityLabel"), FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''Returns a typed reference to the selected record object.  If there is no selected record, returns Nothing
    '''</summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.QualityInspectionsRecord
        ' Delegates the choice of row to GetSelectedRecordControl, so both methods agree on which
        ' row counts as selected.
        Dim recCtl As QualityInspectionsTableControlRecordControl = Me.GetSelectedRecordControl
		' No selection ends here with Nothing, before any record is read.
		If recCtl Is Nothing Then
			Return Nothing
		End If
		' The readWrite flag goes on unchanged to the row's GetRecord, and then to GetRecordData.
		Return recCtl.GetRecord(readWrite)
    End Function
    
    '''<summary>
    '''Returns the RecordControl object for the selected record.  If there is no selected record, returns Nothing
    '''</summary>
    Public Function GetSelectedRecordControl() As QualityInspectionsTableControlRecordControl
        ' The inherited lookup returns the untyped IRecordComponent of the selected row.
        Dim recCmp As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        ' Checking for Nothing first keeps the documented no-selection result instead of handing
        ' Nothing on to callers that expect a row.
        If recCmp Is Nothing Then
            Return Nothing
        End If
        ' The selected component must be a QualityInspectionsTableControlRecordControl; a row
        ' component of another class makes this cast throw.
        Return CType(recCmp, QualityInspectionsTableControlRecordControl)
    End Function
    
    '''<summary>
    '''Returns the RecordControl objects for all records of the table
    '''</summary>
    Public Function GetRecordControls() As QualityInspectionsTableControlRecordControl()
        ' Collects the record components under the table in the order GetChildRecordComponents
        ' returns them; the array built below keeps that order.
        Dim recCtls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' The VB bound is the last index, so Length - 1 gives exactly Length slots: 3 components
        ' make New T(2) {}, indices 0 to 2, while 0 components make New T(-1) {}, an empty array.
        Dim arr As QualityInspectionsTableControlRecordControl() = New QualityInspectionsTableControlRecordControl(recCtls.Length - 1) {}
        Dim ctr As Integer
        ' With zero components the range is 0 To -1, the loop body never runs, and the empty array
        ' is returned instead of Nothing.
        For ctr = 0 To recCtls.Length - 1
            ' Each element is cast one by one, so any child record component that is not this row
            ' class throws InvalidCastException and no partial array is returned.
            arr(ctr) = CType(recCtls(ctr), QualityInspectionsTableControlRecordControl)
        Next
        ' The array is built fresh on each call, so reordering or resizing it does not change the
        ' table's own child controls.
        return arr
    End Function
    
    '''<summary>
    '''The Page that this control is on
    '''</summary>
    '''<remarks>
    '''Also provides a typecast to BaseClasses.Web.UI.BasePage instead
    '''of the normal Page that is returned from the Control.Page property.
    '''</remarks>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Same shadowing as the row class: only a reference typed as this class gets the
            ' BasePage cast. The result is Nothing before the table is on a page, and a page that
            ' is not a BasePage makes the cast throw.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
End Class

End Namespace
