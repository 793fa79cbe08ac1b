' Represents one row of the education table and gives typed access to that row's record and
' display controls. GetRecord narrows the base class's record data to ApplicantEducationRecord,
' which is what the owning table control's GetSelectedRecord hands back for the selected row. The
' selection radio button and field literals are found by ID, starting from this row, each time
' they are read.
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

#Region "Class ApplicantEducationTableControlRecordControl"

    <System.Web.UI.ToolboxData("<{0}:ApplicantEducationTableControlRecordControl runat=server></{0}:ApplicantEducationTableControlRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class ApplicantEducationTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Calls the empty AddSpecialEventHookUps, so creating a row wires up no handlers.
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
        ''' Forwards readWrite unchanged to GetRecordData and returns Nothing when that yields no
        ''' record. DirectCast throws InvalidCastException if the data is some other record type.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantEducationRecord
            Dim rec As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If (rec Is Nothing) Then
                Return Nothing
            End If
            Return DirectCast(rec, ZenvoVo.Business.ApplicantEducationRecord)
        End Function

        ''' <summary>
        ''' Gives row code the page as BasePage without a cast at each use. It throws if the page is
        ''' of another type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Control Properties"

        ''' <summary>
        ''' The search starts from this row rather than the page, and every row carries a radio
        ''' button with this same ID.
        ''' </summary>
        Public ReadOnly Property ApplicantEducationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' Date11, Date2, Education and Explanation are the row's value literals, looked up by
        ''' exact ID. A control of another type makes CType throw, while a missing one yields
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Date11() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Date2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Education() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Education"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace
