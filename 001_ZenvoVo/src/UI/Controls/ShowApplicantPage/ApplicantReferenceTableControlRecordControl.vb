' Represents one row of the reference table, giving typed access to its record and to the controls
' that display it. GetRecord turns the base class's record data into an ApplicantReferenceRecord,
' which is how the owning table control's GetSelectedRecord obtains a typed record. The selection
' radio button and the name, title, company, address and phone literals are found by ID beneath
' this row each time they are read.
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

#Region "Class ApplicantReferenceTableControlRecordControl"

    <System.Web.UI.ToolboxData("<{0}:ApplicantReferenceTableControlRecordControl runat=server></{0}:ApplicantReferenceTableControlRecordControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantReferenceTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Nothing is wired at construction because AddSpecialEventHookUps is empty.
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
        ''' Passes readWrite through to GetRecordData. It returns Nothing when no data is found and
        ''' throws InvalidCastException through DirectCast if the data is not an
        ''' ApplicantReferenceRecord.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantReferenceRecord
            Dim rec As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If (rec Is Nothing) Then
                Return Nothing
            End If
            Return DirectCast(rec, ZenvoVo.Business.ApplicantReferenceRecord)
        End Function

        ''' <summary>
        ''' Lets row code use the page as BasePage directly. The cast throws for any page of another
        ''' type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Control Properties"

        ''' <summary>
        ''' Every row uses this same ID for its radio button, and the lookup starts from this row.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' Name, Title, Company, Address and Phone are this row's value literals. Each is matched
        ''' by its exact ID string, and a control of another type makes CType throw.
        ''' </summary>
        Public ReadOnly Property Name() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Name"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Title"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Company() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Company"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Address() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Address"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The final value literal, found the same way. It comes back as Nothing if the row's
        ''' markup has no control with this ID.
        ''' </summary>
        Public ReadOnly Property Phone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace
