' Defines two ASP.NET row controls for the edit-applicant page, one for a qualification row and
' one for an experience row, each derived from BaseApplicationRecordControl. Both follow the same
' shape: the constructor runs an empty hook-up routine, read-only properties find named child
' controls inside the row at the moment they are read, and two helpers expose the row's record and
' its page under more specific types. No state is held in fields, and each property reads the
' control tree afresh, so the child controls must already exist with matching IDs before a
' property is used. Loading and saving records is left to the base class, which is reached through
' GetRecordData.
Namespace UI.Controls.EditApplicantPage_TR

#Region "ApplicantQualificationTableControlRecordControl Class"

''' <summary>
''' The designer attributes do three things: they set the tag written when the control is dropped
''' from the toolbox, they keep nested markup as child controls rather than as properties, and they
''' pick the read-write designer. Together these let the row's fields be laid out as ordinary child
''' markup that the lookup properties below find by ID.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControlRecordControl runat=server></{0}:ApplicantQualificationTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ApplicantQualificationTableControlRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' The constructor runs before the control is in any control tree, so at this point Page is
  ''' Nothing and no child control from markup exists yet; anything added to the hook-up routine
  ''' must respect that.
  ''' </summary>
  Public Sub New()
    Me.AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' Empty hook-up routine, called once per instance from the constructor. It is not Overridable,
  ''' so the call in New always binds to this method even if a derived class declares one with the
  ''' same name.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

#Region "Helper Properties"

  ''' <summary>
  ''' Each property below searches the row's child controls with FindControlRecursively, using a
  ''' literal ID, and casts the result. Nothing is cached, so every read repeats the search, and
  ''' code that reads the same property many times pays for each search. The literal must match the
  ''' control's ID in the markup exactly, so renaming one without the other breaks the lookup.
  ''' </summary>
  Public ReadOnly Property ApplicantQualificationRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
    Get
      ' CType turns Nothing into Nothing, but it throws InvalidCastException if the found object
      ' is of another type, for instance a standard ASP.NET ImageButton that is not the
      ' BaseClasses type.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
    End Get
  End Property

  ''' <summary>
  ''' Typed as TableControlRadioButton, this is the row's selector; because the cast is to that
  ''' specific type, a plain RadioButton carrying this ID would fail the cast.
  ''' </summary>
  Public ReadOnly Property ApplicantQualificationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
  End Property

  ''' <summary>
  ''' The qualification code is a drop-down, and unlike the text fields below it has no
  ''' maximum-length validator among its lookups. Its validators are required, field value,
  ''' record-control custom and custom.
  ''' </summary>
  Public ReadOnly Property QualificationCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
    End Get
  End Property

  ''' <summary>
  ''' Validator lookups can return Nothing, so callers must test for Nothing before setting Enabled
  ''' or other members on the result.
  ''' </summary>
  Public ReadOnly Property QualificationCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property QualificationCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Two custom validators are looked up for each field, one typed RecordControlCustomValidator and
  ''' one CustomValidator, and each has its own ID.
  ''' </summary>
  Public ReadOnly Property QualificationCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property QualificationCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' A link control of the FvLlsHyperLink type, looked up alongside the drop-down. Its behaviour is
  ''' defined in that type, not here.
  ''' </summary>
  Public ReadOnly Property QualificationCodeFvLlsHyperLink() As FvLlsHyperLink
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFvLlsHyperLink"), FvLlsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' The text fields Degree and Explanations each come with five validator lookups: required,
  ''' maximum length, field value, record-control custom and custom.
  ''' </summary>
  Public ReadOnly Property Degree() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Degree"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property DegreeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' The maximum-length validator appears only for text boxes in this row, because the drop-down
  ''' has none.
  ''' </summary>
  Public ReadOnly Property DegreeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property DegreeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property DegreeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property DegreeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

#End Region

#Region "Helper Functions"

  ''' <summary>
  ''' Overloads adds a typed GetRecord beside any base member with the same name. It passes
  ''' readWrite straight to GetRecordData and casts the result, so the base must hold an
  ''' ApplicantQualificationRecord or Nothing for this row, or the cast throws InvalidCastException.
  ''' </summary>
  Public Overloads Function GetRecord(ByVal readWrite As Boolean) As Business.ApplicantQualificationRecord
    ' readWrite is not interpreted here; its meaning comes from GetRecordData in the base class.
    Return CType(Me.GetRecordData(readWrite), Business.ApplicantQualificationRecord)
  End Function

  ''' <summary>
  ''' Shadows hides the base Page with a property typed as BasePage, and code holding this control
  ''' through a base-class reference still gets the base property. The cast throws if the hosting
  ''' page does not derive from BaseClasses.Web.UI.BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' Before the control joins a page, MyBase.Page is Nothing and the cast passes Nothing
      ' through.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class

