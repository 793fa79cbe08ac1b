' Gives the Inventory Onhand table page typed access to its child controls (icon, title, item
' count, search box and button, filter drop-downs, export button, pagination and column headers)
' and to its row controls. Each control property finds its control by ID through a recursive
' lookup every time it is read. Nothing is cached, so each ID string must match the markup
' exactly. Row access runs from GetSelectedRecord through GetSelectedRecordControl to the
' inherited GetSelectedRecordComponent, while GetRecordControls converts the child record
' components into the row control type. The constructor calls AddSpecialEventHookUps, so any event
' wiring added there happens when the control is built.
Imports GalveTor.Business

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI

Namespace UI.Controls.ShowInventoryOnhandTablePage

''' <summary>
''' Controls displayed on the Inventory Onhand table page.
''' </summary>
<ToolboxData("<{0}:InventoryOnhandTableControl runat=server></{0}:InventoryOnhandTableControl>")> _
<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<PersistChildren(True)> _
Public Class InventoryOnhandTableControl 
        Inherits BaseApplicationTableControl
        
		''' <summary>
		''' An event handler called during initialization (before Page_Init)
		''' </summary>
        Public Sub New()
            
            ' Because this call is made from the constructor, handlers added in
            ' AddSpecialEventHookUps are attached before any page event fires. Child controls
            ' declared in markup are added only after construction, so hookups there should not
            ' rely on the control properties below.
            Me.AddSpecialEventHookUps ' this method is located below
    
             End Sub
    
    ''' <summary>
    ''' This Sub adds connections between grid and field events. When events are raised the 
    ''' logic in the first sub is executed, then the logic in the second sub is executed
    ''' </summary>
    ''' <remarks>This is called in the constructor.</remarks>
    Public Sub AddSpecialEventHookUps()
    
    
    End Sub

    '''<summary>
    '''InventoryOnhandTableIcon control.
    '''</summary>
    Public ReadOnly Property InventoryOnhandTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' FindControlRecursively is given Me as the root and the ID as the key, and CType
            ' converts what it returns. If a control with that ID exists but is not an Image, the
            ' conversion throws InvalidCastException rather than yielding Nothing. Every read
            ' repeats the lookup, so a caller in a loop can keep the result in a local.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryOnhandTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property
    
    '''<summary>
    '''InventoryOnhandTableTitle control.
    '''</summary>
    Public ReadOnly Property InventoryOnhandTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryOnhandTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''InventoryOnhandTotalItems control.
    '''</summary>
    Public ReadOnly Property InventoryOnhandTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            ' The total-items display is typed as a PagingControl, so the control with this ID in
            ' the markup must be a PagingControl or derive from it, or the cast fails.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryOnhandTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property
    
    '''<summary>
    '''InventoryOnhandSearchArea control.
    '''</summary>
    Public ReadOnly Property InventoryOnhandSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryOnhandSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property
    
    '''<summary>
    '''InventoryOnhandSearchButton control.
    '''</summary>
    Public ReadOnly Property InventoryOnhandSearchButton() As GalveTor.UI.IThemeButton
        Get
            ' The cast is to the IThemeButton interface rather than to a concrete class, so any
            ' control implementing that interface can sit behind this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryOnhandSearchButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    '''<summary>
    '''InventoryNameLabel control.
    '''</summary>
    Public ReadOnly Property InventoryNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''InventoryNameFilter control.
    '''</summary>
    Public ReadOnly Property InventoryNameFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            ' The filter control and its drop-down list below are found under separate IDs, so
            ' each must be present and correctly typed on its own.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''InventoryNameFilterDropDownList control.
    '''</summary>
    Public ReadOnly Property InventoryNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''WarehouseName1Label control.
    '''</summary>
    Public ReadOnly Property WarehouseName1Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' WarehouseName1Label and Location1Label are Literals with their own IDs, distinct
            ' from the sortable WarehouseNameLabel and LocationLabel headers further down;
            ' renaming one pair does not affect the other.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseName1Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''Location1Label control.
    '''</summary>
    Public ReadOnly Property Location1Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Location1Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''WarehouseNameFilter control.
    '''</summary>
    Public ReadOnly Property WarehouseNameFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''WarehouseNameFilterDropDownList control.
    '''</summary>
    Public ReadOnly Property WarehouseNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''LocationFilter control.
    '''</summary>
    Public ReadOnly Property LocationFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    '''<summary>
    '''LocationFilterDropDownList control.
    '''</summary>
    Public ReadOnly Property LocationFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
    
    '''<summary>
    '''InventoryOnhandExportButton control.
    '''</summary>
    Public ReadOnly Property InventoryOnhandExportButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryOnhandExportButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    '''<summary>
    '''InventoryOnhandPagination control.
    '''</summary>
    Public ReadOnly Property InventoryOnhandPagination() As GalveTor.UI.IPagination
        Get
            ' Pagination is reached through the IPagination interface, so any control implementing
            ' it may use this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryOnhandPagination"), GalveTor.UI.IPagination)
        End Get
    End Property
    
    '''<summary>
    '''StockCodeLabel1 control.
    '''</summary>
    Public ReadOnly Property StockCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' From here on the column headers are cast to FieldSortControl; if a header in the
            ' markup is changed to a plain Literal, its accessor throws on the cast.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''InventoryNameLabel1 control.
    '''</summary>
    Public ReadOnly Property InventoryNameLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' InventoryNameLabel1 is the sortable column header, while InventoryNameLabel above is
            ' a separate Literal, so the numeric suffix must be kept when referring to the header.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''WarehouseNameLabel control.
    '''</summary>
    Public ReadOnly Property WarehouseNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''LocationLabel control.
    '''</summary>
    Public ReadOnly Property LocationLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''VariantNoLabel control.
    '''</summary>
    Public ReadOnly Property VariantNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VariantNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''PackageNameLabel control.
    '''</summary>
    Public ReadOnly Property PackageNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PackageNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''OnHandLabel control.
    '''</summary>
    Public ReadOnly Property OnHandLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OnHandLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''UnitCodeLabel control.
    '''</summary>
    Public ReadOnly Property UnitCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''MinimumLabel control.
    '''</summary>
    Public ReadOnly Property MinimumLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MinimumLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''MaximumLabel control.
    '''</summary>
    Public ReadOnly Property MaximumLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaximumLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''OrderPointLabel control.
    '''</summary>
    Public ReadOnly Property OrderPointLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderPointLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''NotesLabel control.
    '''</summary>
    Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' NotesLabel is cast to Literal, unlike the headers around it, so this column exposes
            ' no FieldSortControl; making it sortable means changing both the markup control and
            ' this cast.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '''<summary>
    '''FinishedProductLabel control.
    '''</summary>
    Public ReadOnly Property FinishedProductLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FinishedProductLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''PurchasedMaterialLabel control.
    '''</summary>
    Public ReadOnly Property PurchasedMaterialLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasedMaterialLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
    
    '''<summary>
    '''GetSelectedRecord method.
    '''</summary>
    '''<param name="readWrite">Enable read write record</param>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.InventoryOnhandRecord
        ' Delegates to GetSelectedRecordControl and returns Nothing when that yields no row, so
        ' callers must check for Nothing before using the record.
        Dim recCtl As InventoryOnhandTableControlRecordControl = Me.GetSelectedRecordControl()
        If recCtl Is Nothing Then
            Return Nothing
        End If
        ' The row control produces the record itself, and readWrite is passed straight through to
        ' it.
        Return recCtl.GetRecord(readWrite)
    End Function
    
    '''<summary>
    '''GetSelectedRecordControl method.
    '''</summary>
    Public Function GetSelectedRecordControl() As InventoryOnhandTableControlRecordControl
        ' GetSelectedRecordComponent comes from the base class and returns the selected row as an
        ' IRecordComponent; the Nothing check covers the case where it returns no component.
        Dim recCtl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent
        If recCtl Is Nothing Then
            Return Nothing
        End If
        ' CType throws InvalidCastException if the selected component is some other record control
        ' type, so only rows of this table's row control are expected here.
        Return CType(recCtl,InventoryOnhandTableControlRecordControl)
    End Function
    
    '''<summary>
    '''GetRecordControls method.
    '''</summary>
    Public Function GetRecordControls() As InventoryOnhandTableControlRecordControl()
        ' GetChildRecordComponents is given Me, so only record components under this table are
        ' collected.
        Dim recList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB array declarations take an upper bound, so Length - 1 gives exactly Length slots: 3
        ' components give ctlList(2) with indices 0 to 2, and 0 components give an upper bound of
        ' -1, which is an empty array.
        Dim ctlList((recList.Length) - 1) As InventoryOnhandTableControlRecordControl
        Dim i As Integer
        ' For an empty list the loop runs from 0 to -1 and does nothing, so an empty array is
        ' returned; otherwise elements keep the order of recList.
        For i = 0 To recList.Length - 1
            ' Each component must be an InventoryOnhandTableControlRecordControl; any other kind
            ' makes CType throw, and the whole call fails.
            ctlList(i) = CType(recList(i),InventoryOnhandTableControlRecordControl)
        Next i
        Return ctlList
    End Function
    
    '''<summary>
    '''Page property.
    '''</summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows hides the base Page only for callers typed as this class; through a
            ' base-class reference the original Page is used. The CType throws if the hosting page
            ' is not a BasePage.
            Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
