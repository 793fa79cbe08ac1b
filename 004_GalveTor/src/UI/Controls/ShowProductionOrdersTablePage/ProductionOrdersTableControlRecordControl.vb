' Represents one row of the production orders table. Each property finds one field literal of that
' row by ID and casts it, and GetRecord hands back the row's data as a ProductionOrdersRecord. The
' table control's GetRecordControls and GetSelectedRecord cast their children to this type, so
' this is the row class that table expects beneath it. Option Strict On is in force, which is why
' every conversion is written out with CType.
Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Web.UI

Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business
Imports GalveTor.Data

Namespace UI.Controls.ShowProductionOrdersTablePage

    ''' <summary>
    ''' Same designer attributes as the table control: ToolboxData supplies the tag inserted from
    ''' the toolbox, and PersistChildren(True) keeps nested markup as child controls.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:ProductionOrdersTableControlRecordControl runat=server></{0}:ProductionOrdersTableControlRecordControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ProductionOrdersTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Construction only runs the hook below, before the row is added to its table or page.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps
        End Sub

        ''' <summary>
        ''' Empty hook. Code placed here runs inside the constructor, so it cannot rely on the row's
        ''' child literals or on Page.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
#End Region

        ''' <summary>
        ''' Each lookup in this class is rooted at Me, the row control itself, and is repeated on
        ''' every access. A control found under the ID that is not a FieldValueLiteral raises
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property WorkOrderNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkOrderNo"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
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

        Public ReadOnly Property PartCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartCode"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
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

        Public ReadOnly Property RoutingCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoutingCode"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RoutingDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoutingDescription"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property LotNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LotNo"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DepartmentName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentName"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ScheduledDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ScheduledDate"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StartDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDate"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

#Region "Helper Properties"

        ''' <summary>
        ''' Shadows the base method with a typed version, so calls through a base-class reference
        ''' reach the untyped base method instead. readWrite is passed unchanged to GetRecordData,
        ''' and the result is cast to ProductionOrdersRecord. Data of another record type raises
        ''' InvalidCastException, and Nothing comes back as Nothing.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.ProductionOrdersRecord

            Return CType(Me.GetRecordData(readWrite),GalveTor.Business.ProductionOrdersRecord)
        End Function

        ''' <summary>
        ''' Returns the hosting page as BasePage. The result is Nothing before the row is on a page,
        ''' and InvalidCastException is raised if the page is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
