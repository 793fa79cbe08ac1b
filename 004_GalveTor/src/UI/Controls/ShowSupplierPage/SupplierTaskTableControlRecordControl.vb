' Represents a single row of the supplier task grid. It resolves the row's field literals by ID
' from this row downward and returns the row's data as a SupplierTaskRecord.
' SupplierTaskTableControl obtains these rows through GetRecordControls and
' GetSelectedRecordControl.
#region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System

Imports GalveTor.UI
Imports GalveTor.Business

#End Region

Namespace UI.Controls.ShowSupplierPage

    ''' <summary>
    ''' PersistChildren(True) keeps the row's nested field controls as children, so the lookups
    ''' below can find them.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:SupplierTaskTableControlRecordControl runat=server></{0}:SupplierTaskTableControlRecordControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class SupplierTaskTableControlRecordControl
        Inherits BaseApplicationRecordControl

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so a new row wires no events.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Each field is searched by ID inside this row on every read and cast to
        ''' FieldValueLiteral. A wrong ID or control type shows up here.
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

        Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Explanations1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SupplierContact() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContact"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PurchasingRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

#Region "Utility Methods"

        ''' <summary>
        ''' Forwards readWrite to the inherited GetRecordData. Nothing comes back unchanged, and any
        ''' record type other than SupplierTaskRecord throws on the cast.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierTaskRecord
            Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If rec Is Nothing Then
                Return Nothing
            End If
            Return CType(rec, GalveTor.Business.SupplierTaskRecord)
        End Function

        ''' <summary>
        ''' Only references typed as this row class see the BasePage version, and the cast throws
        ''' for a non-BasePage host.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
