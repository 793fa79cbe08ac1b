' Provides the table control for the product list page. Typed accessors locate the page's header,
' search, filter, paging and column-sort controls by ID, and helpers reach the row controls and
' their records. Selection flows from the base class's selected record component, through the cast
' in GetSelectedRecordControl, to that row's GetRecord, which returns a ProductRecord. Every
' accessor searches the control tree on each call rather than caching, so results follow the
' current tree.
#Region "Imports statements"

Option Strict On

Imports Microsoft.VisualBasic

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports GalveTor.Business
Imports GalveTor.Data

#End Region


Namespace UI.Controls.ShowProductTablePage

''' <summary>
''' These attributes keep child markup as child controls and give designers the tag to emit when the
''' control is placed on a page.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ProductTableControl runat=server></{0}:ProductTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ProductTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Because the constructor calls AddSpecialEventHookUps, any handlers wired there are attached
    ''' as soon as the control is created, before page events reach it.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Button event handler"

    ''' <summary>
    ''' Place for wiring extra event handlers at construction time; as written it attaches none.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

#Region "Convenience methods to populate one to many lists"

#End Region

#Region "Properties to access specific columns"


    ''' <summary>
    ''' Each accessor searches this control's subtree for the given ID. CType raises
    ''' InvalidCastException if the match is of another type, and passes Nothing through if the
    ''' search yields Nothing.
    ''' </summary>
    Public ReadOnly Property ProductTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductTableIcon"),BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property


    Public ReadOnly Property ProductTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductTableTitle"),BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property


    Public ReadOnly Property ProductTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductTotalItems"),BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property


    Public ReadOnly Property ProductSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductSearchArea"),BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property


    ''' <summary>
    ''' Typed as IThemeButton rather than a concrete class, so any control implementing that
    ''' interface can serve as the search button.
    ''' </summary>
    Public ReadOnly Property ProductSearchButton() As IThemeButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductSearchButton"),IThemeButton)
        End Get
    End Property


    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"),BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property


    Public ReadOnly Property CategoryIDFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDFilter"),BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property


    Public ReadOnly Property CategoryIDFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDFilterDropDownList"),BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property


    ''' <summary>
    ''' Typed by the IPagination interface, so the cast succeeds for any pager control that
    ''' implements it.
    ''' </summary>
    Public ReadOnly Property ProductPagination() As IPagination
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductPagination"),IPagination)
        End Get
    End Property


    Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"),BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


    Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductNameLabel"),BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


    ''' <summary>
    ''' This sort header is a different control from the Literal CategoryIDLabel above. Lookup is by
    ''' exact ID, so the two names reach separate controls.
    ''' </summary>
    Public ReadOnly Property CategoryIDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDLabel1"),BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


    Public ReadOnly Property StockCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StockCodeLabel1"),BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


    Public ReadOnly Property ShortDescriptionLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ShortDescriptionLabel"),BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

#End Region

#Region "Selected Record Logic "

    ''' <summary>
    ''' Returns Nothing when no row is selected. Otherwise it delegates to the selected row's
    ''' GetRecord, passing readWrite through unchanged.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ProductRecord

        Dim selectedControl As ProductTableControlRecordControl = GetSelectedRecordControl()
        If selectedControl Is Nothing Then
            Return Nothing
        End If

        Return selectedControl.GetRecord(readWrite)

    End Function

    ''' <summary>
    ''' The base class's selected component is cast to this page's row type, so a selected component
    ''' of another type raises InvalidCastException.
    ''' </summary>
    Public Function GetSelectedRecordControl() As ProductTableControlRecordControl
        Dim rc As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
        If rc Is Nothing Then Return Nothing
        Return CType(rc,ProductTableControlRecordControl)
    End Function


    ''' <summary>
    ''' VB array bounds are upper indices, so items.Length - 1 gives exactly items.Length slots. For
    ''' example, 3 children give bound 2 and indices 0 to 2, while 0 children give bound -1, an
    ''' empty array. Each child is cast, so any record component of another type under this control
    ''' makes the call throw.
    ''' </summary>
    Public Function GetRecordControls() As ProductTableControlRecordControl()
        Dim items As BaseClasses.IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
        Dim arr As ProductTableControlRecordControl() = New ProductTableControlRecordControl(items.Length - 1) {}
        Dim i As Integer = 0
        Do While i < items.Length
            arr(i) = CType(items(i),ProductTableControlRecordControl)
            i = i + 1
        Loop
        Return arr

    End Function

    ''' <summary>
    ''' Shadows the inherited Page so callers get it typed as BasePage. The cast raises
    ''' InvalidCastException if the hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page(), BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class


End Namespace
