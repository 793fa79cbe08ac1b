' Represents the single applicant shown on the applicant display page and gives typed access to
' its record and its display controls. GetRecord narrows the base class's record data to
' ApplicantRecord. The properties expose the dialog icon and title, the photo image, and the value
' literals for name, job, address, phones and e-mail. Reference, recruiter code, objective,
' marital status, gender, birth date and other information each come as a caption literal paired
' with a value literal. No control reference is cached: every property read repeats a recursive
' search by ID under this control.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports ZenvoVo.Business

#End Region

Namespace UI.Controls.ShowApplicantPage

#Region "Class ApplicantRecordControl"

    <System.Web.UI.ToolboxData("<{0}:ApplicantRecordControl runat=server></{0}:ApplicantRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class ApplicantRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' AddSpecialEventHookUps has no body, so constructing the control attaches nothing.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

#Region "Event Handlers"

        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' The readWrite flag is handed to GetRecordData untouched. A Nothing result is returned as
        ''' Nothing, and any record that is not an ApplicantRecord makes DirectCast throw
        ''' InvalidCastException.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
            Dim rec As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If (rec Is Nothing) Then
                Return Nothing
            End If
            Return DirectCast(rec, ZenvoVo.Business.ApplicantRecord)
        End Function

        ''' <summary>
        ''' Shadows the inherited Page so callers holding this type get a BasePage directly. The
        ''' DirectCast throws if the page is some other class.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Control Properties"

        ''' <summary>
        ''' Each getter below follows one pattern: search under Me for the ID string, then CType to
        ''' the declared control type. A control found with another type throws
        ''' InvalidCastException, and a Nothing from the search comes back unchanged. Callers should
        ''' check before using the result.
        ''' </summary>
        Public ReadOnly Property ApplicantDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other values, this one is a FieldValueImage rather than a FieldValueLiteral,
        ''' so code treating every value control alike must allow for the different type.
        ''' </summary>
        Public ReadOnly Property Image() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Image"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property

        ''' <summary>
        ''' NameFirst, JobName and the four address parts are value literals with no caption
        ''' properties of their own in this class.
        ''' </summary>
        Public ReadOnly Property NameFirst() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameFirst"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property JobName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The address is exposed as four separate controls, street, city, state and zip code, each
        ''' found independently. A missing one yields Nothing without affecting the others.
        ''' </summary>
        Public ReadOnly Property AddressStreet() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressStreet"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property AddressCity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressCity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property AddressState() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressState"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property AddressZipCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressZipCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Phone1 and Phone2 are distinct IDs. Swapping them in the markup would swap what these
        ''' properties return without any error.
        ''' </summary>
        Public ReadOnly Property Phone1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Phone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' This property name is lower case, matching the control ID string exactly. The ID string,
        ''' not the property name, decides what is found.
        ''' </summary>
        Public ReadOnly Property email() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "email"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' From here on, each field comes as a caption Literal followed by a FieldValueLiteral for
        ''' its value. Both members of a pair must exist in the markup for code that sets caption
        ''' and value together.
        ''' </summary>
        Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Recruiter code follows the same caption and value pairing, each looked up by its own ID.
        ''' </summary>
        Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Objective, marital status and gender continue the caption and value pairs. Every read of
        ''' either member repeats the recursive search, so code touching them many times pays that
        ''' cost each time.
        ''' </summary>
        Public ReadOnly Property ObjectiveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Objective() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Objective"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The birth date value is a FieldValueLiteral like the text fields, so here it is exposed
        ''' as a literal rather than as a date.
        ''' </summary>
        Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The last value literal found by ID. If CType meets a control of another type under this
        ''' ID, the getter throws instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace
