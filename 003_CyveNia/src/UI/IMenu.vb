Namespace UI

''' <summary>
''' The five menu entries of the part's menu, each as an item and as its highlighted form.
''' </summary>
Public Interface IMenu

	ReadOnly Property Menu1MenuItem() As IMenu_Item
	ReadOnly Property Menu1MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu2MenuItem() As IMenu_Item
	ReadOnly Property Menu2MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu3MenuItem() As IMenu_Item
	ReadOnly Property Menu3MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu4MenuItem() As IMenu_Item
	ReadOnly Property Menu4MenuItemHilited() As IMenu_Item_Highlighted
	ReadOnly Property Menu5MenuItem() As IMenu_Item
	ReadOnly Property Menu5MenuItemHilited() As IMenu_Item_Highlighted
End Interface

End Namespace
