' Gives typed access to the controls of an issue edit dialog and to the issue record bound to
' them. Each control property searches this control's subtree for a fixed ID and casts what it
' finds to the expected web control type. GetRecord asks the base class's GetRecordData for the
' current record and narrows it to IssueRecord. Nothing is cached between calls: every property
' access repeats its search. Results therefore depend on the child controls already being in the
' control tree at the moment of the call. Both the Page property and GetRecord use CType, so a
' runtime type other than the expected one raises InvalidCastException instead of returning
' Nothing.
#Region "Imports statements"

#Region "System Imports"
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
#End Region

#Region "BaseClasses Imports"
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports SeldeTia.Business
Imports SeldeTia.Data
Imports SeldeTia.UI
Imports BaseClasses.Utils
#End Region

#End Region

Namespace UI.Controls.EditIssuePage

''' <summary>
''' PersistChildren(True) tells the designer to keep nested markup as child controls. ToolboxData
''' supplies the tag written when the control is dropped from the toolbox, with {0} replaced by the
''' registered tag prefix. The ReadWriteControlDesigner lets that nested content be edited at design
''' time.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:IssueRecordControl runat=server></{0}:IssueRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class IssueRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Runs before the control is added to a page, so nothing invoked here can rely on Page, which
    ''' stays Nothing until the control joins the control tree.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Public hook for extra event wiring; the constructor calls it once per new instance, and any
    ''' other caller would run it again on the same instance.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Control Methods"

    ''' <summary>
    ''' Shadows rather than overrides the inherited Page. Only code holding an IssueRecordControl
    ''' reference gets the BasePage-typed result; code holding a base-typed reference still reaches
    ''' the inherited property.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' CType raises InvalidCastException when the hosting page does not derive from
            ' BasePage, and yields Nothing while the control has not yet been placed on a page.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

    ''' <summary>
    ''' Returns the record bound to this control, typed as IssueRecord. readWrite is passed
    ''' unchanged to the base GetRecordData, which decides what the flag means.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As IssueRecord
        Dim rec As IRecord = Me.GetRecordData(readWrite)
        ' A missing record comes back as Nothing, so callers must test the result before reading
        ' any field from it.
        If rec Is Nothing Then
            Return Nothing
        End If
        ' If the base class hands back a record of another type, this cast fails with
        ' InvalidCastException rather than yielding Nothing.
        Return CType(rec, IssueRecord)

    End Function

#End Region

