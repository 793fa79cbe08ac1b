' Represents one row of the warehouse receipts table. Each property looks up one FieldValueLiteral
' by ID, starting from this row control, on every access, so none of them is cached. The
' properties cover receipt, waybill, lot, stock, package, quantity, warehouse, location, supplier
' and customer fields. GetRecord turns the row's data into a WarehouseReceiptsRecord, and Page
' exposes the hosting page as BasePage. With Option Strict On, each of these conversions is an
' explicit CType.
Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Web.UI

Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business
Imports GalveTor.Data

Namespace UI.Controls.ShowWarehouseReceiptsTablePage

    ''' <summary>
    ''' ToolboxData gives the tag inserted from the toolbox, with {0} replaced by the tag prefix.
    ''' PersistChildren(True) keeps nested markup as child controls.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:WarehouseReceiptsTableControlRecordControl runat=server></{0}:WarehouseReceiptsTableControlRecordControl>")> _
    Public Class WarehouseReceiptsTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' The constructor only calls the hook below, before the row has been added to a table or a
        ''' page.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps
        End Sub

        ''' <summary>
        ''' Empty hook. Anything added here runs during construction, so it cannot depend on the
        ''' row's child literals or on Page, which is still Nothing.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
#End Region

        ''' <summary>
        ''' All field properties share this pattern: a fresh search by ID from Me, then a CType to
        ''' FieldValueLiteral. A control found under the ID but of another type raises
        ''' InvalidCastException, and a Nothing result stays Nothing.
        ''' </summary>
        Public ReadOnly Property ReceiptNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptNo"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property WaybillNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WaybillNo"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TransactionType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransactionType"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ReceiptDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptDate"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property LotNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LotNo"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StockCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCode"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property InventoryName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryName"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PackageName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PackageName"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Quantity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Quantity"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property UnitName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitName"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property WarehouseName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseName"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Location() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Location"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Inside this class, the property name TypeName hides the Visual Basic TypeName function.
        ''' Code here that needs the function must call it as
        ''' Microsoft.VisualBasic.Information.TypeName.
        ''' </summary>
        Public ReadOnly Property TypeName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeName"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SupplierTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTitle"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ReceiptDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptDescription"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

#Region "Helper Properties"

        ''' <summary>
        ''' Shadows the base method, so callers holding a base-class reference reach the untyped
        ''' version. readWrite goes unchanged to GetRecordData, and the result is cast to
        ''' WarehouseReceiptsRecord, so data of another record type raises InvalidCastException.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.WarehouseReceiptsRecord

            Return CType(Me.GetRecordData(readWrite),GalveTor.Business.WarehouseReceiptsRecord)
        End Function

        ''' <summary>
        ''' Re-exposes the inherited Page as BasePage. The result is Nothing until the row is on a
        ''' page, and InvalidCastException is raised for any page that is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
