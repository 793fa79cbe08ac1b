#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

Imports CyveNia.Business
Imports CyveNia.Data
  
#End Region

  
Namespace UI.Controls.AddMaintenanceMandatoryRequestPage
  
#Region "Section 1: Do not modify this section."

''' <summary>
''' The designer replaces {0} in ToolboxData with the tag prefix when the control is dropped from
''' the toolbox. PersistChildren(True) keeps nested markup as child controls rather than properties,
''' and the recursive lookups below search those children.
''' </summary>
<System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestRecordControl runat=server></{0}:MaintenanceMandatoryRequestRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>
Public Class MaintenanceMandatoryRequestRecordControl
        Inherits BaseApplicationRecordControl
  
#End Region


#Region "Section 2:  Do not modify this section."
        
        ''' <summary>
        ''' This runs when the object is constructed, before the control is added to a page. Page is
        ''' still Nothing here, so nothing hooked up in AddSpecialEventHookUps may read Page.
        ''' </summary>
        Public Sub New()
            ' The constructor runs AddSpecialEventHookUps once for each instance. Any handler
            ' later placed there is therefore attached once, before ASP.NET raises Init or Load on
            ' the control. A handler attached after those events had fired would miss them for
            ' that request.
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This is public and currently empty. Each AddHandler placed here attaches once per call,
        ''' so calling it again outside the constructor would make the same handler fire twice.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
#Region "Control Events"
        
#End Region

#Region "Before Record Events"
        
#End Region
            
        End Sub

