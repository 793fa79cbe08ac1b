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

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' Table-level control for applicant experience rows. It holds the table's header widgets and
    ''' buttons, and reaches its rows as ApplicantExperianceTableControlRecordControl children,
    ''' which GetSelectedRecord, GetSelectedRecordControl and GetRecordControls expose to callers.
    ''' The attributes let the designer persist nested markup inside the tag and drop in the
    ''' runat=server tag shown in ToolboxData.
    ''' </summary>
    <PersistChildren(True), _
         ToolboxData("<{0}:ApplicantExperianceTableControl runat=server></{0}:ApplicantExperianceTableControl>"), _
         System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantExperianceTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The constructor calls AddSpecialEventHookUps so that any handlers registered there exist
        ''' from the moment the control is built, before it takes part in any page events.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub


        ''' <summary>
        ''' Hook point for event handlers. As written it registers nothing, so the constructor's
        ''' call currently has no effect until code is added here.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Like every accessor in this file, this getter searches the control subtree by the
        ''' literal ID on each read and does not cache the result. CType passes Nothing through when
        ''' the lookup gives Nothing. A control found under this ID but of another type raises
        ''' InvalidCastException, so the ID string must keep matching the markup.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The paging control is typed as PagingControl, so the markup control with this ID must be
        ''' that type or derive from it, or the cast throws.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The add, delete and save buttons are cast to the IThemeButton interface rather than to a
        ''' concrete class. Any control implementing that interface can sit under these IDs, and
        ''' callers only get the interface's members.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceSaveButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceSaveButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' The header literals label the row columns. The inputs they label are not children
        ''' reached here; they belong to each ApplicantExperianceTableControlRecordControl row
        ''' below.
        ''' </summary>
        Public ReadOnly Property Date1Label1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Date2Label3() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label3"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExperianceLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExplanationLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


#End Region

#Region "Section 3: Do not modify this section."

        ''' <summary>
        ''' Gets the selected row through GetSelectedRecordControl, then lets that row build its
        ''' record, passing readWrite through unchanged. It returns Nothing when no row is selected,
        ''' so callers must test the result before reading fields from it.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ApplicantExperianceRecord

            Dim recControl As ApplicantExperianceTableControlRecordControl = Me.GetSelectedRecordControl

            ' Without this guard, calling GetRecord on a missing row would raise
            ' NullReferenceException instead of reporting "no selection" as Nothing.
            If recControl Is Nothing Then
                Return Nothing
            Else
                Return recControl.GetRecord(readWrite)
            End If

        End Function

        ''' <summary>
        ''' Casts whatever the base class reports as the selected component. If that is Nothing,
        ''' CType returns Nothing, which is the case GetSelectedRecord tests for. A selected
        ''' component of another type throws InvalidCastException.
        ''' </summary>
        Public Function GetSelectedRecordControl() As ApplicantExperianceTableControlRecordControl

            Return CType(Me.GetSelectedRecordComponent(), ApplicantExperianceTableControlRecordControl)

        End Function

        ''' <summary>
        ''' Copies the row controls into a new array in the order GetChildRecordComponents yields
        ''' them. The result is never Nothing: with no rows it is a zero-length array, and with
        ''' three rows it has length 3, so callers can loop without a null check. Changing the array
        ''' does not change the table's children.
        ''' </summary>
        Public Function GetRecordControls() As ApplicantExperianceTableControlRecordControl()

            Dim recList As New Generic.List(Of ApplicantExperianceTableControlRecordControl)()
            ' The typed loop variable converts each child record component to the row type. A
            ' child of any other record-control type would fail here with InvalidCastException
            ' rather than being skipped.
            For Each recControl As ApplicantExperianceTableControlRecordControl In BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
                recList.Add(recControl)
            Next

            Return recList.ToArray()

        End Function

        ''' <summary>
        ''' Overloads hides the inherited Page with a version typed as BasePage, so callers reach
        ''' BasePage members without casting. It gives Nothing before the control is placed on a
        ''' page, and throws InvalidCastException if the hosting page is not a BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property


#End Region

    End Class

#Region "Section 4: Do not modify this section."

    ''' <summary>
    ''' Per-row control: one instance stands for one experience record. It exposes that row's
    ''' selection button, inputs and validators, and turns the row's data into an
    ''' ApplicantExperianceRecord through GetRecord.
    ''' </summary>
    <PersistChildren(True), _
         ToolboxData("<{0}:ApplicantExperianceTableControlRecordControl runat=server></{0}:ApplicantExperianceTableControlRecordControl>"), _
         System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantExperianceTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' As in the table class, the constructor runs AddSpecialEventHookUps so row-level handlers
        ''' would be attached at construction.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub


        Public Sub AddSpecialEventHookUps()
            'No events to hook up.
        End Sub

#End Region

#Region "Section 5: Do not modify this section."

        ''' <summary>
        ''' This radio button marks the row within the table. Like the other accessors, it is found
        ''' by ID on each read.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' Each data field here (Date12, Date21, Experiance, Explanation1) comes with the same five
        ''' validator accessors: required, max length, field value, record-control custom and
        ''' custom. Each one is a separate ID lookup, so a validator missing from the markup comes
        ''' back as Nothing, and code that enables or reads these validators must allow for that.
        ''' </summary>
        Public ReadOnly Property Date12() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property Date12RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Date12TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Date12FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Date12RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Date12CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Date12FvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date12FvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Date21 follows the same pattern as Date12, including its own FvDsHyperLink accessor. The
        ''' Experiance and Explanation1 fields have no such accessor.
        ''' </summary>
        Public ReadOnly Property Date21() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property Date21RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Date21TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Date21FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Date21RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Date21CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Date21FvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property Experiance() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Experiance"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ExperianceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ExperianceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ExperianceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ExperianceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ExperianceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Explanation1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property Explanation1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Explanation1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Explanation1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Explanation1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Explanation1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


#End Region

#Region "Section 6: Do not modify this section."

        ''' <summary>
        ''' DirectCast requires the object from GetRecordData to be an ApplicantExperianceRecord or
        ''' a subclass, and throws InvalidCastException otherwise; Nothing passes through unchanged.
        ''' The table's GetSelectedRecord depends on this method forwarding readWrite as given.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As ApplicantExperianceRecord

            Return DirectCast(Me.GetRecordData(readWrite), ApplicantExperianceRecord)

        End Function

        ''' <summary>
        ''' This is the same BasePage-typed shadow as the table's Page. It returns Nothing until the
        ''' row is on a page, and throws if the page is not a BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property


#End Region

    End Class

End Namespace
