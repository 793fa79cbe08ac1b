' Gives typed access to the controls of the recruiter edit form: the dialog icon and title, plus
' RecruiterCode, RecruiterName and Notes, each with a label, a FieldValueTextBox and five
' validators. Every property finds its child by an ID equal to its own name and casts it, with no
' caching, so each read searches again. GetRecord converts the base class's record data to a
' RecruitingRecruiterRecord, and Page returns the host page as a BasePage.
#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls

Imports ZenvoVo.Business
Imports ZenvoVo.Data

#End Region


Namespace UI.Controls.EditRecruitingRecruiterPage
  
''' <summary>
''' These attributes set nested-content persistence, the read-write design-time designer, and the
''' toolbox tag template, in which {0} becomes the tag prefix.
''' </summary>
<System.Web.UI.PersistChildren(True)> _
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<System.Web.UI.ToolboxData("<{0}:RecruitingRecruiterRecordControl runat=server></{0}:RecruitingRecruiterRecordControl>")> _
Public Class RecruitingRecruiterRecordControl
  Inherits BaseApplicationRecordControl

#Region "Constructors"

  ''' <summary>
  ''' Base construction runs before AddSpecialEventHookUps, so that method always sees a fully
  ''' constructed base.
  ''' </summary>
  Public Sub New()

    MyBase.New()
    Me.AddSpecialEventHookUps
  End Sub
  
#End Region

  
  ''' <summary>
  ''' The body is empty, so no extra handlers are attached; anything added here runs once per
  ''' instance inside the constructor.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
    
  End Sub
  
#Region "Event Handlers"

#End Region

#Region "Helper Functions"

  
#End Region

#Region "Properties"

  ''' <summary>
  ''' The string passed to the lookup must equal the child's ID; renaming either one alone breaks
  ''' the match.
  ''' </summary>
  Public ReadOnly Property RecruitingRecruiterDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get    
      ' Throws InvalidCastException if the found control is not an Image; a Nothing result passes
      ' through CType unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterDialogIcon"),BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  Public ReadOnly Property RecruitingRecruiterDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterDialogTitle"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Each field has a Literal label whose ID is the field name plus Label.
  ''' </summary>
  Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The input box's ID is the bare field name. Its five validators append RequiredFieldValidator,
  ''' TextBoxMaxLengthValidator, FieldValueValidator, RecordControlCustomValidator and
  ''' CustomValidator to that name.
  ''' </summary>
  Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Validator properties differ only in the ID and type cast. A new validator needs a property of
  ''' this same shape and a matching ID.
  ''' </summary>
  Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterNameLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameLabel"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' RecruiterName repeats the RecruiterCode pattern of label, text box and five validators.
  ''' </summary>
  Public ReadOnly Property RecruiterName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterName"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property RecruiterNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property RecruiterNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Notes follows the same pattern; its properties are the last of the field lookups in this
  ''' control.
  ''' </summary>
  Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property NotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property NotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property NotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property NotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property NotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


#End Region

	
#Region "Methods"
  
  ''' <summary>
  ''' Calls the base GetRecordData with readWrite unchanged and narrows the IRecord to
  ''' RecruitingRecruiterRecord.
  ''' </summary>
  Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingRecruiterRecord
    Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
    ' When there is no record data, Nothing goes back to the caller instead of an exception.
    If record Is Nothing Then
      Return Nothing
    Else
      ' An IRecord of any other type makes this cast throw InvalidCastException.
      Return CType(record, ZenvoVo.Business.RecruitingRecruiterRecord)
    End If    
  End Function
  
  ''' <summary>
  ''' Shadows, not Overrides: only references typed as this class see the BasePage-typed Page.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' Throws InvalidCastException if the host page is not a BasePage, and yields Nothing before
      ' the control is added to a page.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property
  
#End Region

End Class

End Namespace
