' A table control on the equipment page gives typed access to its parts: the title, search box,
' type and location filters, action buttons, pagination and sortable column headers. Each property
' looks up its child by ID through a recursive search of the control's subtree on every access,
' and nothing is cached. Row access goes through the base class's record-component helpers and
' casts the results to MaintenanceMandatoryRequestTableControlRecordControl. GetSelectedRecord
' builds on GetSelectedRecordControl, then asks that row for its
' MaintenanceMandatoryRequestRecord, so a missing selection becomes Nothing at each step instead
' of an error.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports BaseClasses.Utils.MiscUtils
Imports System

Imports CyveNia.Business
Imports CyveNia.Data


#End Region 

  
Namespace UI.Controls.ShowEquipmentPage

''' <summary>
''' PersistChildren(True) makes the designer keep nested markup as child controls, which the ID
''' lookups below depend on. ToolboxData supplies the tag written when the control is dropped on a
''' page.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestTableControl runat=server></{0}:MaintenanceMandatoryRequestTableControl>")> _
Public Class MaintenanceMandatoryRequestTableControl
    Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The hook runs inside the constructor, before any child controls or page exist.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This is empty, so construction adds no handlers. Anything placed here runs before the
        ''' control is in the page tree and cannot yet find its children.
        ''' </summary>
        Public Sub AddSpecialEventHookUps() 
        
        End Sub

        ''' <summary>
        ''' The child is searched by ID on each read. If the search yields Nothing, the CType yields
        ''' Nothing too. A control with this ID but of another type makes the cast throw
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' The cast is to the IThemeButton interface, so any control type that implements it and
        ''' carries this ID is accepted.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestSearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' TypeCodeLabel is a Literal used beside the filter. TypeCodeLabel1 is the sortable column
        ''' header. The IDs differ only by the suffix and must match the markup exactly.
        ''' </summary>
        Public ReadOnly Property TypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TypeCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        ''' <summary>
        ''' The drop-down is looked up on its own ID, separately from TypeCodeFilter, so each of the
        ''' two can be reached even if the other is absent.
        ''' </summary>
        Public ReadOnly Property TypeCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property LocationCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property LocationCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property LocationCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestNewButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestNewButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestEditButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestEditButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestDeleteButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDeleteButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestExportButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Pagination is exposed through the IPagination interface rather than a concrete control
        ''' type.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        ''' RequestTitleLabel and the headers that follow are FieldSortControl instances, one per
        ''' column shown in each row control.
        ''' </summary>
        Public ReadOnly Property RequestTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GroupCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property LocationCodeLabel2() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel2"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RequestDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RequestByLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its neighbouring headers, RequestDetailLabel is cast to a plain Literal. A
        ''' FieldSortControl with this ID would make the cast throw.
        ''' </summary>
        Public ReadOnly Property RequestDetailLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property StatusLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' readWrite is passed through untouched to the row's GetRecord. No selected row gives
        ''' Nothing, and so does a row whose record data is Nothing.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestRecord
            Dim recordControl As MaintenanceMandatoryRequestTableControlRecordControl = Me.GetSelectedRecordControl()
            If recordControl Is Nothing Then
                Return Nothing
            End If
            Return recordControl.GetRecord(readWrite)
        End Function

        Public Function GetSelectedRecordControl() As MaintenanceMandatoryRequestTableControlRecordControl
            ' The selection itself is decided by the base class. This method only narrows the type
            ' of what it returns.
            Dim recordComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recordComponent Is Nothing Then
                Return Nothing
            End If
            ' The cast throws InvalidCastException if the selected component is some other
            ' IRecordComponent type.
            Return CType(recordComponent, MaintenanceMandatoryRequestTableControlRecordControl)
        End Function

        Public Function GetRecordControls() As MaintenanceMandatoryRequestTableControlRecordControl()
            ' Children are gathered in the order the helper returns them, and that order is kept
            ' in the result.
            Dim recordComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The array's upper bound is count minus one. For 3 components it is
            ' recordControls(2), holding indexes 0 to 2. For 0 components it is
            ' recordControls(-1), an empty array, so the loop never runs.
            Dim recordControls(recordComponents.Length - 1) As MaintenanceMandatoryRequestTableControlRecordControl
            For index As Integer = 0 To recordComponents.Length - 1
                ' Every child component must be a row control of this type, or the cast throws
                ' partway through the loop.
                recordControls(index) = CType(recordComponents(index), MaintenanceMandatoryRequestTableControlRecordControl)
            Next
            Return recordControls
        End Function

        ''' <summary>
        ''' Shadows hides the base Page only when the call is made through this type. A call through
        ''' a base-type reference still gets the plain Page. The CType throws if the hosting page
        ''' does not derive from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

End Class

End Namespace
