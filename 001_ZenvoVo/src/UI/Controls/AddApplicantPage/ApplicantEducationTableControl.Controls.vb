' Typed accessors for the rows and lists on the add-applicant page. Two record controls wrap
' single applicant experience and qualification rows, and two table controls wrap the education
' and qualification lists. Every accessor property finds its child control by string ID with
' MiscUtils.FindControlRecursively on each read and casts it, so nothing is cached and each ID
' must match the page markup exactly. Table controls reach their rows through the base class's
' selected-component and child-component lookups, then call the row's GetRecord, which narrows the
' base record data to a typed record. Every constructor runs AddSpecialEventHookUps, and every
' class shadows Page to return it as a BasePage.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web.UI

Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports ZenvoVo.Business.Shared

#End Region


Namespace UI.Controls.AddApplicantPage


'
' The ApplicantExperianceTableControlRecordControl class gives access to the controls
' of one applicant experience row.
'
#Region "Custom Record Control Class: ApplicantExperianceTableControlRecordControl"

    ''' <summary>
    ''' PersistChildren(True) makes the designer keep nested child controls as inner markup.
    ''' ToolboxData is the tag inserted from the toolbox, with {0} replaced by the registered tag
    ''' prefix. The Designer attribute names the read-write designer used at design time. None of
    ''' these affect runtime behaviour; they only shape how the control appears and serialises in a
    ''' designer.
    ''' </summary>
    <PersistChildren(True), ToolboxData("<{0}:ApplicantExperianceTableControlRecordControl runat=server></{0}:ApplicantExperianceTableControlRecordControl>"), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantExperianceTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Event Handler"

        ''' <summary>
        ''' The hookup call runs inside the constructor, before the control has a parent, a Page or
        ''' any children parsed from markup. Any handler wired there must not depend on child
        ''' controls or page state being available yet.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Called once per instance from the constructor. Its body has no statements, so
        ''' constructing the row wires no extra handlers. Being Public, it can also be called again
        ''' from outside, which would repeat any wiring placed here.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub



#End Region

#Region "Helper Properties"
        ''' <summary>
        ''' Each accessor below follows the same pattern: a recursive search under this row for a
        ''' fixed ID, then a CType cast to the declared control type. Because the search repeats on
        ''' every read, code that touches a control many times in a loop can hold the result in a
        ''' local variable instead of reading the property again.
        ''' </summary>
        Public ReadOnly Property [ApplicantExperianceRecordRowSelection]() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' Option Strict On forbids implicit narrowing, which is why every lookup needs an
                ' explicit CType. If a control with this ID exists but has another type, CType
                ' throws InvalidCastException. A Nothing result passes through the cast unchanged,
                ' so callers must check for Nothing before use.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property
        ''' <summary>
        ''' Date12 and each later field come with their own set of validators, looked up by the
        ''' field ID plus a suffix: required, max-length, field-value, record-control custom and
        ''' plain custom. Renaming a field in markup means renaming every suffixed ID too, or these
        ''' accessors will stop finding them.
        ''' </summary>
        Public ReadOnly Property [Date12]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property [Date12RequiredFieldValidator]() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property [Date12TextBoxMaxLengthValidator]() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property [Date12FieldValueValidator]() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        Public ReadOnly Property [Date12RecordControlCustomValidator]() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property [Date12CustomValidator]() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' This link is cast to FvDsHyperLink, a type resolved through the imported namespaces
        ''' rather than BaseClasses.Web.UI.WebControls. The ID again follows the field-plus-suffix
        ''' scheme.
        ''' </summary>
        Public ReadOnly Property [Date12FvDsHyperLink]() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12FvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property
        ''' <summary>
        ''' Date21 repeats the Date12 layout exactly: text box, five validators and an
        ''' FvDsHyperLink, each found by the "Date21" prefix.
        ''' </summary>
        Public ReadOnly Property [Date21]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property [Date21RequiredFieldValidator]() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property [Date21TextBoxMaxLengthValidator]() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property [Date21FieldValueValidator]() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        Public ReadOnly Property [Date21RecordControlCustomValidator]() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property [Date21CustomValidator]() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        Public ReadOnly Property [Date21FvDsHyperLink]() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property
        ''' <summary>
        ''' The ID "Experiance" is used with this spelling in both the property name and the search
        ''' string. A markup control spelled differently would not be found, and the property would
        ''' yield Nothing.
        ''' </summary>
        Public ReadOnly Property [Experiance]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Experiance"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property [ExperianceRequiredFieldValidator]() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property [ExperianceTextBoxMaxLengthValidator]() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property [ExperianceFieldValueValidator]() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        Public ReadOnly Property [ExperianceRecordControlCustomValidator]() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property [ExperianceCustomValidator]() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' Explanation1 carries the same five validators as the other text fields but no hyperlink
        ''' companion, unlike Date12 and Date21.
        ''' </summary>
        Public ReadOnly Property [Explanation1]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property [Explanation1RequiredFieldValidator]() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property [Explanation1TextBoxMaxLengthValidator]() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property [Explanation1FieldValueValidator]() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        Public ReadOnly Property [Explanation1RecordControlCustomValidator]() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property [Explanation1CustomValidator]() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Overloads adds a typed version next to the inherited members rather than overriding
        ''' them. It asks the base class for the row's data through GetRecordData and returns it as
        ''' an ApplicantExperianceRecord, so callers avoid casting it themselves.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ApplicantExperianceRecord
            ' readWrite is passed through unchanged; this method adds no behaviour of its own for
            ' either value.
            Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            ' A missing record ends early with Nothing, so callers such as a table's
            ' GetSelectedRecord get Nothing rather than an exception when the row has no data.
            If record Is Nothing Then
                Return Nothing
            End If
            ' The cast succeeds only when the base returns an ApplicantExperianceRecord. Any other
            ' IRecord type raises InvalidCastException here.
            Return CType(record, ApplicantExperianceRecord)
        End Function

#End Region


#Region "Helper Properties"

        ''' <summary>
        ''' Shadows hides the inherited Page property by name, so code holding a variable of this
        ''' class type sees BasePage. Code holding the row through a base-type variable still gets
        ''' the inherited property.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' If the hosting page does not derive from BasePage, this cast throws
                ' InvalidCastException. Before the control joins a page, MyBase.Page is Nothing
                ' and the result is Nothing.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class
#End Region


'
' The ApplicantQualificationTableControlRecordControl class gives access to the controls
' of one applicant qualification row.
'
#Region "Custom Record Control Class: ApplicantQualificationTableControlRecordControl"

    ''' <summary>
    ''' The qualification row mirrors the experience row: the same attributes, constructor pattern,
    ''' typed GetRecord and shadowed Page. Only its field IDs and record type differ.
    ''' </summary>
    <PersistChildren(True), ToolboxData("<{0}:ApplicantQualificationTableControlRecordControl runat=server></{0}:ApplicantQualificationTableControlRecordControl>"), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantQualificationTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Event Handler"

        ''' <summary>
        ''' As with the experience row, the hookup runs before the control has a parent or children.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Its body is empty, so construction wires no handlers; any added here run once per row
        ''' instance.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub



