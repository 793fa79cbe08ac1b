' Defines four web controls for an applicant editing page: a table control for education rows and
' one for reference rows, each paired with a record control that stands for a single row. A table
' control finds its row controls through the base library's child-component search and casts them
' to the matching row type, so a caller goes from the table to the selected row, and from that row
' to its typed record. Every named child (text boxes, validators, labels, buttons) is reached
' through a read-only property that searches the control tree by ID each time it is read, and no
' reference is stored between calls. Each constructor calls a hook method whose body is empty, and
' these classes wire no event handlers.
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Web
Imports System.Web.UI.WebControls

Imports ZenvoVo.Business
Imports ZenvoVo.Data

Namespace UI.Controls.EditApplicantPage


  ''' <summary>
  ''' One row of the education table. PersistChildren(True) keeps nested markup as child controls,
  ''' which the helper properties below then search. In the ToolboxData template, {0} is replaced by
  ''' the tag prefix the page registers for this assembly.
  ''' </summary>
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.PersistChildren(True), _
   System.Web.UI.ToolboxData("<{0}:ApplicantEducationTableControlRecordControl runat=server></{0}:ApplicantEducationTableControlRecordControl>")> _
  Public Class ApplicantEducationTableControlRecordControl 
    Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' The constructor runs before the control has a parent or page, so nothing in
    ''' AddSpecialEventHookUps can reach Page or sibling controls at this point.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Its body is empty, so building a row attaches no handlers. Web Forms builds controls again
    ''' on every request, so a handler added here would be attached once per instance on each
    ''' request.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub


#End Region

#Region "Utility Functions"

    ''' <summary>
    ''' Returns this row's data typed as an education record. readWrite goes unchanged to the base
    ''' GetRecordData, and the base decides what the flag means.
    ''' </summary>
    Public Function GetRecord(readWrite As Boolean) As ApplicantEducationRecord
  
      Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
      
      ' If the row has no data behind it, the caller gets Nothing rather than an exception.
      ' Callers such as the table's GetSelectedRecord pass that Nothing on, so code reading fields
      ' must test for it.
      If record Is Nothing Then
        Return Nothing
      End If
      
      ' CType throws InvalidCastException if the base returns a record of a different type. It
      ' does not turn that case into Nothing.
      Return CType(record, ApplicantEducationRecord)
      
    End Function


    ''' <summary>
    ''' Shadows hides the base Page by name with one typed as BasePage. Code that holds this control
    ''' through a base-class reference still gets the base property, not this one.
    ''' </summary>
    Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    
      Get
      
        ' CType throws if the hosting page does not derive from BasePage. Before the control is
        ' placed on a page, MyBase.Page is Nothing and so is the result.
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        
      End Get
      
    End Property
#End Region

