Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

Partial Class Header

    '''<summary>
    '''Control _Logo.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected _Logo As Global.BaseClasses.Web.UI.WebControls.Image

#Region "ASP.global_asax"
    Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

    <System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.NotifyParentProperty(True)> _
    Public ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image Implements IHeader.Logo
        Get
            Return Me._Logo
        End Get
    End Property
End Class

End Namespace
