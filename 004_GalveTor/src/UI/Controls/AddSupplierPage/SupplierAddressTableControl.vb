' Provides a web table control for supplier address rows that finds its child controls by ID and
' returns its selected row or all of its rows as SupplierAddressTableControlRecordControl. No
' property caches its result, so every read searches the current control tree again.
' GetSelectedRecord builds on GetSelectedRecordControl, which depends on the selection tracked by
' the base class. GetRecordControls casts every child record component to the row type. Page is
' redeclared so callers get a BasePage without casting it themselves.
Option Strict On
Option Explicit On

Imports BaseClasses.Utils
Imports GalveTor.Business

Namespace UI.Controls.AddSupplierPage
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:SupplierAddressTableControl runat=server></{0}:SupplierAddressTableControl>")> _
Public Class SupplierAddressTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' This runs during construction, before the control is in any tree, so the hook cannot depend
    ''' on child controls or on Page. Its body is empty, so no handlers are added here.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
        
    End Sub

    Public ReadOnly Property SupplierAddressTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Each property here does a recursive search by ID on every read. If the search yields
            ' Nothing, CType passes Nothing through. A control of the wrong type makes CType throw
            ' InvalidCastException.
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierAddressTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property SupplierAddressTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierAddressTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SupplierAddressTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierAddressTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property SupplierAddressAddButton() As IThemeButton
        Get
            ' The target is an interface, so the cast works only when the found control implements
            ' IThemeButton.
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierAddressAddButton"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property SupplierAddressDeleteButton() As IThemeButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupplierAddressDeleteButton"), IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' These column headers are FieldSortControl instances, and each one is looked up in the same
    ''' uncached way as the controls above.
    ''' </summary>
    Public ReadOnly Property AddressTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "AddressTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property StreetLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StreetLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property Street2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Street2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property TelephoneLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "TelephoneLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property FaxLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "FaxLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ZipCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ZipCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' readWrite is passed unchanged to the row's GetRecord. The result is Nothing when no row is
    ''' selected.
    ''' </summary>
    Public Function GetSelectedRecord(readWrite As Boolean) As GalveTor.Business.SupplierAddressRecord
        
        Dim recControl As SupplierAddressTableControlRecordControl = GetSelectedRecordControl
        
        If recControl Is Nothing Then
            Return nothing
        End If
        
        Return recControl.GetRecord(readWrite)
        
    End Function

    public Function GetSelectedRecordControl() As SupplierAddressTableControlRecordControl
        
        Dim selectedComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If selectedComponent Is Nothing Then
            Return Nothing
        End If

        ' This cast throws if the selected component is a different kind of record component.
        Return CType(selectedComponent, SupplierAddressTableControlRecordControl)
    
    End function

    public Function GetRecordControls() As SupplierAddressTableControlRecordControl()
        Dim components() As BaseClasses.IRecordComponent = MiscUtils.GetChildRecordComponents(Me)
        ' The upper bound is Length - 1, so three components give indexes 0 to 2. With zero
        ' components the bound is -1, which gives an empty array, and the loop below does not run.
        Dim recList(components.Length - 1) As SupplierAddressTableControlRecordControl
        
        For index As Integer = 0 To components.Length - 1
            ' A child record component that is not this row type makes the cast throw, and the
            ' whole call then fails.
            recList(index) = CType(components(index), SupplierAddressTableControlRecordControl)
        Next
        
        Return recList
    
    End Function
    
    ''' <summary>
    ''' Shadows hides the base member only when the control is accessed as this type. A base-class
    ''' reference still gets the original Page. The cast throws if the hosting page is not a
    ''' BasePage.
    ''' </summary>
    Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
End Class
End Namespace