#Region "Event Handler Delegation"

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Each helper property searches this row's subtree by ID on every read and casts the control
    ''' it finds. Nothing is cached, so reading a property inside a loop repeats the search. If an
    ''' ID in the markup is renamed, the string literal here must be renamed with it.
    ''' </summary>
    Public ReadOnly Property ApplicantEducationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
      Get
        ' The cast throws if the control with this ID is not a TableControlRadioButton.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
      End Get
    End Property
    
    ''' <summary>
    ''' The Date11 field is a text box with six companions that share its ID as a prefix: required,
    ''' max-length, field-value, record-control custom and custom validators, plus a link.
    ''' </summary>
    Public ReadOnly Property Date11() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property Date11RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        ' Each validator property returns its own validator type. A validator in markup that
        ' carries this ID but is of a different class makes the getter throw.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date11TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date11FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date11RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date11CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    
    ''' <summary>
    ''' Unlike the other getters, the cast target here is the unqualified FvDsHyperLink, so its
    ''' meaning depends on the imported namespaces.
    ''' </summary>
    Public ReadOnly Property Date11FvDsHyperLink() As FvDsHyperLink
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FvDsHyperLink"), FvDsHyperLink)
      End Get
    End Property
    
    ''' <summary>
    ''' The Date2 group mirrors Date11 property for property, including its link.
    ''' </summary>
    Public ReadOnly Property Date2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property Date2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property Date2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    
    ''' <summary>
    ''' Only the two date fields have a link property in this row. Education and Explanation have
    ''' none.
    ''' </summary>
    Public ReadOnly Property Date2FvDsHyperLink() As FvDsHyperLink
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FvDsHyperLink"), FvDsHyperLink)
      End Get
    End Property
    
    ''' <summary>
    ''' The Education text box comes with five validator properties that follow the same suffix
    ''' pattern as the date fields.
    ''' </summary>
    Public ReadOnly Property Education() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Education"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property EducationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property EducationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property EducationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property EducationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property EducationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    
    ''' <summary>
    ''' Explanation follows the same five-validator pattern as Education.
    ''' </summary>
    Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property ExplanationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property ExplanationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property ExplanationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property ExplanationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property ExplanationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        ' This is the last education row helper. A new field needs a matching property here if
        ' code must reach it by name.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    

#End Region

  End Class
  
  
  ''' <summary>
  ''' Table control that holds the education rows. Its child record components are expected to be
  ''' ApplicantEducationTableControlRecordControl instances, and the methods below cast them to that
  ''' type.
  ''' </summary>
  <System.Web.UI.PersistChildren(True), _
   System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.ToolboxData("<{0}:ApplicantEducationTableControl runat=server></{0}:ApplicantEducationTableControl>")> _
  Public Class ApplicantEducationTableControl 
    Inherits BaseApplicationTableControl

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' As in the row class, the constructor only calls the empty hook, before the table has a page
    ''' or parent.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub


#End Region

#Region "Utility Functions"

    ''' <summary>
    ''' Works in two steps: it finds the selected row control, then asks that row for its record
    ''' using the same readWrite flag. Trace: with no selection the row lookup gives Nothing and the
    ''' method returns Nothing. With a row selected but no data behind it, GetRecord also returns
    ''' Nothing.
    ''' </summary>
    Public Function GetSelectedRecord(readWrite As Boolean) As ApplicantEducationRecord
    
      Dim recControl As ApplicantEducationTableControlRecordControl = Me.GetSelectedRecordControl()

      ' This test keeps GetRecord from being called on a missing row, which would raise
      ' NullReferenceException.
      If recControl Is Nothing Then
        Return Nothing
      Else
        Return recControl.GetRecord(readWrite)
      End If
      
    End Function

    ''' <summary>
    ''' The base GetSelectedRecordComponent chooses which row counts as selected. The cast leaves
    ''' Nothing as Nothing but throws if the selected component is some other row type.
    ''' </summary>
    Public Function GetSelectedRecordControl() As ApplicantEducationTableControlRecordControl
  
      Return CType(Me.GetSelectedRecordComponent(), ApplicantEducationTableControlRecordControl)
        
    End Function
    
    ''' <summary>
    ''' Returns every row control in the order GetChildRecordComponents gives them. A new array is
    ''' built on each call, so changing it does not add rows to the table or remove them.
    ''' </summary>
    Public Function GetRecordControls() As ApplicantEducationTableControlRecordControl() 
  
      Dim recComponents() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
      ' A VB array declaration takes the upper bound, not the length. Three components give bounds
      ' 0 to 2. Zero components give an upper bound of -1, which is an empty array, and the loop
      ' below then does not run.
      Dim recControls(recComponents.Length - 1) As ApplicantEducationTableControlRecordControl
      
      For index As Integer = 0 To recComponents.Length - 1
        ' If even one child is not an education row control, the cast throws and the caller gets
        ' no partial array.
        recControls(index) = CType(recComponents(index), ApplicantEducationTableControlRecordControl)
      Next
      
      Return recControls
      
    End Function
  
    
    ''' <summary>
    ''' Same typed Page shadow as in the row class, with the same cast rules.
    ''' </summary>
    Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    
      Get
      
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        
      End Get
      
    End Property