#End Region

#Region "Helper Properties"
        ''' <summary>
        ''' The radio button ID is specific to this row type. Each row gets its own selection
        ''' control, found by recursive search under the row.
        ''' </summary>
        Public ReadOnly Property [ApplicantQualificationRecordRowSelection]() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property
        ''' <summary>
        ''' QualificationCode is a drop-down, not a text box. That is why its validator set has no
        ''' TextBoxMaxLengthValidator, while the required, field-value and both custom validators
        ''' are still present.
        ''' </summary>
        Public ReadOnly Property [QualificationCode]() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
        Public ReadOnly Property [QualificationCodeRequiredFieldValidator]() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property [QualificationCodeFieldValueValidator]() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        Public ReadOnly Property [QualificationCodeRecordControlCustomValidator]() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property [QualificationCodeCustomValidator]() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' The drop-down's companion link is typed FvLlsHyperLink, a different class from the
        ''' FvDsHyperLink used by the date fields in the experience row.
        ''' </summary>
        Public ReadOnly Property [QualificationCodeFvLlsHyperLink]() As FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property
        ''' <summary>
        ''' Degree is a text box with the full five-validator set, including max-length, and no
        ''' companion link.
        ''' </summary>
        Public ReadOnly Property [Degree]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Degree"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property [DegreeRequiredFieldValidator]() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property [DegreeTextBoxMaxLengthValidator]() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property [DegreeFieldValueValidator]() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        Public ReadOnly Property [DegreeRecordControlCustomValidator]() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property [DegreeCustomValidator]() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' Explanations has the same five validators as Degree. Note the plural ID here versus
        ''' "Explanation1" in the experience row; each lookup must use its own row's spelling.
        ''' </summary>
        Public ReadOnly Property [Explanations]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property [ExplanationsRequiredFieldValidator]() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property [ExplanationsTextBoxMaxLengthValidator]() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property [ExplanationsFieldValueValidator]() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        Public ReadOnly Property [ExplanationsRecordControlCustomValidator]() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property [ExplanationsCustomValidator]() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Same flow as the experience row's GetRecord: the base GetRecordData supplies an IRecord,
        ''' Nothing is returned when absent, otherwise the data is narrowed to
        ''' ApplicantQualificationRecord.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ApplicantQualificationRecord
            Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            ' Throws InvalidCastException if the row's data is some other record type.
            Return CType(record, ApplicantQualificationRecord)
        End Function

#End Region


#Region "Helper Properties"

        ''' <summary>
        ''' Gives this row the same typed Page view as the other classes, with the same cast failure
        ''' when the host is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class