#Region "Helper Properties"
    
        ''' <summary>
        ''' Each helper property follows this pattern. The string must match the control's ID in the
        ''' markup exactly, and a rename there is not caught when compiling. CType passes Nothing
        ''' through unchanged, and raises InvalidCastException if a control with that ID has a
        ''' different type.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestDialogIcon() As Image
            Get
                ' Me is passed as the place where the search starts. Nothing is cached, so each
                ' read of the property runs the lookup again. Code that reads the same property
                ' many times in one method can keep the result in a local. A control added to or
                ' removed from the tree later in the request shows up on the next read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDialogIcon"), Image)
            End Get
        End Property
    
        ''' <summary>
        ''' A single lookup function serves the Image, Literal, text-box, drop-down and validator
        ''' getters alike. Option Strict On forbids implicit narrowing, so each getter needs its
        ''' explicit CType. Removing a CType stops the file from compiling rather than failing at
        ''' run time.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestDialogTitle() As Literal
            Get
                ' Like the icon above, this dialog title has no validators. Only the ten input
                ' fields further down carry any.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDialogTitle"), Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Each field forms a group: a Literal named after the field plus "Label", then the input,
        ''' then its validators. The label and the input are found by separate searches. Removing
        ''' the label from the markup makes only this getter return Nothing and leaves RequestTitle
        ''' working.
        ''' </summary>
        Public ReadOnly Property RequestTitleLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleLabel"), Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' When the ID is absent this returns Nothing, and a caller writing RequestTitle.Text would
        ''' then raise NullReferenceException. Check the result for Nothing wherever the markup may
        ''' not contain the field.
        ''' </summary>
        Public ReadOnly Property RequestTitle() As FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitle"), FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Validator names follow a fixed form: the field ID plus the validator kind. A renamed
        ''' field needs every one of its validator IDs renamed with it.
        ''' </summary>
        Public ReadOnly Property RequestTitleRequiredFieldValidator() As RequiredFieldValidator
            Get
                ' The lookup goes by the ID string alone. If two children in different naming
                ' containers both carry this ID, this getter returns at most one of them and
                ' cannot tell them apart.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        ''' <summary>
        ''' Text fields carry a TextBoxMaxLengthValidator. The drop-downs TypeCode, ProductCode and
        ''' Priority have none; they have only required, field-value and custom validators.
        ''' </summary>
        Public ReadOnly Property RequestTitleTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                ' Seven of the ten fields have a getter of this kind: RequestTitle, CustomerCode,
                ' EquipmentCode, SerialNo, RequestDate, RequestBy and RequestDetail.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestTitleFieldValueValidator() As FieldValueValidator
            Get
                ' Every one of the ten fields has exactly one FieldValueValidator getter, named as
                ' the field ID plus "FieldValueValidator". A search for that suffix therefore
                ' finds every field on the form.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        ''' <summary>
        ''' Each field has both a RecordControlCustomValidator and a plain CustomValidator, under
        ''' separate IDs. They are looked up independently, so either can be present without the
        ''' other.
        ''' </summary>
        Public ReadOnly Property RequestTitleRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                ' Both custom validator kinds are ReadOnly properties with no setter. Replacing
                ' one means changing the markup or the child controls, not assigning through this
                ' class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestTitleCustomValidator() As CustomValidator
            Get
                ' This getter differs from the one above only in its ID and its cast type. A
                ' RecordControlCustomValidator placed under this ID raises InvalidCastException
                ' here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleCustomValidator"), CustomValidator)
            End Get
        End Property
    
        ''' <summary>
        ''' TypeCodeLabel opens the group for the first drop-down. It is looked up exactly like the
        ''' text-box labels, because a label's getter does not depend on the kind of input it sits
        ''' beside.
        ''' </summary>
        Public ReadOnly Property TypeCodeLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel"), Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' This is a drop-down, so the value comes from its list. Required and field-value checks
        ''' still apply to it.
        ''' </summary>
        Public ReadOnly Property TypeCode() As FieldValueDropDown
            Get
                ' Inside this class an unqualified TypeCode refers to this property and hides the
                ' System.TypeCode enum. Code here that needs the enum must write System.TypeCode
                ' in full.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCode"), FieldValueDropDown)
            End Get
        End Property
    
        Public ReadOnly Property TypeCodeRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property TypeCodeFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property TypeCodeRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property TypeCodeCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeCustomValidator"), CustomValidator)
            End Get
        End Property
    
        ''' <summary>
        ''' Only TypeCode and ProductCode have an FvLlsHyperLink. Its type is also declared in this
        ''' page's namespace.
        ''' </summary>
        Public ReadOnly Property TypeCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
            Get
                ' This getter and ProductCodeFvLlsHyperLink share the same cast type. Code written
                ' against one applies unchanged to the other.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
            End Get
        End Property
    
        Public ReadOnly Property CustomerCodeLabel() As Literal
            Get
                ' CustomerCode is a text box, although TypeCode before it and ProductCode after it
                ' are drop-downs. It therefore has all five validator getters, max length
                ' included.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), Literal)
            End Get
        End Property
    
        Public ReadOnly Property CustomerCode() As FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), FieldValueTextBox)
            End Get
        End Property
    
        Public ReadOnly Property CustomerCodeRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property CustomerCodeTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property
    
        Public ReadOnly Property CustomerCodeFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property CustomerCodeCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), CustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property ProductCodeLabel() As Literal
            Get
                ' ProductCode repeats the TypeCode group exactly: a label, a drop-down, four
                ' validators and an FvLlsHyperLink.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), Literal)
            End Get
        End Property
    
        Public ReadOnly Property ProductCode() As FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), FieldValueDropDown)
            End Get
        End Property
    
        Public ReadOnly Property ProductCodeRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property ProductCodeFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property ProductCodeRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property ProductCodeCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeCustomValidator"), CustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property ProductCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
            End Get
        End Property
    
        Public ReadOnly Property EquipmentCodeLabel() As Literal
            Get
                ' EquipmentCode and SerialNo, which follow, are two more text-box groups with
                ' seven getters each: a label, a text box and five validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), Literal)
            End Get
        End Property
    
        Public ReadOnly Property EquipmentCode() As FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), FieldValueTextBox)
            End Get
        End Property
    
        Public ReadOnly Property EquipmentCodeRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property EquipmentCodeTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property
    
        Public ReadOnly Property EquipmentCodeFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property EquipmentCodeRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property EquipmentCodeCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeCustomValidator"), CustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property SerialNoLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), Literal)
            End Get
        End Property
    
        Public ReadOnly Property SerialNo() As FieldValueTextBox
            Get
                ' Every text-box getter returns FieldValueTextBox. If a field's markup control is
                ' changed to another type, such as a drop-down, this return type must change with
                ' it, or every read raises InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), FieldValueTextBox)
            End Get
        End Property
    
        Public ReadOnly Property SerialNoRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property
    
        Public ReadOnly Property SerialNoFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property SerialNoRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property SerialNoCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), CustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDateLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateLabel"), Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' RequestDate is a FieldValueTextBox rather than a drop-down. The date is therefore
        ''' entered as text and is held to a maximum length like the other text fields.
        ''' </summary>
        Public ReadOnly Property RequestDate() As FieldValueTextBox
            Get
                ' The RequestDate group has eight getters, one more than the other text boxes,
                ' because of the FvDsHyperLink further down.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDate"), FieldValueTextBox)
            End Get
        End Property
    
        Public ReadOnly Property RequestDateRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDateTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDateFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDateRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDateCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateCustomValidator"), CustomValidator)
            End Get
        End Property
    
        ''' <summary>
        ''' This is the only FvDsHyperLink on the form, and it belongs to RequestDate. Its type is
        ''' declared in this page's namespace, so the cast fails for a control with this ID taken
        ''' from elsewhere.
        ''' </summary>
        Public ReadOnly Property RequestDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property
    
        Public ReadOnly Property RequestByLabel() As Literal
            Get
                ' RequestBy is another text box. Its label Literal holds no reference to the
                ' input, so the pairing rests only on the shared name prefix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByLabel"), Literal)
            End Get
        End Property
    
        Public ReadOnly Property RequestBy() As FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestBy"), FieldValueTextBox)
            End Get
        End Property
    
        Public ReadOnly Property RequestByRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestByTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestByFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestByRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestByCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByCustomValidator"), CustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property PriorityLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Priority is the third drop-down on the form and, like the others, has no max-length
        ''' validator.
        ''' </summary>
        Public ReadOnly Property Priority() As FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), FieldValueDropDown)
            End Get
        End Property
    
        Public ReadOnly Property PriorityRequiredFieldValidator() As RequiredFieldValidator
            Get
                ' Priority has the same four validator getters as TypeCode and ProductCode but,
                ' unlike them, no hyperlink getter.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property PriorityFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property PriorityRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property PriorityCustomValidator() As CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityCustomValidator"), CustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDetailLabel() As Literal
            Get
                ' RequestDetail closes the list of ten fields and is the seventh text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailLabel"), Literal)
            End Get
        End Property
    
        Public ReadOnly Property RequestDetail() As FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetail"), FieldValueTextBox)
            End Get
        End Property
    
        Public ReadOnly Property RequestDetailRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDetailTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDetailFieldValueValidator() As FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailFieldValueValidator"), FieldValueValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDetailRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property
    
        Public ReadOnly Property RequestDetailCustomValidator() As CustomValidator
            Get
                ' This is the last field getter. A field added to the markup needs its own group
                ' of getters added here before it can be reached through a typed property like the
                ' others.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailCustomValidator"), CustomValidator)
            End Get
        End Property
    
        
        ''' <summary>
        ''' The readWrite flag is passed straight to GetRecordData. When no record is found the
        ''' result is Nothing. A record of any other IRecord type raises InvalidCastException at the
        ''' final cast rather than returning Nothing, so a Nothing result always means no record.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As MaintenanceMandatoryRequestRecord
            ' GetRecordData is not declared in this class, so the call reaches the base chain
            ' through BaseApplicationRecordControl. It returns the general IRecord type. Under
            ' Option Strict On, narrowing that to MaintenanceMandatoryRequestRecord needs the
            ' explicit CType at the end.
            Dim _record As IRecord = GetRecordData(readWrite)
            ' Testing for Nothing first turns the no-record case into an explicit early exit, so
            ' the cast below is reached only with an actual record.
            If _record Is Nothing Then
                Return Nothing
            End If
            ' The cast returns the same object, only typed as MaintenanceMandatoryRequestRecord.
            ' Callers can then reach its members without casting in the aspx or the code-behind.
            Return CType(_record, MaintenanceMandatoryRequestRecord)
        End Function

        ' helper fuctions so we don't have to cast in the aspx file.

            
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Shadows hides the base Page only when the call is made through this type. A
                ' reference typed as the base control still gets the plain Page. The cast raises
                ' InvalidCastException if the hosting page does not derive from BasePage, and
                ' gives Nothing while the control is not yet on a page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

End Class

#End Region

End Namespace
