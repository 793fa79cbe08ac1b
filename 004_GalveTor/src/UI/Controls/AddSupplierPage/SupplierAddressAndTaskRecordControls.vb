Option Strict On
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace UI.Controls.AddSupplierPage

''' <summary>
''' Two ASP.NET record controls, one for an editable supplier-address row and one for a
''' supplier-task row, give typed access to the child controls declared in their markup. Each
''' property searches this control's subtree for a fixed ID and casts the result to the expected
''' web-control type, so nothing is cached and every read walks the tree again. Each input field
''' comes with its own set of validator lookups, and the State and TaskID fields have smaller sets.
''' GetRecord takes the record from the inherited GetRecordData and narrows it to the matching
''' business record type. The shadowing Page property does the same narrowing for the hosting page.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:SupplierAddressTableControlRecordControl runat=server></{0}:SupplierAddressTableControlRecordControl>")> _
Public Class SupplierAddressTableControlRecordControl
    Inherits BaseApplicationRecordControl


#Region "Section 1: Do not modify this section."
    
    ''' <summary>
    ''' ASP.NET creates the control before it joins a page's control tree. While this runs, Page is
    ''' still Nothing and none of the properties below can find a child control.
    ''' </summary>
    Public Sub New()
        ' The hook is called from the constructor, so any handler wiring added to it runs once per
        ' instance, before Init and before any child control exists.
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so construction does nothing beyond what BaseApplicationRecordControl
    ''' does. Code added here cannot look up children by ID, because they are created later in the
    ''' page life cycle.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region
  
#Region " Form Keys "

#End Region

#Region "Section 2: It is recommended that you do not modify this section."
    
    ''' <summary>
    ''' Every property below follows the same pattern. It takes no arguments, keeps no state, and
    ''' looks its control up again on each Get. Code that reads a property inside a loop should keep
    ''' the result in a local variable rather than pay for a recursive tree walk on every iteration.
    ''' </summary>
    Public ReadOnly Property SupplierAddressRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            ' The search starts from Me. Two instances of this record control on one page
            ' therefore each get their own child, even though the ID strings are the same. The
            ' literal must match the control's ID in the markup exactly, because the compiler
            ' cannot check it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property
  
    ''' <summary>
    ''' AddressTitle is a text box bound to a field value. The five properties after it reach the
    ''' validators attached to that text box, and each later text-box field repeats the same five.
    ''' </summary>
    Public ReadOnly Property AddressTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Option Strict On forbids an implicit narrowing from the Control returned by the
            ' search, so CType is required. If the search yields Nothing, CType passes Nothing
            ' through. If it finds a control of another type, CType throws InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
  
    ''' <summary>
    ''' Exposing the validator lets page code change its Enabled or ErrorMessage at run time without
    ''' touching the markup. This applies equally to every validator property in both classes.
    ''' </summary>
    Public ReadOnly Property AddressTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
  
    ''' <summary>
    ''' A max-length validator exists only for text boxes here. The State dropdown further down has
    ''' no counterpart.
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
    ''' There are two separate custom validator lookups per field, one of the record-control kind
    ''' and one plain. Code that disables validation for a field has to handle both, as well as the
    ''' required, max-length and field-value validators.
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
  
    ''' <summary>
    ''' Street repeats the AddressTitle pattern: one text box and five validators, all found by ID
    ''' prefix plus suffix. Renaming the text box in markup without renaming its validators breaks
    ''' only the validator lookups.
    ''' </summary>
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
    ''' Street2 has a RequiredFieldValidator property like the other fields. Whether that validator
    ''' is present or enabled is decided by the markup, not by this class.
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
    ''' Telephone1 is a plain FieldValueTextBox. Nothing in this class limits its characters, so any
    ''' format rule has to live in the validators this group returns.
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
  
    ''' <summary>
    ''' Fax1 uses the same text box and five-validator layout as Telephone1.
    ''' </summary>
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
    ''' ZipCode is read through a text box like the other address parts. Its value reaches the
    ''' record only through whatever the base class does with these controls.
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
  
    ''' <summary>
    ''' City is the last text-box field in the address group. State, which follows, is the only
    ''' dropdown in this class.
    ''' </summary>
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
    ''' State is a FieldValueDropDown, so its value comes from a fixed list rather than free text.
    ''' Code that reads it must cast to this type, not to FieldValueTextBox.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property
  
    ''' <summary>
    ''' State has four validator lookups instead of five, because no TextBoxMaxLengthValidator
    ''' property exists for a dropdown.
    ''' </summary>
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

#End Region

#Region "Section 3: You may modify the following section."

    ''' <summary>
    ''' GetRecord passes readWrite unchanged to the inherited GetRecordData and only changes the
    ''' static type of the result. Callers get Nothing back whenever GetRecordData returns Nothing.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierAddressRecord
    
        ' Everything about how the record is loaded or created, and what readWrite changes, is
        ' decided inside GetRecordData. This method adds no caching of its own.
        Dim record As BaseClasses.IRecord = GetRecordData(readWrite) 
    
        ' The early return makes the no-record case explicit. A caller must test the result before
        ' reading fields from it.
        If record Is Nothing Then
            Return Nothing
        End If
        
        ' If GetRecordData ever returns an IRecord of a different class, this CType throws
        ' InvalidCastException rather than returning Nothing.
        Return CType(record, GalveTor.Business.SupplierAddressRecord)
        
    End Function
    
    ''' <summary>
    ''' Shadows hides the inherited Page only for callers that hold this class's own type. Code that
    ''' holds the control as BaseApplicationRecordControl or Control still gets the base property,
    ''' typed as the base Page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' The cast throws InvalidCastException when the hosting page does not derive from
            ' BaseClasses.Web.UI.BasePage, and it returns Nothing before the control is added to a
            ' page.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
