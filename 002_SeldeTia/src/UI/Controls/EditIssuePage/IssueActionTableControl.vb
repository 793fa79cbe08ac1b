' Provides the code-behind for an editable list of issue actions on the issue edit page, with one
' record control per row and a table control that holds the rows. Each row exposes its date,
' description and three attachment inputs, along with the validators and hyperlink that go with
' them. The table control exposes its header controls and lets callers reach the typed row
' records. Every control property searches the control tree by ID on each read and casts the
' result. Selection flows from the table's base selection, through the row control, to that row's
' base record data, and is cast to IssueActionRecord at each step.
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.EventArgs
Imports SeldeTia.Business

Namespace UI.Controls.EditIssuePage

''' <summary>
''' The IssueActionTableControlRecordControl class makes it easier to customize the
''' user interface for the fields presented on IssueActionTableControlRecordControl.ascx.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:IssueActionTableControlRecordControl runat=server></{0}:IssueActionTableControlRecordControl>")> _
Public Class IssueActionTableControlRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Runs AddSpecialEventHookUps as the control is built. That method's body is empty, so no
    ''' handlers are attached yet, but handlers placed there will be in effect before the control
    ''' joins the page.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' AddSpecialEventHookUps is called by the constructor to add event handlers
    ''' for the events defined in the IssueActionTableControlRecordControl.ascx page.
    ''' </summary>
    Sub AddSpecialEventHookUps()

    End Sub

    ''' <summary>
    ''' Searches this control's subtree on every read, so nothing is cached. The ID string must
    ''' match the control ID in the row markup. If the search returns Nothing, the property returns
    ''' Nothing, because CType lets Nothing through. A control found with that ID but of another
    ''' type raises InvalidCastException.
    ''' </summary>
    Public ReadOnly Property ActionDate() As FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDate"), FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' The date field has the widest set of validators: required, max length, field value,
    ''' record-level custom and plain custom. Each is looked up under the field name plus a suffix,
    ''' so renaming ActionDate in markup means renaming every one of these IDs too.
    ''' </summary>
    Public ReadOnly Property ActionDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDateTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDateFieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateFieldValueValidator"), FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDateRecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateRecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Only the date field also has an FvDsHyperLink. None of the other fields in this row expose
    ''' one.
    ''' </summary>
    Public ReadOnly Property ActionDateFvDsHyperLink() As FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' The description has the same validator set as the date but no hyperlink. Its lookups follow
    ''' the same naming rule, the field ID plus the validator suffix.
    ''' </summary>
    Public ReadOnly Property ActionDescription() As FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescription"), FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ActionDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDescriptionTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDescriptionFieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionFieldValueValidator"), FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDescriptionRecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionRecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ActionDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' The three attachments are file upload fields rather than text boxes. Their validator sets
    ''' have no TextBoxMaxLengthValidator; each has only required, field value, record-level custom
    ''' and plain custom validators.
    ''' </summary>
    Public ReadOnly Property Attachment1() As FieldValueFileUpload
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment1"), FieldValueFileUpload)
        End Get
    End Property

    Public ReadOnly Property Attachment1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment1FieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment1FieldValueValidator"), FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment1RecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment1RecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Same lookup pattern as Attachment1, with the prefix changed to Attachment2. The IDs must
    ''' stay distinct from those of the other attachments, or the search would return the wrong
    ''' control.
    ''' </summary>
    Public ReadOnly Property Attachment2() As FieldValueFileUpload
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment2"), FieldValueFileUpload)
        End Get
    End Property

    Public ReadOnly Property Attachment2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment2FieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment2FieldValueValidator"), FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment2RecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment2RecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Third attachment slot, following the same naming rule as the first two.
    ''' </summary>
    Public ReadOnly Property Attachment3() As FieldValueFileUpload
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment3"), FieldValueFileUpload)
        End Get
    End Property

    Public ReadOnly Property Attachment3RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment3RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment3FieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment3FieldValueValidator"), FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment3RecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment3RecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property Attachment3CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment3CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Gets the record bound to this row through the base GetRecordData, passing readWrite through
    ''' unchanged. When no record is bound, this returns Nothing. Otherwise the cast raises
    ''' InvalidCastException if the base hands back a record that is not an IssueActionRecord.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As IssueActionRecord
        Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
        If rec Is Nothing Then
            Return Nothing
        End If
        Return CType(rec, IssueActionRecord)
    End Function

    ''' <summary>
    ''' Hides the base Page with a BasePage-typed version, so callers can use BasePage members
    ''' without casting. It applies only when the call goes through a reference of this type. The
    ''' cast throws if the hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class


''' <summary>
''' The IssueActionTableControl class makes it easier to customize the
''' user interface for the fields presented on IssueActionTableControl.ascx.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:IssueActionTableControl runat=server></{0}:IssueActionTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class IssueActionTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Same construction step as the row control. The table's AddSpecialEventHookUps is also empty
    ''' here.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' AddSpecialEventHookUps is called by the constructor to add event handlers
    ''' for the events defined in the IssueActionTableControl.ascx page.
    ''' </summary>
    Sub AddSpecialEventHookUps()

    End Sub

    ''' <summary>
    ''' The header properties use the same recursive, uncached lookup as the row properties. Each
    ''' one searches from this table control, so a row control using the same ID could be matched
    ''' instead, depending on search order.
    ''' </summary>
    Public ReadOnly Property IssueActionTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property IssueActionTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' This is the paging control for the action list. It is found under the ID
    ''' IssueActionTotalItems.
    ''' </summary>
    Public ReadOnly Property IssueActionTotalItems() As PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionTotalItems"), PagingControl)
        End Get
    End Property

    ''' <summary>
    ''' The add button is cast to an interface, GalveTor.UI.IThemeButton, so any control
    ''' implementing it can sit under this ID. A control that does not implement it makes the cast
    ''' throw.
    ''' </summary>
    Public ReadOnly Property IssueActionAddButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionAddButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' Only the date column header is a FieldSortControl. The description and attachment headers
    ''' are plain Literals, so only the date header is exposed as a sort control here.
    ''' </summary>
    Public ReadOnly Property ActionDateLabel1() As FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateLabel1"), FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ActionDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Attachment1Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment1Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Attachment2Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment2Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Attachment3Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Attachment3Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Builds on the two methods below. It returns Nothing when no row is selected, and otherwise
    ''' returns that row's record. So a selected row with no bound record also yields Nothing.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As IssueActionRecord
        Dim recControl As IssueActionTableControlRecordControl = GetSelectedRecordControl()
        If recControl Is Nothing Then
            Return Nothing
        End If
        Return recControl.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' Takes the base table's selected record component and narrows it to the row control type. A
    ''' selected component of any other type raises InvalidCastException.
    ''' </summary>
    Public Function GetSelectedRecordControl() As IssueActionTableControlRecordControl
        Dim recComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
        If recComponent Is Nothing Then
            Return Nothing
        End If
        Return CType(recComponent, IssueActionTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Returns every child record component as a typed row control, in the order
    ''' GetChildRecordComponents gives them. The array's upper bound is Length - 1, so 3 components
    ''' give an array indexed 0 to 2. Zero components give an upper bound of -1, which is an empty
    ''' array. Any child that is not this row type makes the loop throw partway through.
    ''' </summary>
    Public Function GetRecordControls() As IssueActionTableControlRecordControl()
        Dim recComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        Dim recControls As IssueActionTableControlRecordControl() = New IssueActionTableControlRecordControl(recComponents.Length - 1) {}
        For index As Integer = 0 To recComponents.Length - 1
            recControls(index) = CType(recComponents(index), IssueActionTableControlRecordControl)
        Next
        Return recControls
    End Function

    ''' <summary>
    ''' Same typed Page shadowing as on the row control. It is reached only through references typed
    ''' as IssueActionTableControl.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
