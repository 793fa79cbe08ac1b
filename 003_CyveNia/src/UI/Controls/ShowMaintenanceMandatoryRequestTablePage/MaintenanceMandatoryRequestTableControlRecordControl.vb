' Represents one row of the MaintenanceMandatoryRequest table. Typed properties locate the row's
' edit button, selection radio button, read-only field literals, and the request detail text box
' with its validators. GetRecord returns the row's data as a MaintenanceMandatoryRequestRecord.
' Each property searches the row's control tree on every call and casts with DirectCast, so a
' control of another type under the same ID throws. The table control reaches a row through its
' selection or enumeration methods and then calls GetRecord on it.
#Region "Imports statements"
Option Strict On

Imports System
Imports System.Data.SqlTypes
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports CyveNia.Business
Imports CyveNia.Data
#End Region


Namespace UI.Controls.ShowMaintenanceMandatoryRequestTablePage

''' <summary>
''' The table control casts its child and selected record components to this class. Rows rendered
''' with a different record control type would fail those casts.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestTableControlRecordControl runat=server></{0}:MaintenanceMandatoryRequestTableControlRecordControl>"), _
    System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
    System.Web.UI.PersistChildren(True)> _
Public Class MaintenanceMandatoryRequestTableControlRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Construction calls the hook-up routine once. Its body is empty, so no handlers are attached
    ''' when a row is created.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Runs from the constructor, before markup children are added. Lookups of named child controls
    ''' will not find them at this point.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Every property in this class looks up a fixed ID below this row and casts it with
    ''' DirectCast. A missing control gives Nothing, and a control of the wrong type throws on
    ''' access.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Row selection is a TableControlRadioButton. A radio button lets one row be chosen at a time,
    ''' which fits the single-row result of the table's GetSelectedRecordControl.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    ''' <summary>
    ''' The displayed fields, from RequestID through Priority and Status, are FieldValueLiteral
    ''' controls. They show values and are not edited in the row.
    ''' </summary>
    Public ReadOnly Property RequestID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RequestTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property TypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RequestDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RequestBy() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestBy"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Request detail is the only field in the row bound to a text box. It is also the only field
    ''' with validators attached.
    ''' </summary>
    Public ReadOnly Property RequestDetail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Request detail carries five validators: required, maximum length, field value,
    ''' record-control custom and plain custom. Each is fetched by its own ID, so removing one from
    ''' markup makes its property return Nothing rather than fail.
    ''' </summary>
    Public ReadOnly Property RequestDetailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' This validator's type is tied to a record control, unlike the plain CustomValidator that
    ''' follows. Code touching either must cast to the matching type or the property throws.
    ''' </summary>
    Public ReadOnly Property RequestDetailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Status is shown as a literal like the other fields, even though the table exposes a filter
    ''' for it.
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Gets the record that corresponds to this record control.
    ''' </summary>
    ''' <param name="readWrite">True if the caller wants to open the record for read/write. False, otherwise.</param>
    ''' <returns>The MaintenanceMandatoryRequestRecord for this control. Returns null if there is no record is available (for instance, 
    ''' if a live record was requested and the record no longer exists).</returns>
    Public Function GetRecord(ByVal readWrite As Boolean) As MaintenanceMandatoryRequestRecord

        ' The base GetRecordData supplies the data. The cast requires that data to be a
        ' MaintenanceMandatoryRequestRecord, and a Nothing result passes through as Nothing.
        Return DirectCast(Me.GetRecordData(readWrite), MaintenanceMandatoryRequestRecord)

    End Function

    ''' <summary>
    ''' Hides the inherited Page with a BasePage-typed property. The cast throws if the hosting page
    ''' is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property
End Class
End Namespace
