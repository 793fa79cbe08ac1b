#If Not DESIGN Then
Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZenvoVo.UI
Imports ZenvoVo.UI.Controls

Namespace UI

''' <summary>
''' Pairs each menu entry with a plain item and a highlighted item, and declares entries 1, 6, 7, 8
''' and 9 only, so no other numbers can be reached through this interface.
''' </summary>
Public Interface IMenu
	ReadOnly Property Menu1MenuItem() As IMenu_Item

	''' <summary>
	''' Typed as IMenu_Item_Highlighted rather than IMenu_Item, so the plain and highlighted
	''' versions of one entry stay separate properties.
	''' </summary>
	ReadOnly Property Menu1MenuItemHilited() As IMenu_Item_Highlighted

	ReadOnly Property Menu6MenuItem() As IMenu_Item

	ReadOnly Property Menu6MenuItemHilited() As IMenu_Item_Highlighted

	ReadOnly Property Menu7MenuItem() As IMenu_Item

	ReadOnly Property Menu7MenuItemHilited() As IMenu_Item_Highlighted

	ReadOnly Property Menu8MenuItem() As IMenu_Item

	ReadOnly Property Menu8MenuItemHilited() As IMenu_Item_Highlighted

	ReadOnly Property Menu9MenuItem() As IMenu_Item

	ReadOnly Property Menu9MenuItemHilited() As IMenu_Item_Highlighted

End Interface

End Namespace
#End If