#Region "Properties to expose ASP.NET Web Controls"

    ''' <summary>
    ''' Each property below runs a fresh recursive search from this control on every access. Code
    ''' that reads the same property repeatedly in one request can keep the result in a local
    ''' variable. The string must equal the control's ID in the markup exactly, so renaming a
    ''' control there means changing the literal here as well.
    ''' </summary>
    Public ReadOnly Property IssueDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' If the search yields Nothing, CType passes Nothing through. If it finds a control
            ' with this ID but a different type, CType raises InvalidCastException.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    ''' <summary>
    ''' The dialog icon and this title literal stand apart from the field groups that follow and
    ''' have no validator lookups of their own.
    ''' </summary>
    Public ReadOnly Property IssueDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' IssueIDLabel and IssueID form a display-only pair: the value control is a FieldValueLiteral
    ''' rather than a text box, and no validators are looked up for it.
    ''' </summary>
    Public ReadOnly Property IssueIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property IssueID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' CustomerCode follows the same display-only pattern as IssueID, with a label literal plus a
    ''' FieldValueLiteral and no validator lookups.
    ''' </summary>
    Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' From the title on, each editable text field follows a fixed group: a label literal, the
    ''' input, then RequiredFieldValidator, TextBoxMaxLengthValidator, FieldValueValidator,
    ''' RecordControlCustomValidator and CustomValidator. Each member of the group is found under
    ''' the field name followed by the validator kind.
    ''' </summary>
    Public ReadOnly Property IssueTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Holds the editable title value. The validators below are separate controls found by their
    ''' own IDs, not members of this text box.
    ''' </summary>
    Public ReadOnly Property IssueTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' None of these validators is enabled, disabled or triggered in this class. Any change to how
    ''' the title is validated happens wherever these properties are used, or in the markup.
    ''' </summary>
    Public ReadOnly Property IssueTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Max-length check for the title text box; the dropdown fields further down have no
    ''' counterpart to this property.
    ''' </summary>
    Public ReadOnly Property IssueTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property IssueTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator and the plain CustomValidator are distinct types under distinct
    ''' IDs. Each must exist in the markup under its own name for its property to return a control.
    ''' </summary>
    Public ReadOnly Property IssueTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property IssueTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' IssueDate repeats the text-field group and adds IssueDateFvDsHyperLink after its validators.
    ''' </summary>
    Public ReadOnly Property IssueDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The date is edited in a plain FieldValueTextBox, so any date parsing or format check belongs
    ''' to the validators or the record, not to this lookup.
    ''' </summary>
    Public ReadOnly Property IssueDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property IssueDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' The date fields also carry a max-length validator, the same kind used for the free-text
    ''' fields.
    ''' </summary>
    Public ReadOnly Property IssueDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property IssueDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' Record-level custom validation for the date, looked up separately from
    ''' IssueDateCustomValidator; either can be found while the other is absent.
    ''' </summary>
    Public ReadOnly Property IssueDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property IssueDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' The link is declared as FvDsHyperLink without the BaseClasses namespace qualification used
    ''' by the other controls. CloseDate has a matching link later on.
    ''' </summary>
    Public ReadOnly Property IssueDateFvDsHyperLink() As FvDsHyperLink
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Problem repeats the five-validator text-field group and has no extra link.
    ''' </summary>
    Public ReadOnly Property ProblemLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Text box for the problem description. Its length limit is enforced only through
    ''' ProblemTextBoxMaxLengthValidator, not by anything in this class.
    ''' </summary>
    Public ReadOnly Property Problem() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Problem"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ProblemRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ProblemTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ProblemFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ProblemRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ProblemCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' CustomerContact follows the text-field group. Its ID strings differ from the other groups
    ''' only in the field prefix, so copying a group to add a field means changing the prefix in
    ''' every literal.
    ''' </summary>
    Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CustomerContactRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerContactTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerContactFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerContactRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerContactCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' SupportRepresentative uses the same text-field group as CustomerContact. Its value is typed
    ''' into a text box rather than picked from a list.
    ''' </summary>
    Public ReadOnly Property SupportRepresentativeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SupportRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property SupportRepresentativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property SupportRepresentativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property SupportRepresentativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property SupportRepresentativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property SupportRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' ProductCode is the first dropdown field. It has the required, field-value, record-control
    ''' and custom validators but no TextBoxMaxLengthValidator, matching its FieldValueDropDown
    ''' input.
    ''' </summary>
    Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Returned as FieldValueDropDown, so code that fills or reads the choices works with the
    ''' dropdown's items rather than a free text value.
    ''' </summary>
    Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property ProductCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Only the four validator kinds that apply to a dropdown are looked up for ProductCode, in the
    ''' same order as for the text fields minus the max-length check.
    ''' </summary>
    Public ReadOnly Property ProductCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ProductCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ProductCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Declared as FvLlsHyperLink, a different link type from the FvDsHyperLink used beside the
    ''' date fields.
    ''' </summary>
    Public ReadOnly Property ProductCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' SerialNo returns to the text-field group with all five validators and no link.
    ''' </summary>
    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property SerialNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Resolution uses the same five-validator group. Whether it is required is decided by the
    ''' validator control in the markup, not by anything here.
    ''' </summary>
    Public ReadOnly Property ResolutionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Resolution() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Resolution"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ResolutionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ResolutionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ResolutionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ResolutionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ResolutionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' CloseDate mirrors IssueDate: a text box, five validators and a FvDsHyperLink, all found
    ''' under IDs with the CloseDate prefix.
    ''' </summary>
    Public ReadOnly Property CloseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CloseDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CloseDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CloseDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CloseDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CloseDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CloseDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Second FvDsHyperLink lookup; it shares its type with IssueDateFvDsHyperLink and differs only
    ''' in the ID searched for.
    ''' </summary>
    Public ReadOnly Property CloseDateFvDsHyperLink() As FvDsHyperLink
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Satisfaction is entered as text in a FieldValueTextBox and gets the full text-field
    ''' validator set, including the max-length check.
    ''' </summary>
    Public ReadOnly Property SatisfactionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SatisfactionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Satisfaction() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Satisfaction"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property SatisfactionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SatisfactionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property SatisfactionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SatisfactionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property SatisfactionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SatisfactionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property SatisfactionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SatisfactionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property SatisfactionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SatisfactionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Severity is a dropdown like ProductCode: four validator lookups, no max-length check and no
    ''' link.
    ''' </summary>
    Public ReadOnly Property SeverityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SeverityLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Severity() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Severity"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property SeverityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SeverityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property SeverityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SeverityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property SeverityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SeverityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property SeverityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SeverityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Status is the last field group. Like Severity, it pairs a dropdown with four validator
    ''' lookups and has no link.
    ''' </summary>
    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property StatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property StatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property StatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Last lookup in the class. A new field would need its label, input and validator properties
    ''' written in the same ID-prefix pattern to match its markup.
    ''' </summary>
    Public ReadOnly Property StatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property


#End Region

End Class

End Namespace
