Option Strict On
Option Explicit On

Namespace UI

''' <summary>
''' Exposes five menu entries, each as a plain and a highlighted item, through read-only properties
''' that implement IMenu. Each property hands back its Protected field unchanged, typed as the
''' interface. The Init handler only calls the empty InitializeComponent, so no menu state is built
''' in this class.
''' </summary>
Public Class Menu
	Inherits BaseClasses.Web.UI.BaseMenuControl
	Implements CyveNia.UI.IMenu

	#Region "Section 1: Do not modify this section."
	
        ''' <summary>
        ''' Backing field for Menu1MenuItem. Because it is Protected, a derived class can set it,
        ''' and the property returns whatever it holds at the moment of the call.
        ''' </summary>
        Protected _Menu1MenuItem As Menu_Item
    
	''' <summary>
	''' The Menu 1 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu1MenuItem() As IMenu_Item Implements IMenu.Menu1MenuItem
		Get
			' Option Strict On allows this return without a cast only because Menu_Item widens to
			' IMenu_Item. The field's type must therefore keep implementing that interface, or
			' this line stops compiling.
			Return _Menu1MenuItem
		End Get
	End Property
		
        
        ''' <summary>
        ''' Backing field for the highlighted form of menu 1, kept apart from _Menu1MenuItem so each
        ''' display state has its own item.
        ''' </summary>
        Protected _Menu1MenuItemHilited as Menu_Item_Highlighted
    
	''' <summary>
	''' The highlighted Menu 1 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu1MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu1MenuItemHilited
		Get
			' Returns the stored item as IMenu_Item_Highlighted. Like the plain getter, this
			' compiles under Option Strict only because Menu_Item_Highlighted widens to that
			' interface.
			Return _Menu1MenuItemHilited
		End Get
	End Property
		
        
        ''' <summary>
        ''' Backing field for Menu2MenuItem, in the same plain-and-highlighted pairing as menu 1.
        ''' </summary>
        Protected _Menu2MenuItem As Menu_Item
    
	''' <summary>
	''' The Menu 2 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu2MenuItem() As IMenu_Item Implements IMenu.Menu2MenuItem
		Get
			' Returns the field as stored, with no check or creation, so a caller gets Nothing
			' while the field is unset.
			Return _Menu2MenuItem
		End Get
	End Property
		
        
        ''' <summary>
        ''' Highlighted counterpart of _Menu2MenuItem.
        ''' </summary>
        Protected _Menu2MenuItemHilited as Menu_Item_Highlighted
    
	''' <summary>
	''' The highlighted Menu 2 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu2MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu2MenuItemHilited
		Get
			Return _Menu2MenuItemHilited
		End Get
	End Property
		
        
        ''' <summary>
        ''' Backing field for Menu3MenuItem, paired with _Menu3MenuItemHilited below.
        ''' </summary>
        Protected _Menu3MenuItem As Menu_Item
    
	''' <summary>
	''' The Menu 3 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu3MenuItem() As IMenu_Item Implements IMenu.Menu3MenuItem
		Get
			Return _Menu3MenuItem
		End Get
	End Property
		
        
        Protected _Menu3MenuItemHilited as Menu_Item_Highlighted
    
	''' <summary>
	''' The highlighted Menu 3 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu3MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu3MenuItemHilited
		Get
			Return _Menu3MenuItemHilited
		End Get
	End Property
		
        
        ''' <summary>
        ''' Backing field for Menu4MenuItem, paired with _Menu4MenuItemHilited below.
        ''' </summary>
        Protected _Menu4MenuItem As Menu_Item
    
	''' <summary>
	''' The Menu 4 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu4MenuItem() As IMenu_Item Implements IMenu.Menu4MenuItem
		Get
			Return _Menu4MenuItem
		End Get
	End Property
		
        
        Protected _Menu4MenuItemHilited as Menu_Item_Highlighted
    
	''' <summary>
	''' The highlighted Menu 4 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu4MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu4MenuItemHilited
		Get
			Return _Menu4MenuItemHilited
		End Get
	End Property
		
        
        ''' <summary>
        ''' Backing field for Menu5MenuItem, the last of the five pairs IMenu requires.
        ''' </summary>
        Protected _Menu5MenuItem As Menu_Item
    
	''' <summary>
	''' The Menu 5 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu5MenuItem() As IMenu_Item Implements IMenu.Menu5MenuItem
		Get
			Return _Menu5MenuItem
		End Get
	End Property
		
        
        Protected _Menu5MenuItemHilited as Menu_Item_Highlighted
    
	''' <summary>
	''' The highlighted Menu 5 menu item.
	''' </summary>
    <System.ComponentModel.Category("Behavior")> _
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.NotifyParentProperty(True)> _
    <System.ComponentModel.DefaultValue("")> _
	Public ReadOnly Property Menu5MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu5MenuItemHilited
		Get
			' Like the other getters, this returns the field unchanged, so callers share the same
			' item instance rather than getting a new one.
			Return _Menu5MenuItemHilited
		End Get
	End Property
		
        
		
    ''' <summary>
    ''' Casts the request's profile to DefaultProfile. CType throws InvalidCastException if the
    ''' configured profile is of any other type.
    ''' </summary>
    Protected ReadOnly Property [Profile]() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    ''' <summary>
    ''' Gives typed access to the running application object as ASP.global_asax, the class built
    ''' from the site's Global.asax, so its members can be used without a cast at each call.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' CType throws InvalidCastException if the current application instance is not of that
            ' type.
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
		
    	
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

    End Sub

    ''' <summary>
    '''  This method is called on every request processed by the Web Server.
    ''' </summary>
    Private Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Init

        ' CODEGEN:BEGIN
               
        InitializeComponent()

        ' CODEGEN:END
        
        ' Code here will be called on every request.

    End Sub

	#End Region
	
End Class

End Namespace
