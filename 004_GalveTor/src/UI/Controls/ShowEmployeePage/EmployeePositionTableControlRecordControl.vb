' Displays one employee-position record as a row of read-only literals. Each getter finds its
' literal by ID with a recursive search of this control's children, and the cast throws if a child
' with that ID is of another type. GetRecord narrows the base class's record data to
' EmployeePositionRecord, and Page narrows the inherited page to BasePage.
#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils
Imports System.ComponentModel
Imports GalveTor.Business

#End Region

Namespace UI.Controls.ShowEmployeePage


<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<PersistChildren(True)> _
<ToolboxData("<{0}:EmployeePositionTableControlRecordControl runat=server></{0}:EmployeePositionTableControlRecordControl>")> _
Public Class EmployeePositionTableControlRecordControl
        Inherits BaseApplicationRecordControl

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

#Region "Section 2: Do not modify this section."
        Public Sub AddSpecialEventHookUps()
        End Sub

#Region "Control Getters"
        Public ReadOnly Property PositionID() As FieldValueLiteral
            Get
                ' The search runs on every property read and the result is not cached; StartDate,
                ' EndDate and Note follow the same pattern with their own IDs.
                Return CType(MiscUtils.FindControlRecursively(Me, "PositionID"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StartDate() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StartDate"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EndDate() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EndDate"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Note() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Note"), FieldValueLiteral)
            End Get
        End Property

#End Region

#Region "Main Load Table, Save View State and Render functions"

        Public Function GetRecord(ByVal readWrite As Boolean) As EmployeePositionRecord

            ' readWrite is passed unchanged to GetRecordData, and a Nothing result is returned as
            ' Nothing instead of being cast.
            Dim record As IRecord = Me.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            Return CType(record, EmployeePositionRecord)
        End Function

#End Region

#Region "Public Properties"

        Public Overloads ReadOnly Property Page() As BasePage
            Get
                ' Overloads hides the inherited Page so callers get BasePage members without
                ' casting; a page of any other type makes CType throw.
                Return CType(MyBase.Page, BasePage)
            End Get
        End Property

#End Region

#End Region

    End Class

End Namespace
