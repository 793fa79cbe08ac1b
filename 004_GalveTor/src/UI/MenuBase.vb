' Declares the menu contracts. IMenu exposes eight numbered entries, each in a plain variant and a
' highlighted variant. Four item interfaces each expose only a single LinkButton named Button.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI

Imports GalveTor.UI
Imports GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage

#End Region

  
Namespace UI


#Region "Interface for 'Menu'"


Public Interface IMenu

	''' <summary>
	''' Every entry is a pair of properties, one typed as IMenu_Item and one as
	''' IMenu_Item_Highlighted. An implementer therefore supplies both a plain and a highlighted
	''' item for each of the eight numbers.
	''' </summary>
	ReadOnly Property Menu13MenuItem() As IMenu_Item
	ReadOnly Property Menu13MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu6MenuItem() As IMenu_Item
	ReadOnly Property Menu6MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu10MenuItem() As IMenu_Item
	ReadOnly Property Menu10MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu11MenuItem() As IMenu_Item
	ReadOnly Property Menu11MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu12MenuItem() As IMenu_Item
	ReadOnly Property Menu12MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu9MenuItem() As IMenu_Item
	ReadOnly Property Menu9MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu8MenuItem() As IMenu_Item
	ReadOnly Property Menu8MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu3MenuItem() As IMenu_Item
	ReadOnly Property Menu3MenuItemHilited() As IMenu_Item_Highlighted
End Interface

Public Interface IMenu_Item

	ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
End Interface
''' <summary>
''' The vertical and highlighted variants repeat the same single Button member. This keeps
''' horizontal, vertical and highlighted items as distinct types that share an identical shape.
''' </summary>
Public Interface IMenu_ItemVertical

	ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
End Interface
Public Interface IMenu_Item_Highlighted

	ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
End Interface
Public Interface IMenu_Item_HighlightedVertical

	ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
End Interface

#End Region

End Namespace
