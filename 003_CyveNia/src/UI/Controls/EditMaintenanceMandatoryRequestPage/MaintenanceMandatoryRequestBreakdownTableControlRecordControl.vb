' Represents one row of the breakdown table and gives typed access to the row's edit, view and
' selection controls. It also exposes the breakdown code drop-down, the explanation text box and
' the validators on each of those two fields. GetRecord turns the data from GetRecordData in the
' base class into a MaintenanceMandatoryRequestBreakdownRecord. The table control reaches this
' method through its selection and row lists. The properties search by ID on each read, so a
' control added after construction is still found.
Option Strict On
Option Explicit On

Namespace UI.Controls.EditMaintenanceMandatoryRequestPage

<System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestBreakdownTableControlRecordControl runat=server></{0}:MaintenanceMandatoryRequestBreakdownTableControlRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaintenanceMandatoryRequestBreakdownTableControlRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        ' The hook-up method is empty, so no row-level handlers are added here.
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' The search starts at this row control rather than at the page or the table, and the
            ' cast throws if the control found is not an ImageButton.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    Public ReadOnly Property BreakdownCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' The drop-down has four validators that follow: required, field value, record-control
            ' custom and plain custom. Each is fetched on its own, so one of them missing from the
            ' markup does not affect the others.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property BreakdownCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property BreakdownCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property BreakdownCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property BreakdownCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property BreakdownCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' FvLlsHyperLink is named without a namespace, unlike the other control types, so it
            ' resolves through the project's imports. The cast throws if the control found is of
            ' another type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The explanation box has four validators that follow, one of them a maximum-length
            ' check in place of the drop-down's lookup link.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ExplanationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ExplanationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ExplanationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ExplanationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ExplanationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public Function GetRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord
        ' readWrite goes straight to GetRecordData, so the table control's GetSelectedRecord and
        ' this method return the same kind of record for the same flag.
        Dim c As BaseClasses.IRecord = GetRecordData(readWrite)
        If c Is Nothing Then
            Return Nothing
        End If
        ' The earlier check returns Nothing directly. Any other record must be a
        ' MaintenanceMandatoryRequestBreakdownRecord, or CType throws InvalidCastException.
        Return CType(c, CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord)
    End Function

    ''' <summary>
    ''' As in the table control, this Page hides the base one only through this type and throws if
    ''' the hosting page is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class
End Namespace
