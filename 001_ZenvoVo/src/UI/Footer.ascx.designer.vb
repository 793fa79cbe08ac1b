Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

Partial Class Footer

    '''<summary>
    '''Control _Copyright.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected _Copyright As Global.BaseClasses.Web.UI.WebControls.Literal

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

    <System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal Implements IFooter.Copyright
        Get
            Return Me._Copyright
        End Get
    End Property

End Class

End Namespace
