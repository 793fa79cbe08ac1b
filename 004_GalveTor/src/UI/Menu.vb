Imports GalveTor.UI.Controls.UserControls
Imports BaseClasses.Web.UI.WebControls

Namespace UI
''' <summary>
''' Menu user control that publishes eight menu entries, numbered 13, 6, 10, 11, 12, 9, 8 and 3,
''' each as a normal item and a highlighted item. Every property is read-only and returns its field
''' unchanged, typed as IMenu_Item or IMenu_Item_Highlighted to satisfy IMenu.
''' </summary>
Public Class Menu
    Inherits BaseClasses.Web.UI.BaseMenuControl
    Implements IMenu

#Region " Controls "

    ''' <summary>
    ''' ASP.NET fills each field from the child control whose ID matches. A field with no matching
    ''' control stays Nothing, and its property then returns Nothing.
    ''' </summary>
    Protected _Menu13MenuItem As Menu_Item
    ''' <summary>
    ''' Each normal field has a Menu_Item_Highlighted partner with the same number, and the IMenu
    ''' properties come in the same pairs.
    ''' </summary>
    Protected _Menu13MenuItemHilited As Menu_Item_Highlighted
    Protected _Menu6MenuItem As Menu_Item
    Protected _Menu6MenuItemHilited As Menu_Item_Highlighted
    Protected _Menu10MenuItem As Menu_Item
    Protected _Menu10MenuItemHilited As Menu_Item_Highlighted
    Protected _Menu11MenuItem As Menu_Item
    Protected _Menu11MenuItemHilited As Menu_Item_Highlighted
    Protected _Menu12MenuItem As Menu_Item
    Protected _Menu12MenuItemHilited As Menu_Item_Highlighted
    Protected _Menu9MenuItem As Menu_Item
    Protected _Menu9MenuItemHilited As Menu_Item_Highlighted
    Protected _Menu8MenuItem As Menu_Item
    Protected _Menu8MenuItemHilited As Menu_Item_Highlighted
    Protected _Menu3MenuItem As Menu_Item
    Protected _Menu3MenuItemHilited As Menu_Item_Highlighted

#End Region

#Region " Control Event Handlers "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

    End Sub
    ''' <summary>
    ''' Runs when the base control raises Init and calls InitializeComponent, whose body is empty in
    ''' this class.
    ''' </summary>
    Private Sub Page_Init(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Init
        ' CODEGEN: Method required by Web Form Designer
        ' Do not modify with the code editor.
        InitializeComponent()
    End Sub

#End Region

#Region "Properties"
#Region "Menu13MenuItemCtl"
    ''' <summary>
    ''' These attributes are design-time metadata. Content serialization tells the designer to
    ''' persist the item's members rather than the reference, and Category lists the property under
    ''' Behavior. None of them change what the getter returns.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu13MenuItem() As IMenu_Item Implements IMenu.Menu13MenuItem
        Get
            ' Returns the field itself rather than a copy, so a caller that changes the item's
            ' members changes the control on the page.
            Return Me._Menu13MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted partner of Menu13MenuItem, exposed through IMenu.Menu13MenuItemHilited with the
    ''' same design-time attributes.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu13MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu13MenuItemHilited
        Get
            Return Me._Menu13MenuItemHilited
        End Get
    End Property
#End Region
#Region "Menu6MenuItemCtl"
    ''' <summary>
    ''' Normal Menu6 item. Because the property is ReadOnly, callers can change the item through its
    ''' members but cannot swap in a different item.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu6MenuItem() As IMenu_Item Implements IMenu.Menu6MenuItem
        Get
            Return Me._Menu6MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted Menu6 item. It and Menu6MenuItem are separate fields, so updating one leaves the
    ''' other untouched.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu6MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu6MenuItemHilited
        Get
            Return Me._Menu6MenuItemHilited
        End Get
    End Property
#End Region
#Region "Menu10MenuItemCtl"
    ''' <summary>
    ''' The Implements clause ties this property to IMenu.Menu10MenuItem. Renaming the property
    ''' keeps that binding, but removing the clause leaves IMenu unimplemented and the class will
    ''' not compile.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu10MenuItem() As IMenu_Item Implements IMenu.Menu10MenuItem
        Get
            Return Me._Menu10MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted Menu10 item, returned as IMenu_Item_Highlighted so callers see only that
    ''' interface's members unless they cast.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu10MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu10MenuItemHilited
        Get
            Return Me._Menu10MenuItemHilited
        End Get
    End Property
#End Region
#Region "Menu11MenuItemCtl"
    ''' <summary>
    ''' Normal Menu11 item. The field's type must stay convertible to IMenu_Item whenever either
    ''' type is changed.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu11MenuItem() As IMenu_Item Implements IMenu.Menu11MenuItem
        Get
            Return Me._Menu11MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted Menu11 item. Like every getter here it does no lookup, so reading it costs no
    ''' more than reading the field.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu11MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu11MenuItemHilited
        Get
            Return Me._Menu11MenuItemHilited
        End Get
    End Property
#End Region
#Region "Menu12MenuItemCtl"
    ''' <summary>
    ''' Normal Menu12 item. It reports Nothing if no child control named _Menu12MenuItem exists.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu12MenuItem() As IMenu_Item Implements IMenu.Menu12MenuItem
        Get
            Return Me._Menu12MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted Menu12 item, the partner of the property above.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu12MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu12MenuItemHilited
        Get
            Return Me._Menu12MenuItemHilited
        End Get
    End Property
#End Region
#Region "Menu9MenuItemCtl"
    ''' <summary>
    ''' Normal Menu9 item. The region names carry a Ctl suffix that the properties themselves omit.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu9MenuItem() As IMenu_Item Implements IMenu.Menu9MenuItem
        Get
            Return Me._Menu9MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted Menu9 item, backed by _Menu9MenuItemHilited.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu9MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu9MenuItemHilited
        Get
            Return Me._Menu9MenuItemHilited
        End Get
    End Property
#End Region
#Region "Menu8MenuItemCtl"
    ''' <summary>
    ''' Normal Menu8 item, implementing IMenu.Menu8MenuItem.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu8MenuItem() As IMenu_Item Implements IMenu.Menu8MenuItem
        Get
            Return Me._Menu8MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted Menu8 item, implementing IMenu.Menu8MenuItemHilited.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu8MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu8MenuItemHilited
        Get
            Return Me._Menu8MenuItemHilited
        End Get
    End Property
#End Region
#Region "Menu3MenuItemCtl"
    ''' <summary>
    ''' Menu3 is the last pair. The pairs appear in the same order as the fields above, not in
    ''' numeric order.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu3MenuItem() As IMenu_Item Implements IMenu.Menu3MenuItem
        Get
            Return Me._Menu3MenuItem
        End Get
    End Property

    ''' <summary>
    ''' Highlighted Menu3 item; with it, all sixteen IMenu members are implemented.
    ''' </summary>
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Menu3MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu3MenuItemHilited
        Get
            Return Me._Menu3MenuItemHilited
        End Get
    End Property
#End Region
#End Region

#Region "Shortcut Properties"

    ''' <summary>
    ''' Profile typed as DefaultProfile for this control; the cast throws InvalidCastException on
    ''' any other profile type.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Application object typed as the Global.asax class, with the same cast rule.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

End Class
End Namespace
