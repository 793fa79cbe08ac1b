' Represents one row of the customer-address grid. It exposes a read-only value literal for each
' address field, found by ID under this row, and converts the base class's record data to a
' CustomerAddressRecord. CustomerAddressTableControl casts its child record components to this
' type and calls GetRecord on them, so this class name and that record type must stay in step with
' the casts there. Nothing is cached, and each access searches the current control tree.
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
    ''' PersistChildren(True) keeps the row's nested markup as child controls, so the field literals
    ''' below can be found under the row.
    ''' </summary>
    <System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:CustomerAddressTableControlRecordControl runat=server></{0}:CustomerAddressTableControlRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class CustomerAddressTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' The implicit base constructor runs first. The empty AddSpecialEventHookUps then adds
        ''' nothing.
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
        ''' Each lookup starts from this row, not from the page, so the same IDs can repeat in every
        ''' row and each row still resolves its own controls. A control of another type under the ID
        ''' raises InvalidCastException.
        ''' </summary>
        Public ReadOnly Property AddressTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Street2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Telephone1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Telephone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Fax1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ZipCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Overloads adds this typed GetRecord next to the inherited members. readWrite goes
        ''' straight to GetRecordData, and this method adds no meaning of its own to it.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As CustomerAddressRecord
            Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            ' The early return makes the no-data case explicit; CType of Nothing would give
            ' Nothing as well.
            If record Is Nothing Then
                Return Nothing
            End If
            ' Raises InvalidCastException if the base returns an IRecord of another type, for
            ' example if the row were bound to a different table.
            Return CType(record, CustomerAddressRecord)
        End Function

        ''' <summary>
        ''' Typed view of the host page; the cast throws if that page is not a BasePage.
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
