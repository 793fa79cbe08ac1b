Namespace UI

''' <summary>
''' A menu entry: a LinkButton whose Text and RedirectUrl come from the plain attributes on the control's tag.
''' </summary>
Public Class Menu_Item
    Inherits BaseApplicationUserControl
    Implements IMenu_Item

    Protected _Button As BaseClasses.Web.UI.WebControls.LinkButton

    Public ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton Implements IMenu_Item.Button
        Get
            Return Me._Button
        End Get
    End Property

End Class

''' <summary>
''' The menu entry of the page being shown.
''' </summary>
Public Class Menu_Item_Highlighted
    Inherits BaseApplicationUserControl
    Implements IMenu_Item_Highlighted

    Protected _Button As BaseClasses.Web.UI.WebControls.LinkButton

    Public ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton Implements IMenu_Item_Highlighted.Button
        Get
            Return Me._Button
        End Get
    End Property

End Class

End Namespace
