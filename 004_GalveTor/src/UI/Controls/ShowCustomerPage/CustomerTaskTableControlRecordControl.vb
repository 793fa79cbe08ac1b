' Represents one row of the customer-task grid. It exposes a read-only value literal for each task
' field, found by ID under this row, and converts the base record data to a CustomerTaskRecord.
' CustomerTaskTableControl casts its children to this type and calls GetRecord, so the two classes
' must agree on the row type.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Imports System
Imports System.Web
Imports System.Web.UI

Imports GalveTor.Business
Imports GalveTor.UI

#End Region

Namespace UI.Controls.ShowCustomerPage

#Region "Application Table Control Row Class"

    ''' <summary>
    ''' PersistChildren(True) keeps the row's nested markup as child controls that the lookups below
    ''' search.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:CustomerTaskTableControlRecordControl runat=server></{0}:CustomerTaskTableControlRecordControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class CustomerTaskTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Base constructor, then an empty hookup method.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ' This procedure adds handlers for events that may be dynamically added.
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Section 2: You may modify the code in the following procedures."

#End Region

#Region "Section 3: Do not modify this section."

        ''' <summary>
        ''' The search starts from this row, so each row finds its own copy of the ID. There is no
        ''' caching, and a wrong control type raises InvalidCastException.
        ''' </summary>
        Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Explanations1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Forwards readWrite to GetRecordData and returns Nothing when there is no record data.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As CustomerTaskRecord
            Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            ' Raises InvalidCastException if the record is not a CustomerTaskRecord.
            Return CType(record, CustomerTaskRecord)
        End Function

        ''' <summary>
        ''' BasePage-typed Page that shadows the base one; the cast throws on other page types.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Section 4: You may modify the following code."


#End Region


    End Class

#End Region

End Namespace