#End Region

End Class

''' <summary>
''' The task row control has the same structure as the address control above: a constructor hook,
''' ID-based child lookups with per-field validators, and a typed GetRecord and Page. Only the field
''' set and the record type differ.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:SupplierTaskTableControlRecordControl runat=server></{0}:SupplierTaskTableControlRecordControl>")> _
Public Class SupplierTaskTableControlRecordControl
    Inherits BaseApplicationRecordControl


#Region "Section 1: Do not modify this section."
    
    ''' <summary>
    ''' As in the address control, construction happens before the control has a parent, so none of
    ''' the child lookups can succeed yet.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' This is an empty hook kept separate from the address control's hook. Handlers added here
    ''' affect only task rows.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region
  
#Region " Form Keys "

#End Region

#Region "Section 2: It is recommended that you do not modify this section."
    
    ''' <summary>
    ''' The radio button is found under this row's own subtree. Each task row instance therefore
    ''' resolves its own selector, even though every row uses the same ID.
    ''' </summary>
    Public ReadOnly Property SupplierTaskRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property
  
    ''' <summary>
    ''' TaskID is a FieldValueLiteral, which has no input. That is why it is the one task field with
    ''' no validator properties, and why its value cannot be edited through this control.
    ''' </summary>
    Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
  
    ''' <summary>
    ''' TaskDate is entered through a text box, not a date picker control. Any date parsing or range
    ''' rule has to come from the validators below it.
    ''' </summary>
    Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
  
    Public ReadOnly Property TaskDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
  
    ''' <summary>
    ''' The max-length validator on the date text box limits only the length of the typed string. It
    ''' does not make the text a valid date.
    ''' </summary>
    Public ReadOnly Property TaskDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
  
    Public ReadOnly Property TaskDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
  
    Public ReadOnly Property TaskDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
  
    Public ReadOnly Property TaskDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
  
    ''' <summary>
    ''' TaskDateFvDsHyperLink is the one child here whose type is not a BaseClasses web control. It
    ''' is returned as FvDsHyperLink, and the same Nothing and cast rules apply as for every other
    ''' lookup.
    ''' </summary>
    Public ReadOnly Property TaskDateFvDsHyperLink() As FvDsHyperLink
        Get
            ' FvDsHyperLink is unqualified, so it resolves through the enclosing namespace or the
            ' project's imports. Moving this class to another namespace can stop it from
            ' compiling.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property
  
    ''' <summary>
    ''' TaskDescription starts the next group of text boxes, each with the same five validator
    ''' lookups used throughout the address control.
    ''' </summary>
    Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
  
    Public ReadOnly Property TaskDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
  
    Public ReadOnly Property TaskDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
  
    Public ReadOnly Property TaskDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
  
    Public ReadOnly Property TaskDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
  
    Public ReadOnly Property TaskDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
  
    ''' <summary>
    ''' Explanations1 follows the same text-box and validator pattern. Its max-length validator is
    ''' the only length limit this class exposes for it.
    ''' </summary>
    Public ReadOnly Property Explanations1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
  
    Public ReadOnly Property Explanations1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
  
    Public ReadOnly Property Explanations1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
  
    Public ReadOnly Property Explanations1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
  
    Public ReadOnly Property Explanations1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
  
    Public ReadOnly Property Explanations1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
  
    ''' <summary>
    ''' SupplierContact is free text here, held in a text box. Nothing in this class links it to a
    ''' contact record.
    ''' </summary>
    Public ReadOnly Property SupplierContact() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContact"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
  
    Public ReadOnly Property SupplierContactRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
  
    Public ReadOnly Property SupplierContactTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
  
    Public ReadOnly Property SupplierContactFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
  
    Public ReadOnly Property SupplierContactRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
  
    Public ReadOnly Property SupplierContactCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
  
    ''' <summary>
    ''' PurchasingRepresentative is the last field group. Its layout is the same as
    ''' SupplierContact's, and its validators use the same suffixes.
    ''' </summary>
    Public ReadOnly Property PurchasingRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
  
    Public ReadOnly Property PurchasingRepresentativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
  
    Public ReadOnly Property PurchasingRepresentativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
  
    Public ReadOnly Property PurchasingRepresentativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
  
    Public ReadOnly Property PurchasingRepresentativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
  
    ''' <summary>
    ''' This is the final validator lookup. Adding a new field means adding a matching set of
    ''' properties with IDs that agree with the markup.
    ''' </summary>
    Public ReadOnly Property PurchasingRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

#End Region

#Region "Section 3: You may modify the following section."

    ''' <summary>
    ''' This works the same way as the address GetRecord but narrows to SupplierTaskRecord. The two
    ''' methods are not interchangeable, because each cast fails on the other's record type.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierTaskRecord
    
        ' readWrite is forwarded unchanged. Any difference between read-only and writable
        ' retrieval comes from the inherited GetRecordData.
        Dim record As BaseClasses.IRecord = GetRecordData(readWrite) 
    
        If record Is Nothing Then
            Return Nothing
        End If
        
        ' An IRecord of any other class makes this line throw InvalidCastException. A missing
        ' record returns Nothing instead.
        Return CType(record, GalveTor.Business.SupplierTaskRecord)
        
    End Function
    
    ''' <summary>
    ''' As in the address control, this shadows rather than overrides. The BasePage typing holds
    ''' only when the caller refers to this class directly.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' This returns Nothing before the control is placed on a page. It throws if the page
            ' is not a BaseClasses.Web.UI.BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
#End Region

End Class

End Namespace
