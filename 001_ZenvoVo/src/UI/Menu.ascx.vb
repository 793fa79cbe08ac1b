Option Strict On
Option Explicit On

Namespace UI

''' <summary>The menu of the recruiting pages: each item is shown plain, or highlighted on its own page.</summary>
Public Class Menu
    Inherits BaseClasses.Web.UI.BaseMenuControl
    Implements IMenu

    ''' <summary>
    ''' Menu1MenuItem and Menu1MenuItemHilited are the plain and highlighted controls for the same
    ''' entry. Each getter looks the control up by its ID again on every read, with nothing cached.
    ''' </summary>
    Public ReadOnly Property Menu1MenuItem() As IMenu_Item Implements IMenu.Menu1MenuItem
        Get
            ' If the lookup yields Nothing, CType passes Nothing through to the caller. A control
            ' with this ID that does not implement IMenu_Item makes the cast throw
            ' InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu1MenuItem"), IMenu_Item)
        End Get
    End Property

    Public ReadOnly Property Menu1MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu1MenuItemHilited
        Get
            ' The highlighted twin is cast to IMenu_Item_Highlighted rather than IMenu_Item, so
            ' the two IDs must name controls of the matching kinds.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu1MenuItemHilited"), IMenu_Item_Highlighted)
        End Get
    End Property

    ''' <summary>
    ''' Menu6 through Menu9 repeat the same plain and highlighted pattern. Each property's string
    ''' must match the control ID in the markup exactly.
    ''' </summary>
    Public ReadOnly Property Menu6MenuItem() As IMenu_Item Implements IMenu.Menu6MenuItem
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu6MenuItem"), IMenu_Item)
        End Get
    End Property

    Public ReadOnly Property Menu6MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu6MenuItemHilited
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu6MenuItemHilited"), IMenu_Item_Highlighted)
        End Get
    End Property

    Public ReadOnly Property Menu7MenuItem() As IMenu_Item Implements IMenu.Menu7MenuItem
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu7MenuItem"), IMenu_Item)
        End Get
    End Property

    Public ReadOnly Property Menu7MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu7MenuItemHilited
        Get
            ' A renamed control makes its property return Nothing, or makes the cast fail, with no
            ' error at build time.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu7MenuItemHilited"), IMenu_Item_Highlighted)
        End Get
    End Property

    Public ReadOnly Property Menu8MenuItem() As IMenu_Item Implements IMenu.Menu8MenuItem
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu8MenuItem"), IMenu_Item)
        End Get
    End Property

    Public ReadOnly Property Menu8MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu8MenuItemHilited
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu8MenuItemHilited"), IMenu_Item_Highlighted)
        End Get
    End Property

    Public ReadOnly Property Menu9MenuItem() As IMenu_Item Implements IMenu.Menu9MenuItem
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu9MenuItem"), IMenu_Item)
        End Get
    End Property

    Public ReadOnly Property Menu9MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu9MenuItemHilited
        Get
            ' This is the last pair; a new menu entry needs both properties and matching IMenu
            ' members.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Menu9MenuItemHilited"), IMenu_Item_Highlighted)
        End Get
    End Property

End Class

End Namespace
