' Gives typed access to the controls of the add form for a current-openings record. These are the
' dialog icon and title plus the ID, Date, Title and Explantions fields, each with a label, a
' FieldValueTextBox and five validators; Date1 also has a hyperlink. Each property finds one child
' control by an ID equal to its own name and casts it to the expected type. Nothing is cached, so
' every read searches again. GetRecord narrows the base class's record data to a
' RecruitingCurrentOpeningsRecord, and Page returns the host page as a BasePage.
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


Namespace UI.Controls.AddRecruitingCurrentOpeningsPage
  
''' <summary>
''' PersistChildren(True) keeps nested child controls as markup content. The Designer attribute
''' gives the control the read-write designer at design time. ToolboxData is the tag emitted from
''' the toolbox, with {0} replaced by the registered tag prefix.
''' </summary>
<System.Web.UI.PersistChildren(True)> _
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsRecordControl runat=server></{0}:RecruitingCurrentOpeningsRecordControl>")> _
Public Class RecruitingCurrentOpeningsRecordControl
  Inherits BaseApplicationRecordControl

#Region "Constructors"

  ''' <summary>
  ''' Runs base construction first, then AddSpecialEventHookUps, so any wiring placed there happens
  ''' once per instance, after the base is set up.
  ''' </summary>
  Public Sub New()

    MyBase.New()
    Me.AddSpecialEventHookUps
  End Sub
  
#End Region

  
  ''' <summary>
  ''' The body is empty, so construction attaches no extra handlers. Code added here runs inside the
  ''' constructor, before the control is added to a page, so Page is still Nothing at that point.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
    
  End Sub
  
#Region "Event Handlers"

#End Region

#Region "Helper Functions"

  
#End Region

#Region "Properties"

  ''' <summary>
  ''' The ID string in each lookup must match the child control's ID exactly, or the property cannot
  ''' find it.
  ''' </summary>
  Public ReadOnly Property RecruitingCurrentOpeningsDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get    
      ' CType passes Nothing through without error, but throws InvalidCastException if a control
      ' with this ID exists and is not an Image.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDialogIcon"),BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  Public ReadOnly Property RecruitingCurrentOpeningsDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDialogTitle"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The label's ID has no 1 suffix while its text box's ID does (ID1), so both IDs must be used
  ''' exactly as written.
  ''' </summary>
  Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Typed as FieldValueTextBox, so callers reach that type's members without casting again.
  ''' </summary>
  Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' The five validator properties per field differ only in the ID searched for and the type cast
  ''' to. Adding a validator means adding a property of the same shape with a matching ID.
  ''' </summary>
  Public ReadOnly Property ID1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ID1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1TextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ID1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ID1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ID1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Date1 is typed as a FieldValueTextBox like the other inputs, so this property does no date
  ''' handling of its own.
  ''' </summary>
  Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Only the Date field exposes an FvDsHyperLink; it uses the same name-matched lookup and cast as
  ''' the other children.
  ''' </summary>
  Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"),FvDsHyperLink)
    End Get
  End Property

  Public ReadOnly Property TitleLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleLabel"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Title has the same label, text box and five-validator set as ID1 and Date1.
  ''' </summary>
  Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Title"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property TitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property TitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property TitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property TitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property TitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExplantionsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsLabel"),BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The spelling Explantions is used identically in the property names and the ID strings, so the
  ''' two must change together.
  ''' </summary>
  Public ReadOnly Property Explantions() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explantions"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ExplantionsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ExplantionsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ExplantionsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ExplantionsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExplantionsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get    
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


#End Region

	
#Region "Methods"
  
  ''' <summary>
  ''' Gets the bound record through the base GetRecordData, passing readWrite through unchanged, and
  ''' narrows it from IRecord to the concrete record type.
  ''' </summary>
  Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingCurrentOpeningsRecord
    Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
    ' Returns Nothing when there is no record data, so callers can test for it instead of catching
    ' an exception.
    If record Is Nothing Then
      Return Nothing
    Else
      ' Throws InvalidCastException if the base returns an IRecord of another type.
      Return CType(record, ZenvoVo.Business.RecruitingCurrentOpeningsRecord)
    End If    
  End Function
  
  ''' <summary>
  ''' Shadows hides the base Page by name. This typed version is used only through references typed
  ''' as this class; a base-typed reference still gets the base Page.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' Throws InvalidCastException when the host page does not derive from BasePage. Before the
      ' control is on a page it yields Nothing.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property
  
#End Region

End Class

End Namespace
