Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace UI.Controls.AddEquipmentPage

    Partial Public Class MaintenanceMandatoryRequestTableControlRecordControl

        Public Sub AddSpecialEventHookUps()
        End Sub

        '''<summary>
        '''MaintenanceMandatoryRequestRecordRowSelection control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property MaintenanceMandatoryRequestRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowSelection"),BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        '''<summary>
        '''RequestTitle control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitle"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''RequestTitleRequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''RequestTitleTextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''RequestTitleFieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''RequestTitleRecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''RequestTitleCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''TypeCode control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property TypeCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCode"),BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        '''<summary>
        '''TypeCodeRequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property TypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''TypeCodeFieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property TypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''TypeCodeRecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property TypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''TypeCodeCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property TypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''TypeCodeFvLlsHyperLink control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property TypeCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFvLlsHyperLink"),GalveTor.UI.FvLlsHyperLink)
            End Get
        End Property

        '''<summary>
        '''GroupCode1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property GroupCode1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''GroupCode1RequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property GroupCode1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''GroupCode1TextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property GroupCode1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1TextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''GroupCode1FieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property GroupCode1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''GroupCode1RecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property GroupCode1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''GroupCode1CustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property GroupCode1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''DepartmentCode1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property DepartmentCode1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''DepartmentCode1RequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property DepartmentCode1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''DepartmentCode1TextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property DepartmentCode1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1TextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''DepartmentCode1FieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property DepartmentCode1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''DepartmentCode1RecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property DepartmentCode1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''DepartmentCode1CustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property DepartmentCode1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''LocationCode1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property LocationCode1() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1"),BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        '''<summary>
        '''LocationCode1RequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property LocationCode1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''LocationCode1FieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property LocationCode1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''LocationCode1RecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property LocationCode1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''LocationCode1CustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property LocationCode1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''LocationCode1FvLlsHyperLink control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property LocationCode1FvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1FvLlsHyperLink"),GalveTor.UI.FvLlsHyperLink)
            End Get
        End Property

        '''<summary>
        '''RequestDate control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDate"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''RequestDateRequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDateTextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDateFieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDateRecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDateCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDateFvDsHyperLink control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateFvDsHyperLink"),GalveTor.UI.FvDsHyperLink)
            End Get
        End Property

        '''<summary>
        '''RequestBy control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestBy() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestBy"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''RequestByRequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestByRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''RequestByTextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestByTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''RequestByFieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestByFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''RequestByRecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestByRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''RequestByCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestByCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Priority control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''PriorityRequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property PriorityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''PriorityTextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property PriorityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''PriorityFieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property PriorityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''PriorityRecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property PriorityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''PriorityCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property PriorityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDetail control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDetail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetail"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''RequestDetailRequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDetailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDetailTextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDetailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDetailFieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDetailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDetailRecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDetailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''RequestDetailCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RequestDetailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Status1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Status1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''Status1RequiredFieldValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Status1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''Status1TextBoxMaxLengthValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Status1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1TextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''Status1FieldValueValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Status1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''Status1RecordControlCustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Status1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''Status1CustomValidator control.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Status1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Returns a CyveNia.Business.MaintenanceMandatoryRequestRecord object for the contents of the record control.
        '''</summary>
        '''<remarks>
        '''To set the record in the database from the contents of a record control, it is necessary to call 
        '''GetRecord on the record control, and then call GetPageRecord on the page on which the record control
        '''appears to get a page-level record object containing the record control.  The page record may
        ''' aggregate multiple record controls.
        '''</remarks>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestRecord
        Return CType( GetRecordData(readWrite), CyveNia.Business.MaintenanceMandatoryRequestRecord)
        End Function

        '''<summary>
        '''Provides strongly typed access to Page object for this control.  This is a design-time property.
        '''</summary>
        '''<remarks>
        '''</remarks>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

End Namespace