#End Region

    '
    ' The ApplicantEducationTableControl class gives access to the controls
    ' of the applicant education list.
    '
#Region "Control Class: ApplicantEducationTableControl"

    ''' <summary>
    ''' The education list holds header, paging and button controls, and exposes its rows as
    ''' ApplicantEducationTableControlRecordControl instances. That type, not either row class
    ''' above, is what every cast in this class expects.
    ''' </summary>
    <PersistChildren(True), ToolboxData("<{0}:ApplicantEducationTableControl runat=server></{0}:ApplicantEducationTableControl>"), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantEducationTableControl
        Inherits BaseApplicationTableControl

#Region "Event Handlers"

        ''' <summary>
        ''' Like the row controls, the table wires its hookups during construction, before it has a
        ''' parent or children.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Its body is empty, so no handlers are attached at construction.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Helper Properties"

        ''' <summary>
        ''' The icon and title are table-level controls, searched for under the table itself rather
        ''' than under any row.
        ''' </summary>
        Public ReadOnly Property [ApplicantEducationTableIcon]() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
        Public ReadOnly Property [ApplicantEducationTableTitle]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        ''' <summary>
        ''' The total-items display is typed as a PagingControl, so callers can use paging members
        ''' directly without casting.
        ''' </summary>
        Public ReadOnly Property [ApplicantEducationTotalItems]() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property
        ''' <summary>
        ''' The add and delete buttons are cast to the GalveTor.UI.IThemeButton interface, not a
        ''' concrete class. Any control found under this ID works as long as it implements that
        ''' interface; otherwise the cast throws.
        ''' </summary>
        Public ReadOnly Property [ApplicantEducationAddButton]() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property
        Public ReadOnly Property [ApplicantEducationDeleteButton]() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property
        ''' <summary>
        ''' Column header literals. Their IDs (Date1Label, Date2Label1, EducationLabel1) follow
        ''' their own naming and do not share prefixes with the row field IDs.
        ''' </summary>
        Public ReadOnly Property [Date1Label]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        Public ReadOnly Property [Date2Label1]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        Public ReadOnly Property [EducationLabel1]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        Public ReadOnly Property [ExplanationLabel]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Two-step lookup: GetSelectedRecordControl finds the selected row, then that row's
        ''' GetRecord supplies the typed record. A Nothing at either step comes back as Nothing, so
        ''' no selection and no data look the same to the caller.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As ApplicantEducationRecord
            Dim selectedRecordControl As ApplicantEducationTableControlRecordControl = GetSelectedRecordControl()
            If selectedRecordControl Is Nothing Then
                Return Nothing
            End If
            ' readWrite passes straight through to the row, which hands it to the base
            ' GetRecordData.
            Return selectedRecordControl.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' Overloads lets this typed version sit beside the base class's selection members while
        ''' returning the concrete row type.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As ApplicantEducationTableControlRecordControl
            ' Whatever GetSelectedRecordComponent returns is cast to the education row type. A
            ' selected component of another type throws InvalidCastException; Nothing stays
            ' Nothing.
            Dim selectedRecordControl As ApplicantEducationTableControlRecordControl = CType(Me.GetSelectedRecordComponent(), ApplicantEducationTableControlRecordControl)
            If selectedRecordControl Is Nothing Then
                Return Nothing
            End If
            Return selectedRecordControl
        End Function

        ''' <summary>
        ''' Builds a typed array of this table's rows from the untyped list that
        ''' MiscUtils.GetChildRecordComponents returns for this table.
        ''' </summary>
        Public Overloads Function GetRecordControls() As ApplicantEducationTableControlRecordControl()
            ' The helper is called once, so the array reflects the rows as they exist at the
            ' moment of the call.
            Dim _recordList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' VB array declarations take an upper bound, not a length, hence Length - 1. With 3
            ' child components the bound is 2, giving slots 0, 1 and 2. With none the bound is -1,
            ' which yields an empty array rather than an error.
            Dim recordList(_recordList.Length - 1) As ApplicantEducationTableControlRecordControl

            Dim i As Integer
            ' Copies in index order, so row i in the result is component i from the helper,
            ' preserving its order.
            For i = 0 To _recordList.Length - 1
                ' Each element is cast on its own. If any child is not an
                ' ApplicantEducationTableControlRecordControl, the loop stops with
                ' InvalidCastException and no partial array is returned.
                recordList(i) = CType(_recordList(i), ApplicantEducationTableControlRecordControl)
            Next i

            ' A new array is built on each call, so callers may reorder or reuse it without
            ' touching the table's control tree.
            Return recordList
        End Function