#End Region

#Region "Event Handler Delegation"

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Header helpers for the table's icon, title and item-count paging control. Each one is found
    ''' by ID on every read.
    ''' </summary>
    Public ReadOnly Property ApplicantEducationTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantEducationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantEducationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
      End Get
    End Property
    
    ''' <summary>
    ''' The three buttons are cast to the IThemeButton interface. A control with this ID that does
    ''' not implement the interface makes the getter throw.
    ''' </summary>
    Public ReadOnly Property ApplicantEducationAddButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationAddButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantEducationDeleteButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationDeleteButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantEducationSaveButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationSaveButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property
    
    ''' <summary>
    ''' The IDs of the column header literals do not match the row field IDs (Date1Label,
    ''' Date2Label1, EducationLabel1). A search built from a field's name will not find its label.
    ''' </summary>
    Public ReadOnly Property Date1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property Date2Label1() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label1"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property EducationLabel1() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    ''' <summary>
    ''' ExplanationLabel has no numeric suffix, unlike EducationLabel1.
    ''' </summary>
    Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    

#End Region

  End Class
  
  
  ''' <summary>
  ''' One row of the reference table. It has the same structure as the education row: typed record
  ''' access, a typed Page and ID-based helper properties.
  ''' </summary>
  <System.Web.UI.PersistChildren(True), _
   System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.ToolboxData("<{0}:ApplicantReferenceTableControlRecordControl runat=server></{0}:ApplicantReferenceTableControlRecordControl>")> _
  Public Class ApplicantReferenceTableControlRecordControl 
    Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' The constructor calls the empty hook, as the other three classes do.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub


#End Region

#Region "Utility Functions"

    ''' <summary>
    ''' Returns this row's data typed as a reference record. readWrite goes unchanged to the base
    ''' GetRecordData.
    ''' </summary>
    Public Function GetRecord(readWrite As Boolean) As ApplicantReferenceRecord
  
      Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
      
      ' A row without data yields Nothing, which ApplicantReferenceTableControl.GetSelectedRecord
      ' passes on to its caller.
      If record Is Nothing Then
        Return Nothing
      End If
      
      ' This throws InvalidCastException if the base returns a record that is not an
      ' ApplicantReferenceRecord.
      Return CType(record, ApplicantReferenceRecord)
      
    End Function


    ''' <summary>
    ''' A base-typed reference to this control bypasses this shadowing property. The cast throws
    ''' when the page does not derive from BasePage.
    ''' </summary>
    Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    
      Get
      
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        
      End Get
      
    End Property
#End Region

#Region "Event Handler Delegation"

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' This row's radio button is found by ID on each read, like every helper property in this
    ''' file.
    ''' </summary>
    Public ReadOnly Property ApplicantReferenceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
      End Get
    End Property
    
    ''' <summary>
    ''' The Name text box is followed by five validators whose IDs are "Name" plus a suffix.
    ''' Reference fields have no link properties.
    ''' </summary>
    Public ReadOnly Property Name() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Name"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property NameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property NameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property NameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property NameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property NameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    
    ''' <summary>
    ''' The Title group repeats the Name pattern: a text box and the same five validator kinds.
    ''' </summary>
    Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Title"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property TitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property TitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property TitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property TitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property TitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    
    ''' <summary>
    ''' The Company group follows the same five-validator pattern.
    ''' </summary>
    Public ReadOnly Property Company() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Company"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property CompanyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property CompanyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property CompanyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property CompanyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property CompanyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    
    ''' <summary>
    ''' The Phone group is the last field of the reference row and follows the same pattern. Its
    ''' validators are reached only by these exact ID strings.
    ''' </summary>
    Public ReadOnly Property Phone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
    
    Public ReadOnly Property PhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    
    Public ReadOnly Property PhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
    
    Public ReadOnly Property PhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
    
    Public ReadOnly Property PhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
    
    Public ReadOnly Property PhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
    

#End Region

  End Class
  
  
  ''' <summary>
  ''' Table control that holds the reference rows. Its child record components are cast to
  ''' ApplicantReferenceTableControlRecordControl.
  ''' </summary>
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.PersistChildren(True), _
   System.Web.UI.ToolboxData("<{0}:ApplicantReferenceTableControl runat=server></{0}:ApplicantReferenceTableControl>")> _
  Public Class ApplicantReferenceTableControl 
    Inherits BaseApplicationTableControl

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' The constructor only calls the empty hook, so the table wires no handlers of its own.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub


#End Region

#Region "Utility Functions"

    ''' <summary>
    ''' Goes from the selected row to its typed record and returns Nothing when there is no
    ''' selection or when the selected row has no data. readWrite passes through unchanged.
    ''' </summary>
    Public Function GetSelectedRecord(readWrite As Boolean) As ApplicantReferenceRecord
    
      Dim recControl As ApplicantReferenceTableControlRecordControl = Me.GetSelectedRecordControl()

      ' This check is needed before calling GetRecord, because the row lookup returns Nothing when
      ' nothing is selected.
      If recControl Is Nothing Then
        Return Nothing
      Else
        Return recControl.GetRecord(readWrite)
      End If
      
    End Function

    ''' <summary>
    ''' The base decides which row is selected. The cast throws if that component is not a reference
    ''' row control.
    ''' </summary>
    Public Function GetSelectedRecordControl() As ApplicantReferenceTableControlRecordControl
  
      Return CType(Me.GetSelectedRecordComponent(), ApplicantReferenceTableControlRecordControl)
        
    End Function
    
    ''' <summary>
    ''' Collects every child row control into a new typed array, in the order the base utility
    ''' returns them.
    ''' </summary>
    Public Function GetRecordControls() As ApplicantReferenceTableControlRecordControl() 
  
      Dim recComponents() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
      ' The bound is Length minus 1 because VB declares arrays by their upper bound. With no rows
      ' this gives an empty array, not an error.
      Dim recControls(recComponents.Length - 1) As ApplicantReferenceTableControlRecordControl
      
      For index As Integer = 0 To recComponents.Length - 1
        ' A single child of another type makes the whole call throw, so every child component must
        ' be a reference row control.
        recControls(index) = CType(recComponents(index), ApplicantReferenceTableControlRecordControl)
      Next
      
      Return recControls
      
    End Function
  
    
    ''' <summary>
    ''' Same typed Page shadow as the other three classes: it returns Nothing before the control is
    ''' on a page and throws for a page not derived from BasePage.
    ''' </summary>
    Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    
      Get
      
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        
      End Get
      
    End Property
#End Region

#Region "Event Handler Delegation"

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Header helpers for the table's icon, title and item count, each searched by ID on every
    ''' read.
    ''' </summary>
    Public ReadOnly Property ApplicantReferenceTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantReferenceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantReferenceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
      End Get
    End Property
    
    ''' <summary>
    ''' The Add, Delete and Save buttons are typed by interface, so the cast requires the found
    ''' control to implement IThemeButton.
    ''' </summary>
    Public ReadOnly Property ApplicantReferenceAddButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceAddButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantReferenceDeleteButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceDeleteButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property ApplicantReferenceSaveButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceSaveButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property
    
    ''' <summary>
    ''' The header label IDs are not uniform. NameLabel and PhoneLabel have no suffix, while
    ''' TitleLabel1 and CompanyLabel1 end in 1.
    ''' </summary>
    Public ReadOnly Property NameLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property TitleLabel1() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleLabel1"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property CompanyLabel1() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyLabel1"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    ''' <summary>
    ''' This is the last header helper. A renamed label ID in the markup must be renamed in this
    ''' string too.
    ''' </summary>
    Public ReadOnly Property PhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    

#End Region

  End Class
  
End Namespace
