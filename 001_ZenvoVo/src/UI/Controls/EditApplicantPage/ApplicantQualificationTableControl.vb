#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data

Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.Web.UI

Imports ZenvoVo.Business
Imports ZenvoVo.Data

#End Region

  
Namespace UI.Controls.EditApplicantPage
#Region "Section 4: Do not modify this section."

    ''' <summary>
    ''' Per-row control for applicant qualifications. It is declared before its table class, which
    ''' the compiler allows because the order of types in a namespace does not matter. One instance
    ''' stands for one qualification record and converts its data to an ApplicantQualificationRecord
    ''' through GetRecord.
    ''' </summary>
    <PersistChildren(True), _
         ToolboxData("<{0}:ApplicantQualificationTableControlRecordControl runat=server></{0}:ApplicantQualificationTableControlRecordControl>"), _
         System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantQualificationTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The constructor runs AddSpecialEventHookUps so any row handlers placed there are wired
        ''' at construction.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub


        ''' <summary>
        ''' Hook point for row-level handlers. As written it registers nothing.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
            'No events to hook up.
        End Sub

#End Region

#Region "Section 5: Do not modify this section."

        ''' <summary>
        ''' This radio button marks the row within the qualification table. Like every accessor in
        ''' this file, it is searched for by ID on each read, with no caching.
        ''' </summary>
        Public ReadOnly Property ApplicantQualificationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' QualificationCode is a drop-down rather than a text box, so its cast targets
        ''' FieldValueDropDown. A text box placed under this ID in the markup would throw
        ''' InvalidCastException on read.
        ''' </summary>
        Public ReadOnly Property QualificationCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' The drop-down carries required, field value, record-control custom and custom
        ''' validators, but no max length validator, unlike the Degree and Explanations text boxes
        ''' below. Code that loops over a field's validators must not expect the same set for every
        ''' field.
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
        ''' The hyperlink accessor is typed FvLlsHyperLink, not the FvDsHyperLink used by the
        ''' experience rows. Code copied between the two row classes must keep each type.
        ''' </summary>
        Public ReadOnly Property QualificationCodeFvLlsHyperLink() As FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Degree and Explanations are text boxes, each with all five validator accessors. A
        ''' validator ID missing from the markup makes its accessor return Nothing.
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

#Region "Section 6: Do not modify this section."

        ''' <summary>
        ''' DirectCast accepts only an ApplicantQualificationRecord, or a subclass, from
        ''' GetRecordData, and throws InvalidCastException for any other record type. Nothing passes
        ''' through unchanged. The readWrite flag is forwarded exactly as received.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As ApplicantQualificationRecord

            Return DirectCast(Me.GetRecordData(readWrite), ApplicantQualificationRecord)

        End Function

        ''' <summary>
        ''' This hides the inherited Page with a BasePage-typed version. It gives Nothing before the
        ''' row is on a page, and throws if the hosting page is not a BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' Table-level control for applicant qualifications. It holds the header icon, title, paging
    ''' control, buttons and column labels, and reaches its rows as
    ''' ApplicantQualificationTableControlRecordControl children.
    ''' </summary>
    <PersistChildren(True), _
         ToolboxData("<{0}:ApplicantQualificationTableControl runat=server></{0}:ApplicantQualificationTableControl>"), _
         System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantQualificationTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The constructor calls AddSpecialEventHookUps so table-level handlers would exist from
        ''' construction onward.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub


        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Each header accessor re-runs the recursive ID search on every read. A caller that reads
        ''' one repeatedly in a loop pays for the search each time.
        ''' </summary>
        Public ReadOnly Property ApplicantQualificationTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The buttons are cast to the IThemeButton interface, so only that interface's members are
        ''' available without a further cast.
        ''' </summary>
        Public ReadOnly Property ApplicantQualificationAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationSaveButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationSaveButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' These column header literals label the fields that each qualification row exposes.
        ''' </summary>
        Public ReadOnly Property QualificationCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property DegreeLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


#End Region

#Region "Section 3: Do not modify this section."

        ''' <summary>
        ''' Finds the selected row through GetSelectedRecordControl and lets it build the record
        ''' with the same readWrite flag. It returns Nothing when no row is selected, and callers
        ''' must handle that before using the record.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ApplicantQualificationRecord

            Dim recControl As ApplicantQualificationTableControlRecordControl = Me.GetSelectedRecordControl

            ' This check keeps a missing selection from becoming a NullReferenceException inside
            ' GetRecord.
            If recControl Is Nothing Then
                Return Nothing
            Else
                Return recControl.GetRecord(readWrite)
            End If

        End Function

        ''' <summary>
        ''' Casts the base class's selected component to the qualification row type. Nothing stays
        ''' Nothing, and a component of another type throws InvalidCastException.
        ''' </summary>
        Public Function GetSelectedRecordControl() As ApplicantQualificationTableControlRecordControl

            Return CType(Me.GetSelectedRecordComponent(), ApplicantQualificationTableControlRecordControl)

        End Function

        ''' <summary>
        ''' Returns a new array of the rows in the order GetChildRecordComponents gives them. It is
        ''' zero-length, never Nothing, when the table has no rows. With two rows the array has two
        ''' elements, and replacing entries in it leaves the table unchanged.
        ''' </summary>
        Public Function GetRecordControls() As ApplicantQualificationTableControlRecordControl()

            Dim recList As New Generic.List(Of ApplicantQualificationTableControlRecordControl)()
            ' Each child is converted to the qualification row type as the loop runs. A child
            ' record component of another type would stop the loop with InvalidCastException.
            For Each recControl As ApplicantQualificationTableControlRecordControl In BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
                recList.Add(recControl)
            Next

            Return recList.ToArray()

        End Function

        ''' <summary>
        ''' This hides the base Page with a BasePage-typed property. It returns Nothing before the
        ''' control is on a page, and throws InvalidCastException if the page is not a BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
