#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Collections.Generic

#End Region

Namespace UI.Controls.AddRecruitingJobPage

#Region "RecruitingJobRecordControl"

#Region "Class Declaration"

  '''<summary>
  '''Auto-generated class for controls of type AddRecruitingJobPage.RecruitingJobRecordControl
  '''that provides the following public properties to access all the UI elements used on this control:
  ''' <list type="table">
  ''' <listheader>Property</listheader>
  ''' <item>RecruitingJobDialogIcon</item>
  ''' <item>RecruitingJobDialogTitle</item>
  ''' <item>JobCodeLabel</item>
  ''' <item>JobCode</item>
  ''' <item>JobCodeRequiredFieldValidator</item>
  ''' <item>JobCodeTextBoxMaxLengthValidator</item>
  ''' <item>JobCodeFieldValueValidator</item>
  ''' <item>JobCodeRecordControlCustomValidator</item>
  ''' <item>JobCodeCustomValidator</item>
  ''' <item>JobNameLabel</item>
  ''' <item>JobName</item>
  ''' <item>JobNameRequiredFieldValidator</item>
  ''' <item>JobNameTextBoxMaxLengthValidator</item>
  ''' <item>JobNameFieldValueValidator</item>
  ''' <item>JobNameRecordControlCustomValidator</item>
  ''' <item>JobNameCustomValidator</item>
  ''' <item>JobTypeCodeLabel</item>
  ''' <item>JobTypeCode</item>
  ''' <item>JobTypeCodeRequiredFieldValidator</item>
  ''' <item>JobTypeCodeTextBoxMaxLengthValidator</item>
  ''' <item>JobTypeCodeFieldValueValidator</item>
  ''' <item>JobTypeCodeRecordControlCustomValidator</item>
  ''' <item>JobTypeCodeCustomValidator</item>
  ''' <item>JobQualificationsLabel</item>
  ''' <item>JobQualifications</item>
  ''' <item>JobQualificationsRequiredFieldValidator</item>
  ''' <item>JobQualificationsTextBoxMaxLengthValidator</item>
  ''' <item>JobQualificationsFieldValueValidator</item>
  ''' <item>JobQualificationsRecordControlCustomValidator</item>
  ''' <item>JobQualificationsCustomValidator</item>
  ''' <item>JobDescriptionLabel</item>
  ''' <item>JobDescription</item>
  ''' <item>JobDescriptionRequiredFieldValidator</item>
  ''' <item>JobDescriptionTextBoxMaxLengthValidator</item>
  ''' <item>JobDescriptionFieldValueValidator</item>
  ''' <item>JobDescriptionRecordControlCustomValidator</item>
  ''' <item>JobDescriptionCustomValidator</item>
  ''' <item>HoursLabel</item>
  ''' <item>Hours</item>
  ''' <item>HoursRequiredFieldValidator</item>
  ''' <item>HoursTextBoxMaxLengthValidator</item>
  ''' <item>HoursFieldValueValidator</item>
  ''' <item>HoursRecordControlCustomValidator</item>
  ''' <item>HoursCustomValidator</item>
  ''' <item>SalaryLabel</item>
  ''' <item>Salary</item>
  ''' <item>SalaryRequiredFieldValidator</item>
  ''' <item>SalaryTextBoxMaxLengthValidator</item>
  ''' <item>SalaryFieldValueValidator</item>
  ''' <item>SalaryRecordControlCustomValidator</item>
  ''' <item>SalaryCustomValidator</item>
  ''' </list>
  '''</summary>
  <System.Web.UI.ToolboxData("<{0}:RecruitingJobRecordControl runat=server></{0}:RecruitingJobRecordControl>")> _
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <System.Web.UI.PersistChildren(True)> _
  Public Class RecruitingJobRecordControl
  
    Inherits ZenvoVo.UI.BaseApplicationRecordControl
  
#End Region

    ''' <summary>
    ''' Visual Basic runs the implicit parameterless base constructor first, then this hook-up call.
    ''' The markup parser has not yet added the child controls at this point, so
    ''' AddSpecialEventHookUps cannot reach them through the shortcut properties below. Each of
    ''' those properties would return Nothing if called here.
    ''' </summary>
    Public Sub New()
      AddSpecialEventHookUps()
    End Sub

