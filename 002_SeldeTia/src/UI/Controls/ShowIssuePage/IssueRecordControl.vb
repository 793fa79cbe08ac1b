' Exposes the controls of an issue details form on the ShowIssue page as typed properties, and
' reads the issue record that the form is bound to. Each helper property searches the control's
' subtree by ID string when it is read, then casts the result to the expected web-control type, so
' the IDs must match the markup exactly. GetRecord narrows the base class's record data to an
' IssueRecord, and the shadowed Page property narrows the hosting page to a BasePage. Nothing is
' cached between calls, so the form can be read at any point in the page lifecycle once its child
' controls exist. The constructor runs the hook-up method before the control is placed on any
' page.
#Region "Imports statements"

Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Utils
Imports SeldeTia.UI
Imports SeldeTia.Business

#End Region

  
Namespace UI.Controls.ShowIssuePage

#Region "DetailsRecordControl class"

''' <summary>
''' The designer attributes only affect design-time tooling: ToolboxData gives the markup inserted
''' from the toolbox, with {0} replaced by the tag prefix, and PersistChildren(True) keeps nested
''' markup as child controls. Those children are what the lookup properties below find by ID.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:IssueRecordControl runat=server></{0}:IssueRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class IssueRecordControl
  Inherits BaseApplicationRecordControl

#Region "Constructor"

  ''' <summary>
  ''' The constructor runs before the control is added to a page or given children, so Page is
  ''' Nothing here and no child lookup property can yet find anything.
  ''' </summary>
  Public Sub New()
    ' Called here so that any handler wired inside it is in place for every instance before any
    ' lifecycle event can fire.
    Me.AddSpecialEventHookUps()
  End Sub

#End Region

  ''' <summary>
  ''' Public and parameterless, so it can also be called again from outside; any handlers it adds
  ''' would then be attached twice.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

#Region "Event Handlers"

#End Region


#Region "Helper Properties"
  
    ''' <summary>
    ''' The tree is walked again on every read. In a loop, store the result in a local variable
    ''' instead of reading the property repeatedly.
    ''' </summary>
    Public ReadOnly Property IssueDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
              ' CType on Nothing yields Nothing, so a missing control surfaces later as a null
              ' reference at the caller. A control with this ID but of another type throws
              ' InvalidCastException here.
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property
  
    Public ReadOnly Property IssueDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property IssueIDLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' The pairs follow one pattern: a Literal named with the "Label" suffix holds the caption, and
    ''' a FieldValueLiteral with the bare field name holds the display value. Renaming either ID in
    ''' markup breaks only the matching property, at the time it is read.
    ''' </summary>
    Public ReadOnly Property IssueID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property IssueTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property IssueTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property IssueDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property IssueDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property ProblemLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' Problem is one of two FieldValueTextBox editors in this form, with Resolution; the other
    ''' fields are display-only literals. Only these two editors have the validator properties
    ''' below.
    ''' </summary>
    Public ReadOnly Property Problem() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Problem"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    ''' <summary>
    ''' The four validators that follow are each looked up by the editor's ID plus a fixed suffix.
    ''' The suffix strings must stay in step with the markup IDs if the editor is renamed.
    ''' </summary>
    Public ReadOnly Property ProblemRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property ProblemTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property ProblemFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' Two custom validator kinds are exposed with distinct types, RecordControlCustomValidator and
    ''' CustomValidator. Casting one ID to the other type throws.
    ''' </summary>
    Public ReadOnly Property ProblemRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property ProblemCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property SupportRepresentativeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresentativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property SupportRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property ProjectDocNoLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property ProjectDocNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property ResolutionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResolutionLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' Mirrors Problem: the same editor type with the same four validator suffixes, so any change
    ''' to the pattern has to be made in both places.
    ''' </summary>
    Public ReadOnly Property Resolution() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Resolution"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property ResolutionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResolutionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResolutionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResolutionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResolutionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResolutionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResolutionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResolutionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResolutionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResolutionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property CloseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CloseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property CloseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CloseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property SatisfactionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SatisfactionLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property Satisfaction() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Satisfaction"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property SeverityLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SeverityLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property Severity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Severity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
              return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  

#End Region

#Region "Helper Functions"

  ''' <summary>
  ''' Overloads with the same signature hides the base GetRecord for callers typed as
  ''' IssueRecordControl. Code holding the control through the base type still calls the base
  ''' version and gets an untyped record.
  ''' </summary>
  Public Overloads Function GetRecord(ByVal readWrite As Boolean) As IssueRecord

    ' readWrite is passed through unchanged, so whether the returned record may be edited and
    ' saved depends entirely on GetRecordData.
    Dim record As IRecord = Me.GetRecordData(readWrite)
    ' A control with no bound record returns Nothing rather than throwing. Callers must null-check
    ' before touching fields.
    If record Is Nothing Then
            Return Nothing
    Else 
            ' If the bound data is any IRecord other than an IssueRecord, this cast throws
            ' InvalidCastException instead of returning Nothing.
            Return CType(record, IssueRecord)
    End If

  End Function
  
  ''' <summary>
  ''' Shadows hides the inherited Page by name. Only references typed as IssueRecordControl see the
  ''' BasePage version; the base type still yields the plain page.
  ''' </summary>
  Public shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' Throws InvalidCastException when the hosting page does not derive from BasePage, and
      ' returns Nothing before the control is added to a page.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property 

#End Region


End Class

#End Region

End Namespace
