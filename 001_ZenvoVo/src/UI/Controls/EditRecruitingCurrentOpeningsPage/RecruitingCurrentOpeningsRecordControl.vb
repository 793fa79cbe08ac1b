Option Strict On
Option Explicit On


Namespace UI.Controls.EditRecruitingCurrentOpeningsPage


''' <summary>
''' Exposes the controls of an editing form for one recruiting current openings record, and gives a
''' typed way to read that record back. Each property looks up a child control by a fixed ID string,
''' starting from this control, and casts it to the expected type. The lookup runs again on every
''' access, and nothing is cached. The controls fall into groups by field: ID1, Date1, Title and
''' Explantions each have a label, an input box and five validators. GetRecord narrows the base
''' record data to the business record type, and the Page property gives the host page as a
''' BasePage.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsRecordControl runat=server></{0}:RecruitingCurrentOpeningsRecordControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class RecruitingCurrentOpeningsRecordControl
        Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Builds the control and runs the hook-up method straight away, so anything added there is in
    ''' place before the page uses this instance.
    ''' </summary>
    Public Sub New()
        ' The call is made from the constructor, so any code added to AddSpecialEventHookUps runs
        ' during construction, before the base class or the page has set anything further on this
        ' instance.
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Has no body at present. It is Public and also runs from the constructor, so any handlers
    ''' added here would be attached a second time if outside code calls it again.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

    '''<summary>
    '''RecruitingCurrentOpeningsDialogIcon control.
    '''</summary>
    Public ReadOnly Property RecruitingCurrentOpeningsDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' If the control found under this ID is not an Image, CType throws
            ' InvalidCastException. If the lookup returns Nothing, CType passes Nothing on, so
            ' callers should check before they use the result.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    '''<summary>
    '''RecruitingCurrentOpeningsDialogTitle control.
    '''</summary>
    Public ReadOnly Property RecruitingCurrentOpeningsDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' This ID must match the one in the control's markup, or the lookup will not find the
            ' title literal. Renaming either side means renaming both.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''IDLabel control.
    '''</summary>
    Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Label for the ID1 field. It is a Literal, so it holds only text and has no input
            ' value to read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''ID1 control.
    '''</summary>
    Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Input box for the ID1 field. The five validator properties below look up the
            ' validators tied to this field, and each uses an ID that starts with "ID1".
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>
    '''ID1RequiredFieldValidator control.
    '''</summary>
    Public ReadOnly Property ID1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The ID1 validators come in the same set of five types as the Date1, Title and
            ' Explantions groups. A new field should follow this naming pattern so that its
            ' lookups line up.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>
    '''ID1TextBoxMaxLengthValidator control.
    '''</summary>
    Public ReadOnly Property ID1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The typed result lets callers change settings on this validator without doing a cast
            ' themselves. A different control type under this ID would make the cast fail.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>
    '''ID1FieldValueValidator control.
    '''</summary>
    Public ReadOnly Property ID1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Found again on every access. Code that reads it many times inside one method can
            ' keep it in a local variable to avoid repeating the search.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>
    '''ID1RecordControlCustomValidator control.
    '''</summary>
    Public ReadOnly Property ID1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Typed as RecordControlCustomValidator, which is separate from the plain
            ' CustomValidator returned by ID1CustomValidator below. The two must not be swapped in
            ' markup, or one of the casts will throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>
    '''ID1CustomValidator control.
    '''</summary>
    Public ReadOnly Property ID1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The last of the five ID1 validators. Its cast target is the BaseClasses
            ' CustomValidator, not the one from System.Web.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>
    '''DateLabel control.
    '''</summary>
    Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Label for the Date1 field, looked up in the same way as the other labels.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''Date1 control.
    '''</summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Input box for Date1. It is a FieldValueTextBox like the other three inputs, so the
            ' date arrives as text in the box, not through a date-specific control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>
    '''Date1RequiredFieldValidator control.
    '''</summary>
    Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Looked up by the Date1 prefix followed by the validator kind, the same pattern used
            ' for ID1.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>
    '''Date1TextBoxMaxLengthValidator control.
    '''</summary>
    Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Same lookup and cast pattern as ID1TextBoxMaxLengthValidator, here applied to the
            ' Date1 group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>
    '''Date1FieldValueValidator control.
    '''</summary>
    Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Returns the FieldValueValidator for Date1. Its ID must follow the same Date1 naming
            ' pattern.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>
    '''Date1RecordControlCustomValidator control.
    '''</summary>
    Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Record-level custom validator for Date1. It is typed apart from
            ' Date1CustomValidator, just as in the ID1 group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>
    '''Date1CustomValidator control.
    '''</summary>
    Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Plain custom validator for Date1, the last in its group of five.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>
    '''Date1FvDsHyperLink control.
    '''</summary>
    Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
        Get
            ' Unlike the other properties, this one casts to the unqualified FvDsHyperLink type,
            ' which is not from BaseClasses.Web.UI.WebControls. Only Date1 has a hyperlink like
            ' this in the shown code.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    '''<summary>
    '''TitleLabel control.
    '''</summary>
    Public ReadOnly Property TitleLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Label for the Title field.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''Title control.
    '''</summary>
    Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Input box for Title. The property name hides nothing in the base class that is
            ' visible here, but the ID string "Title" must stay unique within this control's
            ' subtree.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Title"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>
    '''TitleRequiredFieldValidator control.
    '''</summary>
    Public ReadOnly Property TitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Start of the Title validator group, with the same five kinds in the same order as
            ' the other fields.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>
    '''TitleTextBoxMaxLengthValidator control.
    '''</summary>
    Public ReadOnly Property TitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Cast target is TextBoxMaxLengthValidator, matching the other three groups.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>
    '''TitleFieldValueValidator control.
    '''</summary>
    Public ReadOnly Property TitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' FieldValueValidator for Title.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>
    '''TitleRecordControlCustomValidator control.
    '''</summary>
    Public ReadOnly Property TitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Record-level custom validator for Title.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>
    '''TitleCustomValidator control.
    '''</summary>
    Public ReadOnly Property TitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Plain custom validator for Title.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>
    '''ExplantionsLabel control.
    '''</summary>
    Public ReadOnly Property ExplantionsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The ID keeps the spelling "ExplantionsLabel". It must match the markup exactly, so
            ' changing the spelling in one place only would break the lookup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''Explantions control.
    '''</summary>
    Public ReadOnly Property Explantions() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Input box for the Explantions field, the fourth and last field group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explantions"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>
    '''ExplantionsRequiredFieldValidator control.
    '''</summary>
    Public ReadOnly Property ExplantionsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Required-field validator for Explantions.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>
    '''ExplantionsTextBoxMaxLengthValidator control.
    '''</summary>
    Public ReadOnly Property ExplantionsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Max-length validator for Explantions, looked up and cast in the same way as the
            ' others.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>
    '''ExplantionsFieldValueValidator control.
    '''</summary>
    Public ReadOnly Property ExplantionsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' FieldValueValidator for Explantions.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>
    '''ExplantionsRecordControlCustomValidator control.
    '''</summary>
    Public ReadOnly Property ExplantionsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Record-level custom validator for Explantions.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>
    '''ExplantionsCustomValidator control.
    '''</summary>
    Public ReadOnly Property ExplantionsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Plain custom validator for Explantions, the last control property in the class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Gives the base record data as the concrete business record type. The readWrite flag is
    ''' passed on unchanged to GetRecordData.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingCurrentOpeningsRecord
        ' Reads the record through the base class, typed as IRecord. Whether a new or cached
        ' record comes back depends on GetRecordData.
        Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        If rec Is Nothing Then
            ' Callers get Nothing when there is no record, so they must check the result before
            ' reading any fields.
            Return Nothing
        End If
        ' A record of any other IRecord type would make this cast throw InvalidCastException, not
        ' return Nothing.
        Return CType(rec, ZenvoVo.Business.RecruitingCurrentOpeningsRecord)
    End Function

    ''' <summary>
    ''' Shadows hides the inherited Page property only when it is reached through this class's type.
    ''' Code holding a base-typed reference still gets the untyped base Page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Throws InvalidCastException if the host page is not a BasePage. If there is no host
            ' page yet, it returns Nothing.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property


End Class


End Namespace