#Region "Event Handler"

    ''' <summary>
    ''' This is an empty hook-up point, called once per instance from the constructor. Page controls
    ''' are rebuilt on every request, so anything wired here is wired again on each request rather
    ''' than carried over from the last one.
    ''' </summary>
    Public Sub  AddSpecialEventHookUps()
    End Sub

#End Region  

#Region "Shortcut Properties"

    ''' <summary>
    ''' Every shortcut property below follows one pattern. On each access it searches this control's
    ''' subtree by an ID string, with no caching, then casts the result. If no control has that ID,
    ''' the search yields Nothing and CType passes Nothing through. If a control with that ID has
    ''' another type, CType throws InvalidCastException. Code that reads the same property many
    ''' times repeats the search each time, so keep the result in a local variable.
    ''' </summary>
    Public ReadOnly Property RecruitingJobDialogIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        ' The ID string must match the control's ID in the markup exactly. If one is renamed
        ' without the other, this property returns Nothing instead of failing at compile time.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobDialogIcon"),BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property
    ''' <summary>
    ''' The dialog title is cast to a Literal. Replacing it in the markup with a control of another
    ''' type makes this getter throw on first access.
    ''' </summary>
    Public ReadOnly Property RecruitingJobDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobDialogTitle"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    ''' <summary>
    ''' From here on, each of the seven job fields (JobCode, JobName, JobTypeCode,
    ''' JobQualifications, JobDescription, Hours and Salary) gets the same seven properties in the
    ''' same order: a Literal label, a FieldValueTextBox, and five validators. Adding a field means
    ''' adding all seven, with IDs prefixed by the field's name.
    ''' </summary>
    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    ''' <summary>
    ''' Returns the text box control itself, not the job code. Callers read or set the control to
    ''' reach the entered value.
    ''' </summary>
    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    ''' <summary>
    ''' Each of a field's five validators is found by its own ID. A page that omits one makes only
    ''' that property return Nothing, while the field's other validators still resolve.
    ''' </summary>
    Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public ReadOnly Property JobCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    ''' <summary>
    ''' FieldValueValidator, RecordControlCustomValidator and CustomValidator are distinct types.
    ''' Pointing one of these properties at another validator's ID makes the cast throw rather than
    ''' return Nothing.
    ''' </summary>
    Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    ''' <summary>
    ''' RecordControlCustomValidator is a separate type from the plain CustomValidator that follows.
    ''' The two properties cannot share one ID.
    ''' </summary>
    Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    ''' <summary>
    ''' The plain CustomValidator is the last of the five per field. Where it is absent from the
    ''' markup this returns Nothing, so code that uses it must check first.
    ''' </summary>
    Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    ''' <summary>
    ''' JobNameLabel and JobCodeLabel are both Literals. Because the types match, a copied property
    ''' with a stale ID string would not throw; it would quietly return the other field's label.
    ''' </summary>
    Public ReadOnly Property JobNameLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameLabel"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    ''' <summary>
    ''' The same risk applies to the text boxes. Every field's box is a FieldValueTextBox, so a
    ''' wrong ID here would return another field's box without any error.
    ''' </summary>
    Public ReadOnly Property JobName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobName"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    Public ReadOnly Property JobNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public ReadOnly Property JobNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    Public ReadOnly Property JobNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    Public ReadOnly Property JobNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    Public ReadOnly Property JobNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    Public ReadOnly Property JobTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeLabel"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    ''' <summary>
    ''' JobTypeCode is entered as free text in a FieldValueTextBox, not chosen from a list. This
    ''' control only locates the validators below and adds no checking logic of its own.
    ''' </summary>
    Public ReadOnly Property JobTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCode"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    Public ReadOnly Property JobTypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public ReadOnly Property JobTypeCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    Public ReadOnly Property JobTypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    Public ReadOnly Property JobTypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    Public ReadOnly Property JobTypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    Public ReadOnly Property JobQualificationsLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsLabel"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    ''' <summary>
    ''' JobQualifications and JobDescription use the same FieldValueTextBox type as the short code
    ''' fields. Nothing in this property limits their length.
    ''' </summary>
    Public ReadOnly Property JobQualifications() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualifications"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    Public ReadOnly Property JobQualificationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    ''' <summary>
    ''' The max-length validator is a separate control from the required-field validator. Each one
    ''' can therefore be found, and be missing, independently of the other.
    ''' </summary>
    Public ReadOnly Property JobQualificationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    Public ReadOnly Property JobQualificationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    Public ReadOnly Property JobQualificationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    Public ReadOnly Property JobQualificationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescription"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    ''' <summary>
    ''' Required-field validators are looked up for the long text fields too. This property only
    ''' finds the validator and does not enable or disable it.
    ''' </summary>
    Public ReadOnly Property JobDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public ReadOnly Property JobDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    Public ReadOnly Property JobDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    Public ReadOnly Property JobDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    Public ReadOnly Property JobDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    Public ReadOnly Property HoursLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursLabel"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    ''' <summary>
    ''' Hours is typed as a text box like the other fields, so its value arrives as text. No numeric
    ''' parsing happens anywhere in this class.
    ''' </summary>
    Public ReadOnly Property Hours() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Hours"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    Public ReadOnly Property HoursRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public ReadOnly Property HoursTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    Public ReadOnly Property HoursFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    Public ReadOnly Property HoursRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    Public ReadOnly Property HoursCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    Public ReadOnly Property SalaryLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryLabel"),BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    ''' <summary>
    ''' Salary follows the same text-box pattern as Hours. Neither property converts or range-checks
    ''' a number.
    ''' </summary>
    Public ReadOnly Property Salary() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Salary"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    Public ReadOnly Property SalaryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public ReadOnly Property SalaryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    Public ReadOnly Property SalaryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    Public ReadOnly Property SalaryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    ''' <summary>
    ''' This is the last of the 51 shortcut properties: the two dialog controls plus seven for each
    ''' of the seven fields.
    ''' </summary>
    Public ReadOnly Property SalaryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Gets the record held by the base class through GetRecordData, passing readWrite unchanged,
    ''' and returns it typed as RecruitingJobRecord so callers can reach its columns directly.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingJobRecord
      Dim record As BaseClasses.IRecord = GetRecordData(readWrite)
      ' With no record bound, Nothing is returned before the cast is attempted. Callers must check
      ' for Nothing before reading any field.
      If record Is Nothing Then
        Return Nothing
      End If
      ' A bound record that is not a RecruitingJobRecord makes CType throw InvalidCastException
      ' here instead of returning Nothing.
      Return CType(record, ZenvoVo.Business.RecruitingJobRecord)
    End Function

    ''' <summary>
    ''' Shadows hides the inherited Page only when the member is reached through a
    ''' RecruitingJobRecordControl reference. Code holding a base-class reference still gets the
    ''' untyped base Page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        ' Before the control is placed on a page, the base Page is Nothing and CType passes it
        ' through. A hosting page that does not derive from BasePage throws InvalidCastException.
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property
#End Region

  End Class

#End Region

End Namespace
