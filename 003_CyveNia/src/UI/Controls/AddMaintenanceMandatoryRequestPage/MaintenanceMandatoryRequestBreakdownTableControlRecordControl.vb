' Represents one row of the breakdown table. Its properties locate the row's selection radio
' button, the breakdown code drop-down with its link and validators, and the explanation text box
' with its validators, each by ID on every read. GetRecord returns the row's data typed as
' MaintenanceMandatoryRequestBreakdownRecord. The table control's GetSelectedRecord reaches that
' method through GetSelectedRecordControl. If an ID in the markup changes, the matching string
' here must change with it.
Imports CyveNia.Business.Shared
Imports CyveNia.Business
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls

Namespace UI.Controls.AddMaintenanceMandatoryRequestPage

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestBreakdownTableControlRecordControl runat=server></{0}:MaintenanceMandatoryRequestBreakdownTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaintenanceMandatoryRequestBreakdownTableControlRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        ' AddSpecialEventHookUps has an empty body, so construction attaches no handlers.
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            ' If the lookup yields Nothing, CType passes it through. A control of another type
            ' throws InvalidCastException; the same holds for every getter below.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    Public ReadOnly Property BreakdownCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' BreakdownCode is covered by four validators: required, field value, record-control
            ' custom and plain custom.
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
            ' FvLlsHyperLink is not fully qualified like the other types. It is resolved through
            ' the file's Imports, so it depends on which imported namespace defines it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Explanation has required, max-length, field-value and custom validators. The
            ' max-length validator is the only length check shown for either field.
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
        ' A Nothing from GetRecordData is returned as Nothing. Anything else is cast, which throws
        ' if it is not a breakdown record.
        Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
        If rec Is Nothing Then
            Return Nothing
        End If
        Return CType(rec, CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord)
    End Function

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows the base Page with the BasePage type, and throws if the hosting page is not
            ' a BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
