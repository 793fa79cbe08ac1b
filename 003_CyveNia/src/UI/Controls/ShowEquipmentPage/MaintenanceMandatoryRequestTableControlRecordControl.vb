' One row control of the maintenance request table shows a single record. It exposes its edit and
' view buttons, its selection radio button and the literals for each field. Like the table, each
' property searches this row's subtree by ID on every read. GetRecord turns the row's record data
' into a MaintenanceMandatoryRequestRecord, which the table control's GetSelectedRecord returns
' for the chosen row.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports BaseClasses.Utils.MiscUtils
Imports System

Imports CyveNia.Business
Imports CyveNia.Data


#End Region 

  
Namespace UI.Controls.ShowEquipmentPage

<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestTableControlRecordControl runat=server></{0}:MaintenanceMandatoryRequestTableControlRecordControl>")> _
Public Class MaintenanceMandatoryRequestTableControlRecordControl
    Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The hook runs during construction, before this row has children or a page.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This is empty, so a new row adds no handlers.
        ''' </summary>
        Public Sub AddSpecialEventHookUps() 
        
        End Sub

        ''' <summary>
        ''' The search covers only this row's subtree. Rows that reuse the same child IDs therefore
        ''' each find their own button.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' The selection control is a TableControlRadioButton, cast by its ID.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' The field literals from here on are all FieldValueLiteral. A child with the same ID but
        ''' another control type makes the cast throw.
        ''' </summary>
        Public ReadOnly Property RequestTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The "1" suffix is part of the ID and must match the markup. The table's header uses
        ''' GroupCodeLabel1 for the same column.
        ''' </summary>
        Public ReadOnly Property GroupCode1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DepartmentCode1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property LocationCode1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RequestDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RequestBy() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestBy"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RequestDetail() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetail"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Status1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' readWrite is forwarded unchanged to GetRecordData. When that returns Nothing, Nothing is
        ''' returned without a cast.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestRecord
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            ' The cast throws InvalidCastException if the row's record data is any other IRecord
            ' type.
            Return CType(record, CyveNia.Business.MaintenanceMandatoryRequestRecord)
        End Function

        ''' <summary>
        ''' As in the table control, Shadows applies only through this type, and the cast throws if
        ''' the page does not derive from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

End Class

End Namespace
