' Provides the table-level container for customer address rows on the add-customer page. It finds
' its header, paging and button controls by searching its own control tree for fixed IDs. It also
' turns the framework's generic record components into typed row controls. GetSelectedRecord
' narrows GetSelectedRecordControl, which narrows the base GetSelectedRecordComponent, and each
' step passes Nothing through when no row is selected. Nothing is cached, so each property access
' searches the tree again and reflects the current children.
Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business

Namespace UI.Controls.AddCustomerPage

  ''' <summary>
  ''' The attributes supply toolbox markup and a designer, and they keep child controls as nested
  ''' markup, which is where every ID searched below lives.
  ''' </summary>
  <System.Web.UI.ToolboxData("<{0}:CustomerAddressTableControl runat=server></{0}:CustomerAddressTableControl>")> _
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <System.Web.UI.PersistChildren(True)> _
  Public Class CustomerAddressTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' The constructor runs the hook before the control is attached to any page, so handlers wired
    ''' there exist from construction on.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so construction adds no handlers; when called from the constructor, code
    ''' placed here cannot yet reach Page or child controls.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    #Region "Shortcut Properties"
    Public ReadOnly Property CustomerAddressTableIcon() As Global.BaseClasses.Web.UI.WebControls.Image
      Get
        ' Every shortcut property searches recursively from this control for a literal ID and
        ' converts the result to the declared type, so a control with that ID but another type
        ' throws InvalidCastException on access.
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressTableIcon")
      End Get
    End Property

    Public ReadOnly Property CustomerAddressTableTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressTableTitle")
      End Get
    End Property

    Public ReadOnly Property CustomerAddressTotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressTotalItems")
      End Get
    End Property

    Public ReadOnly Property CustomerAddressAddButton() As IThemeButton
      Get
        ' The result is converted to the IThemeButton interface, so any control implementing it
        ' can stand behind this ID.
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressAddButton")
      End Get
    End Property

    Public ReadOnly Property CustomerAddressDeleteButton() As IThemeButton
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressDeleteButton")
      End Get
    End Property

    Public ReadOnly Property AddressTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleLabel")
      End Get
    End Property

    Public ReadOnly Property StreetLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel1")
      End Get
    End Property

    Public ReadOnly Property Street2Label1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2Label1")
      End Get
    End Property

    Public ReadOnly Property TelephoneLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneLabel1")
      End Get
    End Property

    Public ReadOnly Property FaxLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxLabel1")
      End Get
    End Property

    Public ReadOnly Property ZipCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeLabel")
      End Get
    End Property

    Public ReadOnly Property CityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel")
      End Get
    End Property

    Public ReadOnly Property StateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel")
      End Get
    End Property
    #End Region

    #Region "Button Accessors"
    ''' <Summary>
    ''' Returns the CustomerAddressRecord of the currently selected record control.
    ''' </Summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CustomerAddressRecord
      ' Nothing means no row is selected; it is passed on rather than thrown, so callers must
      ' check for it.
      Dim ctl As CustomerAddressTableControlRecordControl = Me.GetSelectedRecordControl()
      If ctl Is Nothing Then
        Return Nothing
      End If
      Return ctl.GetRecord(readWrite)
    End Function

    ''' <Summary>
    ''' Returns the CustomerAddressTableControlRecordControl object for the currently selected record.
    ''' </Summary>
    Public Function GetSelectedRecordControl() As CustomerAddressTableControlRecordControl
      Dim ctl As IRecordComponent = Me.GetSelectedRecordComponent()
      If ctl Is Nothing Then
        Return Nothing
      End If
      ' This is a direct cast, so a selected component of another row type throws
      ' InvalidCastException instead of returning Nothing.
      Return CType(ctl, CustomerAddressTableControlRecordControl)
    End Function

    ''' <Summary>
    ''' Returns an array of all the CustomerAddressTableControlRecordControl objects in this table.
    ''' </Summary>
    Public Function GetRecordControls() As CustomerAddressTableControlRecordControl()

      Dim recComponents() As IRecordComponent = (BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me))
      ' The upper bound is Length - 1, so zero components give an empty array rather than Nothing,
      ' and three components give indexes 0 to 2.
      Dim recControls(recComponents.Length - 1) As CustomerAddressTableControlRecordControl
      Dim i As Integer
      For i = 0 To recComponents.Length - 1
        ' Each child is cast on its own, so one child of another type throws and no partial array
        ' is returned.
        recControls(i) = CType(recComponents(i), CustomerAddressTableControlRecordControl)
      Next
      Return recControls

    End Function

    #End Region

    ''' <summary>
    ''' Shadows hides the base Page only for references typed as this class; the cast throws if the
    ''' hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property
  End Class

End Namespace