#End Region


#Region "Helper Properties"

        ''' <summary>
        ''' Same typed Page view as the row controls, including the InvalidCastException when the
        ''' host page is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

    '
    ' The ApplicantQualificationTableControl class gives access to the controls
    ' of the applicant qualification list.
    '
#Region "Control Class: ApplicantQualificationTableControl"

    ''' <summary>
    ''' The qualification list repeats the education table's structure, but its row casts target
    ''' ApplicantQualificationTableControlRecordControl, the row class defined earlier here, so its
    ''' GetSelectedRecord yields ApplicantQualificationRecord.
    ''' </summary>
    <PersistChildren(True), ToolboxData("<{0}:ApplicantQualificationTableControl runat=server></{0}:ApplicantQualificationTableControl>"), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantQualificationTableControl
        Inherits BaseApplicationTableControl

#Region "Event Handlers"

        ''' <summary>
        ''' Constructor-time hookups, as in the other three classes.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Its body is empty, so no handlers are attached when the table is built.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Helper Properties"

        ''' <summary>
        ''' Table-level icon, title and paging controls, found under this table's subtree by their
        ''' qualification-specific IDs.
        ''' </summary>
        Public ReadOnly Property [ApplicantQualificationTableIcon]() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
        Public ReadOnly Property [ApplicantQualificationTableTitle]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        Public ReadOnly Property [ApplicantQualificationTotalItems]() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property
        ''' <summary>
        ''' Add and delete buttons are typed by the IThemeButton interface, so the markup control
        ''' only needs to implement it.
        ''' </summary>
        Public ReadOnly Property [ApplicantQualificationAddButton]() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property
        Public ReadOnly Property [ApplicantQualificationDeleteButton]() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property
        ''' <summary>
        ''' Header literals for the qualification, degree and explanations columns. Their IDs carry
        ''' no link to the row field IDs they sit above.
        ''' </summary>
        Public ReadOnly Property [QualificationCodeLabel1]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        Public ReadOnly Property [DegreeLabel1]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        Public ReadOnly Property [ExplanationsLabel]() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Returns Nothing when no row is selected or the selected row has no data; otherwise it
        ''' returns that row's typed ApplicantQualificationRecord from GetRecord.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As ApplicantQualificationRecord
            Dim selectedRecordControl As ApplicantQualificationTableControlRecordControl = GetSelectedRecordControl()
            If selectedRecordControl Is Nothing Then
                Return Nothing
            End If
            Return selectedRecordControl.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' Typed wrapper over GetSelectedRecordComponent. The Nothing check returns the same value
        ''' the cast would give, keeping both paths explicit.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As ApplicantQualificationTableControlRecordControl
            Dim selectedRecordControl As ApplicantQualificationTableControlRecordControl = CType(Me.GetSelectedRecordComponent(), ApplicantQualificationTableControlRecordControl)
            If selectedRecordControl Is Nothing Then
                Return Nothing
            End If
            Return selectedRecordControl
        End Function

        ''' <summary>
        ''' Same copy-and-cast approach as the education table, but each element must be an
        ''' ApplicantQualificationTableControlRecordControl.
        ''' </summary>
        Public Overloads Function GetRecordControls() As ApplicantQualificationTableControlRecordControl()
            Dim _recordList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The upper bound is Length - 1: two child rows give bound 1 and slots 0 and 1; zero
            ' rows give an empty array.
            Dim recordList(_recordList.Length - 1) As ApplicantQualificationTableControlRecordControl

            Dim i As Integer
            For i = 0 To _recordList.Length - 1
                ' A single child of another type aborts the whole call with InvalidCastException.
                recordList(i) = CType(_recordList(i), ApplicantQualificationTableControlRecordControl)
            Next i

            Return recordList
        End Function

#End Region


#Region "Helper Properties"

        ''' <summary>
        ''' Shadows Page for this table as well, so typed callers get BasePage members directly.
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
