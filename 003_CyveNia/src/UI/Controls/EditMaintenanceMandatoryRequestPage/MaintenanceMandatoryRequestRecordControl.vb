Option Strict On
Option Explicit On


Namespace UI.Controls.EditMaintenanceMandatoryRequestPage

''' <summary>
''' Main form of the edit page. Title, type, serial number, requester, priority and details are
''' input controls. Request ID, customer, product, equipment, request date and status are literals
''' shown for reading only.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestRecordControl runat=server></{0}:MaintenanceMandatoryRequestRecordControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaintenanceMandatoryRequestRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' The constructor takes no arguments, so the tag in ToolboxData can create the control. The
    ''' implicit base constructor runs first, then AddSpecialEventHookUps. A hook-up can rely on
    ''' setup done in the base constructors, but not on property values that markup assigns after
    ''' construction.
    ''' </summary>
    Public Sub New()
        ' Runs during construction, before the page life cycle begins. Hook-ups added to
        ' AddSpecialEventHookUps run once per instance.
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so a new instance attaches nothing extra. The method is Public, so a
    ''' second outside call would run any hook-ups added here again. Code placed here has to
    ''' tolerate being run twice, or be called only from New.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The return type is the BaseClasses Image, not System.Web.UI.WebControls.Image. A plain
    ''' ASP.NET Image with this ID would fail the cast. If the lookup returns Nothing, CType passes
    ''' Nothing through, so a missing ID shows up at the caller as a NullReferenceException, not
    ''' here.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Every accessor in this class looks its control up by ID on each call. Each string
            ' must match the ID in the markup. A control found with another type makes the cast
            ' throw, so markup and property types must change together.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property MaintenanceMandatoryRequestDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The dialog title is a plain Literal, like the captions, not a FieldValueLiteral like
            ' the record values. Its text is not one of the record's fields shown on this form.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RequestIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Each of the twelve value controls in this class has a caption with the same ID plus
            ' a Label suffix. Renaming a field in markup therefore means changing the caption ID,
            ' the value ID and any validator IDs that share its prefix. Nothing is cached, so each
            ' property read repeats the search. Keep the result in a local when one control is
            ' used several times.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' A literal, so the request ID is displayed but cannot be changed through this form, and it
    ''' has no validators.
    ''' </summary>
    Public ReadOnly Property RequestID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RequestTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RequestTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Editable title. It has required, max length, field value, record custom and custom
            ' validators, and their IDs all start with RequestTitle.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property RequestTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Each of the four text boxes (title, serial number, requester, details) has
            ' validators under the same five suffixes: RequiredFieldValidator,
            ' TextBoxMaxLengthValidator, FieldValueValidator, RecordControlCustomValidator and
            ' CustomValidator. A new text field added to this form would follow that pattern.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property RequestTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The required, field value, record control custom and custom validators exist for all
            ' six input fields. Only this max length kind depends on the field being a text box
            ' rather than a drop-down.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property RequestTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property RequestTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The two custom validators are separate controls with their own IDs and their own
            ' declared types, RecordControlCustomValidator and CustomValidator. Swapping the two
            ' IDs in markup can make one or both of these casts throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property RequestTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property TypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property TypeCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' Type is picked from a drop-down. It has no max length validator, only required,
            ' field value and the two custom validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property TypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property TypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property TypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property TypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' FvLlsHyperLink is written without a namespace, unlike the BaseClasses types around it. It
    ''' resolves through this project's namespace or imports, so moving this class to another
    ''' namespace can stop it compiling.
    ''' </summary>
    Public ReadOnly Property TypeCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' The type code is the only field with a companion hyperlink. Priority, the other
            ' drop-down, has none.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            ' Customer, product and equipment codes are literals. They are shown from the record
            ' but are not posted back as input from this form.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' This accessor follows the same literal pattern as CustomerCode. No validator accessor exists
    ''' for it, so nothing on this form checks the product code.
    ''' </summary>
    Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Editable serial number. It has the same validator set as the title, including a max
            ' length check.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property SerialNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RequestDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            ' The request date is a literal, so it is shown only and has no validators here.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RequestByLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RequestBy() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Editable requester text box. It carries the full validator set, including a max
            ' length check.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestBy"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' The requester is a free-text box, not a drop-down. Whatever text is typed is what the five
    ''' RequestBy validators check.
    ''' </summary>
    Public ReadOnly Property RequestByRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property RequestByTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property RequestByFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property RequestByRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property RequestByCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' Priority is a drop-down. Like the type, it has no max length validator.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' Priority has the same four validators as TypeCode: required, field value, record control
    ''' custom and custom.
    ''' </summary>
    Public ReadOnly Property PriorityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property PriorityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property PriorityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property PriorityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RequestDetail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Editable request details. Its max length validator limits the text like the title,
            ' serial number and requester boxes.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property RequestDetailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Each of the four text boxes has its own max length validator, so each can carry its
            ' own limit in markup. Nothing in this class sets or reads those limits.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property RequestDetailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Status is the last of twelve caption and value pairs. Six values are FieldValueLiterals with
    ''' no validators. The other six are inputs: four text boxes with five validators each (20) and
    ''' two drop-downs with four each (8), giving 28 validator accessors in all.
    ''' </summary>
    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            ' Status is a literal, so on this form it is shown and has no validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing when the control holds no record data. readWrite is passed to GetRecordData
    ''' unchanged. Data of another record type makes the cast throw.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestRecord
        ' The result is held as the IRecord interface so the Nothing test can run before the cast
        ' to the specific record class.
        Dim c As BaseClasses.IRecord = GetRecordData(readWrite)
        If c Is Nothing Then
            ' Callers must test the result for Nothing before reading any of its fields.
            Return Nothing
        End If
        ' A narrowing cast. A record of any class other than MaintenanceMandatoryRequestRecord
        ' raises InvalidCastException here instead of being returned.
        Return CType(c, CyveNia.Business.MaintenanceMandatoryRequestRecord)
    End Function

    ''' <summary>
    ''' Shadows Page to return BasePage. The cast throws when the hosting page is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' MyBase.Page is the standard Control.Page, which is Nothing until the control sits in
            ' a page's control tree. In that case CType yields Nothing rather than throwing.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class
End Namespace
