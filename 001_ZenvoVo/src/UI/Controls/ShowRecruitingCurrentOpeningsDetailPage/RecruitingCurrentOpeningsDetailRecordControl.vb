' Gives typed access to the controls of a record form that shows a
' RecruitingCurrentOpeningsDetailRecord's values in FieldValueLiteral controls rather than text
' boxes, and returns the record through the base class. Each of the six fields has a Literal label
' and a FieldValueLiteral value, and no validators are looked up. Every property reruns a
' recursive search from this control on each read and casts the result, so markup IDs and control
' types must match exactly.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils

Imports ZenvoVo.Business

#End Region


Namespace UI.Controls.ShowRecruitingCurrentOpeningsDetailPage

''' <summary>
''' As in a designable control, these attributes only affect design-time behaviour and the toolbox
''' tag, with {0} replaced by the registered tag prefix.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsDetailRecordControl runat=server></{0}:RecruitingCurrentOpeningsDetailRecordControl>")> _
Public Class RecruitingCurrentOpeningsDetailRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Runs AddSpecialEventHookUps before the control is on any page, so anything wired there must
    ''' not depend on Page.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"


#End Region

    Public ReadOnly Property RecruitingCurrentOpeningsDetailDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' As in every getter, a Nothing result from the lookup is returned as Nothing, so callers
    ''' setting Text should allow for it.
    ''' </summary>
    Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The value controls here are cast to FieldValueLiteral. A text box left in markup under the
    ''' ID ID1, or any other field ID, would make the cast throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    '''<summary>
    '''GetRecord returns a RecruitingCurrentOpeningsDetailRecord object populated with the data
    '''from the form.
    '''</summary>
    Public Function [GetRecord](ByVal readWrite As Boolean) As RecruitingCurrentOpeningsDetailRecord

        ' The readWrite flag goes straight to the base GetRecordData. A record of another type
        ' makes the cast throw, and Nothing comes back as Nothing.
        Return CType(Me.GetRecordData(readWrite), RecruitingCurrentOpeningsDetailRecord)

    End Function

    ''' <summary>
    ''' This hides the base Page instead of overriding it, so the BasePage type is seen only through
    ''' a reference of this class. The cast throws when the hosting page is not a BasePage and
    ''' passes Nothing through before the control joins a page.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
