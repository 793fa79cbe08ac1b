' Represents a single row of the supplier address grid. It finds the row's field literals by ID
' and exposes the row's data as a SupplierAddressRecord. Every lookup starts from this row, not
' from the table or the page. SupplierAddressTableControl reaches these rows through
' GetRecordControls and GetSelectedRecordControl.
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
    ''' PersistChildren(True) keeps the row's nested markup as child controls, and the field lookups
    ''' below search among those children.
    ''' </summary>
    <System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:SupplierAddressTableControlRecordControl runat=server></{0}:SupplierAddressTableControlRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class SupplierAddressTableControlRecordControl
        Inherits BaseApplicationRecordControl

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so creating a row attaches no event handlers.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Each field property searches this row's subtree by ID on every read, with no caching.
        ''' The ID string must match the markup, and a non-FieldValueLiteral under that ID makes the
        ''' cast throw.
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

        Public ReadOnly Property Telephone1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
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

#Region "Utility Methods"

        ''' <summary>
        ''' Takes the record from the inherited GetRecordData and passes readWrite through
        ''' unchanged. Nothing is returned as is, and any record that is not a SupplierAddressRecord
        ''' throws InvalidCastException.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierAddressRecord
            Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If rec Is Nothing Then
                Return Nothing
            End If
            Return CType(rec, GalveTor.Business.SupplierAddressRecord)
        End Function

        ''' <summary>
        ''' Because this shadows the base Page, only references typed as this row class receive a
        ''' BasePage. The cast throws if the page is of another type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
