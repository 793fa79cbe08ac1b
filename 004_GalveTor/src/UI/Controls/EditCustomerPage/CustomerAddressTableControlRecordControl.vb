' Gives code a typed handle on each child control of one customer-address row and on that row's
' data record. Every control property searches this control's subtree for a fixed id and casts the
' result to the expected web-control type. Nothing is cached, so each read repeats the search and
' reflects the control tree as it is at that moment. The row holds a selection radio button and,
' for each address field, an input control followed by its validators. GetRecord narrows the base
' class's record data to CustomerAddressRecord, and Page narrows the host page to BasePage;
' neither keeps any state of its own.
Namespace UI.Controls.EditCustomerPage

''' <summary>
''' These attributes only affect design-time tooling. ToolboxData gives the tag emitted when the
''' control is dropped from the toolbox, PersistChildren(True) keeps nested content as child
''' controls, and Designer names the read-write designer from System.Design used to render it.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:CustomerAddressTableControlRecordControl runat=server></{0}:CustomerAddressTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class CustomerAddressTableControlRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' The constructor runs before the control is added to any page or given its children.
  ''' AddSpecialEventHookUps therefore runs while Page is still Nothing and before any control found
  ''' by the properties below exists.
  ''' </summary>
  Public Sub New()
    AddSpecialEventHookUps()
  End Sub

#Region "Getting controls from Page methods"

  ''' <summary>
  ''' Radio button that picks this row inside its table. Its id carries the record name, so the task
  ''' row control below looks for a different id.
  ''' </summary>
  Public ReadOnly Property CustomerAddressRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
    Get
      ' FindControlRecursively walks this control's subtree for the id. If the search yields
      ' Nothing, CType returns Nothing. If a control with that id has another type, CType throws
      ' InvalidCastException. Renaming a child or changing its type therefore means changing this
      ' string or this return type as well.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
  End Property

  ''' <summary>
  ''' From here on each field follows one pattern: the input control, then up to five validators
  ''' whose ids are the field name plus a fixed suffix. Lookups depend on that naming, so renaming a
  ''' field means updating every related id string.
  ''' </summary>
  Public ReadOnly Property AddressTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Only locates the validator and sets none of its properties. Turning the title's required check
  ''' on or off has to be done by the caller through this reference.
  ''' </summary>
  Public ReadOnly Property AddressTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' The class holds no length values of its own. This accessor just hands back the max-length
  ''' validator so callers can inspect or adjust it.
  ''' </summary>
  Public ReadOnly Property AddressTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property AddressTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Each field has two custom-validator lookups, one typed RecordControlCustomValidator and one
  ''' typed CustomValidator. They are separate controls with separate ids, so code that hooks
  ''' validation must pick the right one.
  ''' </summary>
  Public ReadOnly Property AddressTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property AddressTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property StreetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property StreetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property StreetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property StreetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property StreetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Street2 has the same validator set as Street, including a RequiredFieldValidator lookup.
  ''' Whether an empty second line is rejected depends on that validator's settings, not on this
  ''' class.
  ''' </summary>
  Public ReadOnly Property Street2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property Street2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property Street2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property Street2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Street2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Street2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Telephone1 and Fax1 are plain FieldValueTextBox controls and this class applies no number
  ''' format to them. Any format rule can come only from the validators returned by the properties
  ''' in each group.
  ''' </summary>
  Public ReadOnly Property Telephone1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property Telephone1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property Telephone1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property Telephone1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Telephone1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Telephone1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property Fax1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property Fax1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property Fax1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property Fax1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Fax1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Fax1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' ZipCode and City are separate text boxes with separate validator sets. This class does not
  ''' link a postal code to a city; each one is looked up and checked on its own.
  ''' </summary>
  Public ReadOnly Property ZipCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ZipCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ZipCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ZipCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ZipCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ZipCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' State is a FieldValueDropDown rather than a text box. Its group has no
  ''' TextBoxMaxLengthValidator accessor, so it has four validator properties instead of five.
  ''' </summary>
  Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
    End Get
  End Property

  Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  '
  ' To customize, override this GetRecord function. 
  '
  Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerAddressRecord
    ' GetRecordData comes from the base class and receives readWrite unchanged, so the meaning of
    ' the flag is defined there.
    Dim r As BaseClasses.IRecord = Me.GetRecordData(readWrite)
    ' When no record comes back, the method returns Nothing before attempting the cast. Callers
    ' must test the result for Nothing before reading fields.
    If r Is Nothing Then
      Return Nothing
    End If
    ' DirectCast requires the runtime object to be a CustomerAddressRecord or a type derived from
    ' it. Any other IRecord throws InvalidCastException rather than yielding Nothing, as TryCast
    ' would.
    Return DirectCast(r, GalveTor.Business.CustomerAddressRecord)
  End Function

#End Region

  ''' <summary>
  ''' Called once per instance from New. Its body is empty, so constructing the control wires no
  ''' handlers.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' Shadows hides the base Page instead of overriding it. Code holding this control through a
  ''' base-class reference still gets the untyped base property; only references typed as this class
  ''' see BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' MyBase.Page is Nothing until the control sits in a page's tree, and in that case this
      ' property returns Nothing. If the hosting page does not derive from BasePage, CType throws
      ' InvalidCastException.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

End Class

End Namespace
