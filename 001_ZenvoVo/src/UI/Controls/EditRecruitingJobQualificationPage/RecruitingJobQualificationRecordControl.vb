' Edit control for one job-qualification record. Typed read-only properties locate the dialog's
' icon and title, and for each of the job code, qualification code and degree fields a label, a
' text box and five validators, all found by ID in this control's child tree on every access.
' GetRecord narrows the base class's record data to a RecruitingJobQualificationRecord. The Page
' property exposes the hosting page as a BasePage. The constructor runs AddSpecialEventHookUps,
' which is the place for extra event wiring.
Option Strict On
Imports System
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.ComponentModel.Design
Imports ZenvoVo.Business
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZenvoVo.UI


Namespace UI.Controls.EditRecruitingJobQualificationPage


''' <summary>
''' ToolboxData gives the tag written when the control is dropped onto a page, PersistChildren(True)
''' keeps nested markup as child controls, and the designer attribute selects the read-write
''' designer for design view.
''' </summary>
<System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:RecruitingJobQualificationRecordControl runat=server></{0}:RecruitingJobQualificationRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class RecruitingJobQualificationRecordControl
        Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Event wiring runs during construction, before the control joins the page tree, so it cannot
    ''' yet reach child controls declared in markup.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Left empty; event handlers needed beyond those of BaseApplicationRecordControl belong here,
    ''' since the constructor calls it for every instance.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

    '''<summary>
    '''RecruitingJobQualificationDialogIcon control.
    '''</summary>
    Public ReadOnly Property RecruitingJobQualificationDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Each access searches the child control tree for the ID again instead of caching, so
            ' code that touches a control many times should keep it in a local. If the search
            ' yields Nothing, CType passes Nothing through; if a control with this ID has another
            ' type, CType throws InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    '''<summary>
    '''RecruitingJobQualificationDialogTitle control.
    '''</summary>
    Public ReadOnly Property RecruitingJobQualificationDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The ID string must match the markup exactly; the compiler cannot catch a control
            ' renamed there, only the lookup at run time will.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''JobCodeLabel control.
    '''</summary>
    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The cast is to the framework's own Literal, so the markup must declare that type; a
            ' plain ASP.NET literal with this ID would make the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''JobCode control.
    '''</summary>
    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' JobCode is the input the five JobCode validator properties below are named after;
            ' the tie between each validator and this text box lives in the markup, not in these
            ' properties.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>
    '''JobCodeRequiredFieldValidator control.
    '''</summary>
    Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' This cast needs the framework's RequiredFieldValidator, not the ASP.NET class of the
            ' same name in System.Web.UI.WebControls.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>
    '''JobCodeTextBoxMaxLengthValidator control.
    '''</summary>
    Public ReadOnly Property JobCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Exposed as its own typed property so page code can reach this validator's members
            ' without casting at the call site.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>
    '''JobCodeFieldValueValidator control.
    '''</summary>
    Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>
    '''JobCodeRecordControlCustomValidator control.
    '''</summary>
    Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' RecordControlCustomValidator and CustomValidator are distinct types here, so a
            ' markup control of one type under the other's ID makes the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>
    '''JobCodeCustomValidator control.
    '''</summary>
    Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeLabel control.
    '''</summary>
    Public ReadOnly Property QualificationCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''QualificationCode control.
    '''</summary>
    Public ReadOnly Property QualificationCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The qualification code group repeats the job code pattern with its own IDs; a
            ' control copied from the job code group must have its prefix changed, or this lookup
            ' by ID misses it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeRequiredFieldValidator control.
    '''</summary>
    Public ReadOnly Property QualificationCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeTextBoxMaxLengthValidator control.
    '''</summary>
    Public ReadOnly Property QualificationCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeFieldValueValidator control.
    '''</summary>
    Public ReadOnly Property QualificationCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeRecordControlCustomValidator control.
    '''</summary>
    Public ReadOnly Property QualificationCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeCustomValidator control.
    '''</summary>
    Public ReadOnly Property QualificationCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>
    '''DegreeLabel control.
    '''</summary>
    Public ReadOnly Property DegreeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''Degree control.
    '''</summary>
    Public ReadOnly Property Degree() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Degree has the same label, text box and five validators as the other two fields,
            ' each found by its own ID string.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Degree"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>
    '''DegreeRequiredFieldValidator control.
    '''</summary>
    Public ReadOnly Property DegreeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>
    '''DegreeTextBoxMaxLengthValidator control.
    '''</summary>
    Public ReadOnly Property DegreeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>
    '''DegreeFieldValueValidator control.
    '''</summary>
    Public ReadOnly Property DegreeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>
    '''DegreeRecordControlCustomValidator control.
    '''</summary>
    Public ReadOnly Property DegreeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>
    '''DegreeCustomValidator control.
    '''</summary>
    Public ReadOnly Property DegreeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Last of the field lookups; any field added to the markup needs a property of this
            ' shape with its exact ID and control type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Fetches the bound record through the base class's GetRecordData, forwarding readWrite
    ''' unchanged, and narrows it to the job-qualification record type.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingJobQualificationRecord
        Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' No record yields Nothing rather than an exception, so callers must check the result.
        If rec Is Nothing Then
            Return Nothing
        End If
        ' A record of any other IRecord type makes this cast throw InvalidCastException.
        Return CType(rec, ZenvoVo.Business.RecruitingJobQualificationRecord)
    End Function

    ''' <summary>
    ''' Shadows hides the inherited Page only when called through this class; code holding the
    ''' control as a base type still gets the untyped Page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Throws InvalidCastException if the hosting page does not derive from BasePage; a
            ' control not yet on a page gives Nothing.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class
    
End Namespace