#End Region

#Region "ApplicantExperianceTableControlRecordControl Class"

''' <summary>
''' These are the same designer attributes as on the qualification row, listed in another order;
''' attribute order has no effect.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ApplicantExperianceTableControlRecordControl runat=server></{0}:ApplicantExperianceTableControlRecordControl>")> _
Public Class ApplicantExperianceTableControlRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' As with the qualification row, construction happens before the control joins a page, so the
  ''' hook-up routine runs with no Page and no children.
  ''' </summary>
  Public Sub New()
    Me.AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' Empty and non-overridable, matching the qualification row's hook-up routine, so the
  ''' constructor's call always reaches this method.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

#Region "Helper Properties"

  ''' <summary>
  ''' The lookups here follow the same pattern: a fresh recursive search by literal ID on each read,
  ''' then a CType cast that throws on a type mismatch and passes Nothing through.
  ''' </summary>
  Public ReadOnly Property ApplicantExperianceRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
    End Get
  End Property

  Public ReadOnly Property ApplicantExperianceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
  End Property

  ''' <summary>
  ''' Date12 and Date21 are text boxes, so unlike the drop-down they carry a maximum-length
  ''' validator. Each has the full set of five validators plus a link of the FvDsHyperLink type.
  ''' </summary>
  Public ReadOnly Property Date12() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property Date12RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property Date12TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property Date12FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Date12RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Date12CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This lookup is typed as FvDsHyperLink. There is one such link for Date12 and one for Date21,
  ''' each with its own ID, so changing one link's ID affects only its own field.
  ''' </summary>
  Public ReadOnly Property Date12FvDsHyperLink() As FvDsHyperLink
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12FvDsHyperLink"), FvDsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' Date21's lookups mirror Date12's one for one, each with the same suffixes after its own field
  ''' name.
  ''' </summary>
  Public ReadOnly Property Date21() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property Date21RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property Date21TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property Date21FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Date21RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Date21CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property Date21FvDsHyperLink() As FvDsHyperLink
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FvDsHyperLink"), FvDsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' Experiance and Explanation1 are plain text fields with the five validators and no companion
  ''' link.
  ''' </summary>
  Public ReadOnly Property Experiance() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Experiance"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ExperianceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ExperianceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ExperianceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ExperianceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExperianceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Explanation1 has the same five validator lookups as Experiance, each with its own ID prefix.
  ''' </summary>
  Public ReadOnly Property Explanation1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property Explanation1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property Explanation1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property Explanation1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Explanation1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Explanation1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

#End Region

#Region "Helper Functions"

  ''' <summary>
  ''' Typed accessor for this row's record. The base GetRecordData result is cast to
  ''' ApplicantExperianceRecord with readWrite passed through unchanged, so a record of another type
  ''' throws and Nothing stays Nothing.
  ''' </summary>
  Public Overloads Function GetRecord(ByVal readWrite As Boolean) As Business.ApplicantExperianceRecord
    Return CType(Me.GetRecordData(readWrite), Business.ApplicantExperianceRecord)
  End Function

  ''' <summary>
  ''' This is the same shadowed Page as on the qualification row. It is typed to BasePage and
  ''' visible only through references of this class's type, and it throws if the hosting page is not
  ''' a BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class

#End Region

End Namespace
