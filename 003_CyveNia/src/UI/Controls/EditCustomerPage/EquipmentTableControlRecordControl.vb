#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls

Imports CyveNia.Business
Imports CyveNia.Data


Imports CyveNia.UI

#End Region

  
Namespace UI.Controls.EditCustomerPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' One row of the equipment table on the edit customer page. It exposes each control in the row by
''' ID and returns the row's record. PersistChildren(True) keeps nested markup as child controls,
''' which the lookups by ID rely on. In ToolboxData, {0} is replaced by the tag prefix when the
''' control is dropped from the toolbox.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:EquipmentTableControlRecordControl runat=server></{0}:EquipmentTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class EquipmentTableControlRecordControl
        Inherits BaseApplicationRecordControl

#End Region

  
#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Runs before any child control of this row exists. Code hooked in through
        ''' AddSpecialEventHookUps therefore cannot reach the row's text boxes, buttons or
        ''' validators through the lookup properties below.
        ''' </summary>
        Public Sub New()
            ' Visual Basic inserts an implicit call to the parameterless
            ' BaseApplicationRecordControl constructor ahead of this statement, so the base class
            ' has finished its own setup by the time AddSpecialEventHookUps runs. Because the call
            ' sits in the constructor, it is tied to object creation: the table gets one run of it
            ' for each row object it builds, and none of it waits for a page event to fire.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty, and called once from the constructor. Anything added here runs once per row
        ''' instance, before the control tree under the row is built.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub
#End Region

  
#Region "Section 3: You may modify the code in this section."

#End Region

#Region "Helper Properties"
        
        ''' <summary>
        ''' The edit button, view button and selection control are found the same way as the field
        ''' controls. The markup controls with these IDs must be a BaseClasses ImageButton,
        ''' ImageButton and TableControlRadioButton in that order, or the cast throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property EquipmentRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' The ID string must equal the control's ID in the markup exactly. The compiler
                ' cannot check it, so renaming only one side breaks the lookup at run time and not
                ' at build time. Every property in this region follows this rule.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' The view button has the same declared type as the edit button. If the two IDs were
        ''' exchanged in the markup, both casts would still succeed and each property would return
        ''' the other button. The mix-up would then show up as the wrong button reacting, not as an
        ''' exception.
        ''' </summary>
        Public ReadOnly Property EquipmentRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' The cast accepts a BaseClasses ImageButton or any class derived from it. Any
                ' other control type under this ID throws InvalidCastException when this getter is
                ' read, not when the page is built, so a wrong markup type can stay hidden until
                ' some code first touches this property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' The selection control's declared type differs from both buttons. Putting an ImageButton
        ''' under this ID, or this control under a button ID, fails the cast instead of quietly
        ''' returning the wrong control.
        ''' </summary>
        Public ReadOnly Property EquipmentRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' Every row in the table carries its own control with this same ID. The search is
                ' rooted at Me, the row instance, so each row returns its own selection control.
                ' With ten rows on the page, ten row objects each resolve
                ' "EquipmentRecordRowSelection" to a different control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' From here on each field follows the same six-member pattern. First comes a
        ''' FieldValueTextBox named after the field. Then come RequiredFieldValidator,
        ''' TextBoxMaxLengthValidator, FieldValueValidator, RecordControlCustomValidator and
        ''' CustomValidator properties, whose names and lookup IDs are the field name plus that
        ''' suffix. Removing a control from the markup leaves its property searching for an ID that
        ''' is no longer there.
        ''' </summary>
        Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Each access searches the row's control tree again; nothing is stored between
                ' calls. Code that reads one of these properties many times in a loop repeats the
                ' search every time, so a local copy avoids the repeated walk.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each validator ID is the field name with the suffix appended and no separator:
        ''' "EquipmentCode" plus "RequiredFieldValidator" gives
        ''' "EquipmentCodeRequiredFieldValidator". Renaming a field therefore means renaming six
        ''' markup IDs and six lookup strings together, because any string left behind keeps
        ''' searching for the old name.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' CType converts Nothing to Nothing without error. If the search comes back empty,
                ' the getter returns Nothing, and the failure appears later as a
                ' NullReferenceException wherever the caller first uses a member of the result.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' A TextBoxMaxLengthValidator property exists for every field in the row, including the
        ''' date, amount and note fields. This class declares no other validator type for any of
        ''' them.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The declared type is the BaseClasses TextBoxMaxLengthValidator, so the cast
                ' accepts that class or one derived from it and rejects anything else placed under
                ' this ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Each of the five validator properties searches for its own ID and returns its own
        ''' control. None is reached through the text box property or through another validator, so
        ''' reading all five costs five separate searches.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' RecordControlCustomValidator and CustomValidator are two different declared types under
        ''' two different IDs. Code that needs both has to read both properties, because this class
        ''' offers no way to reach one through the other.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' A RecordControlCustomValidator placed under the plain
                ' "EquipmentCodeCustomValidator" ID, or the reverse, fails the cast on whichever
                ' property expects the other type, unless the control's class derives from that
                ' type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the control and does nothing more. This class never sets which
        ''' control the validator checks and never attaches a handler to it.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' This ID is also the tail of "EquipmentCodeRecordControlCustomValidator". Because
                ' the lookup needs an exact ID match, this property returns only the control whose
                ' whole ID is "EquipmentCodeCustomValidator", never the record-control validator
                ' whose ID ends with the same words.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' For each text box, the property name and the lookup ID are the same string with no
        ''' suffix, so "Description" is searched for exactly as written. Only the five validator IDs
        ''' that follow carry a suffix.
        ''' </summary>
        Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' If two controls inside one row carried the ID "Description", which of them comes
                ' back would depend on how FindControlRecursively walks the tree, not on anything
                ' in this class. Each ID therefore has to be unique within a row for this property
                ' to pick out one control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The property has only a getter. A caller can change settings on the validator object it
        ''' receives, but cannot swap a different control in through this property.
        ''' </summary>
        Public ReadOnly Property DescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The return type is spelled out as the BaseClasses RequiredFieldValidator. An
                ' ASP.NET RequiredFieldValidator is a different class, so one placed under this ID
                ' fails the cast even though its short class name matches.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Reading this property while the markup holds some other validator class under
        ''' "DescriptionTextBoxMaxLengthValidator" throws InvalidCastException, because the target
        ''' of the cast is TextBoxMaxLengthValidator.
        ''' </summary>
        Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property DescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property DescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property DescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The Description group ends here. The order of the properties in this class has
                ' no effect on any lookup, because each getter finds its control by ID alone.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' "EquipmentTypeCode" and "EquipmentCode" differ only by the word Type in the middle.
        ''' Because the ID must match exactly, the EquipmentCode property never returns this text
        ''' box, and this property never returns the other one.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Reading the text box and then this validator runs two independent searches with nothing
        ''' held in between. Each call therefore reflects the row's control tree at the moment that
        ''' call runs.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The declared type decides what this getter accepts: a FieldValueValidator or a subclass
        ''' passes, and anything else under "EquipmentTypeCodeFieldValueValidator" throws.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-control validator for this field is searched for under
        ''' "EquipmentTypeCodeRecordControlCustomValidator", which is the field name followed
        ''' directly by the suffix.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' "GroupCode" is the end of "ResourceGroupCode". Exact ID matching keeps the two apart, so
        ''' this property finds only the control named "ResourceGroupCode", and the GroupCode
        ''' property further down never lands on it.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ResourceGroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' A caller that needs only some of a field's validators can read just those
                ' properties. The others are never searched for unless they are read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for ResourceGroupCode is a control of its own. Its limit is
        ''' neither read nor set anywhere in this class.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ResourceGroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ResourceGroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ResourceGroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' GroupCode is an independent text box with its own six lookups. Nothing in this class
        ''' copies, compares or ties its value to ResourceGroupCode, so no rule between the two
        ''' fields is kept here.
        ''' </summary>
        Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The string "GroupCodeRequiredFieldValidator" also appears inside
        ''' "ResourceGroupCodeRequiredFieldValidator". The exact match returns only the control
        ''' whose whole ID is the shorter string.
        ''' </summary>
        Public ReadOnly Property GroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Status is found as a FieldValueTextBox like the code fields, so its value is whatever
        ''' text is in the box. No list or drop-down control type is looked up for it, and a control
        ''' under "Status" that is not a FieldValueTextBox fails this cast.
        ''' </summary>
        Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Each call runs the same search again. Code that reads the Status property twice
                ' gets two lookups, and each returns whatever control carries the ID at that
                ' moment.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Status's required-field validator is found under "StatusRequiredFieldValidator". Whether
        ''' it is enabled, and what message it shows, is not set in this class.
        ''' </summary>
        Public ReadOnly Property StatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property StatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property StatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property StatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property StatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The property name and the lookup ID share the spelling ManufaturerCode. The markup ID,
        ''' the five validator IDs below and any code reading these properties must all use that
        ''' same spelling.
        ''' </summary>
        Public ReadOnly Property ManufaturerCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' This string has to match the markup ID letter for letter. Changing the string
                ' without the markup, or the markup without the string, leaves the lookup
                ' searching for an ID that no control carries. Renaming only the property instead
                ' breaks its callers at compile time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each suffix is added to the same spelling: "ManufaturerCode" plus
        ''' "RequiredFieldValidator" gives "ManufaturerCodeRequiredFieldValidator", and the four
        ''' validators after it are built the same way.
        ''' </summary>
        Public ReadOnly Property ManufaturerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' DepartmentCode, LocationCode and WorkCenterCode are each looked up as a
        ''' FieldValueTextBox, so each code arrives as typed text. This class uses no lookup-list
        ''' control type for any of them.
        ''' </summary>
        Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The department required-field validator follows the suffix rule: "DepartmentCode" plus
        ''' "RequiredFieldValidator". A markup control with any other ID is not found by this
        ''' property.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property LocationCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The six LocationCode lookups each run on their own. Touching the text box and
                ' all five of its validators in one pass therefore walks the row six times.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property LocationCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property LocationCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property LocationCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property LocationCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property LocationCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' WorkCenterCode is the last of the code fields. The fields after it hold warranty, model,
        ''' purchase and note values, and all of them still use the same FieldValueTextBox type.
        ''' </summary>
        Public ReadOnly Property WorkCenterCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WorkCenterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WorkCenterCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WorkCenterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WorkCenterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' As with every field, the CustomValidator lookup here is separate from the
        ''' RecordControlCustomValidator one above it. Each returns only the control under its own
        ''' exact ID.
        ''' </summary>
        Public ReadOnly Property WorkCenterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The warranty and purchase dates are held in FieldValueTextBox controls like the other
        ''' fields, so their values arrive as text. Each has the same five validator lookups as any
        ''' other field.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The getter returns the text box itself and does no date parsing. Any conversion
                ' the value needs, including what to do with empty text, takes place wherever the
                ' value is read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The start date's required-field validator is a lookup of its own. Reading this property
        ''' only returns the control; the getter itself runs no validation.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Date fields carry a max-length validator too, found under
        ''' "WarrantyStartDateTextBoxMaxLengthValidator". The date fields get no separate validator
        ''' type in this class.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Only WarrantyStartDate, WarrantyEndDate and PurchaseDate have an FvDsHyperLink. It is
        ''' looked up like the other controls but cast to GalveTor.UI.FvDsHyperLink, so the markup
        ''' control with this ID must be of that type.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                ' GalveTor is not imported at the top of this file, so the type is written with
                ' its full namespace, and dropping the qualifier would not compile. The link sits
                ' next to the date text box but is a separate control with its own lookup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' WarrantyEndDate repeats the start date's pattern exactly. Nothing in this class compares
        ''' the end date with the start date, so any ordering rule between the two is not enforced
        ''' here.
        ''' </summary>
        Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The end date's FieldValueValidator is looked up separately from the start date's. A
        ''' check that spans both dates has no single control in this class to attach to.
        ''' </summary>
        Public ReadOnly Property WarrantyEndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Same rule as WarrantyStartDateFvDsHyperLink: the control with this ID must be a
        ''' GalveTor.UI.FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property WarrantyEndDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                ' The end-date link is found by its own ID. Reading it does not touch the
                ' WarrantyEndDate text box or any of that field's validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' WarrantyCost and PurchaseAmount are also FieldValueTextBox controls with the standard
        ''' five validators. No numeric control type is looked up here.
        ''' </summary>
        Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' WarrantyCost is read as text, so a value such as "1,250.00" comes back as those
                ' characters. Converting it to a number, and deciding what an empty box means,
                ' happens outside this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' WarrantyCoverage follows the standard six lookups and, unlike the two warranty dates,
        ''' has no hyperlink property.
        ''' </summary>
        Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' "Model" is the start of "ModelYear", "ModelNotes" and every validator ID built from
        ''' them. The exact match means this getter returns only the control whose whole ID is
        ''' "Model", never the ModelYear or ModelNotes box.
        ''' </summary>
        Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' "ModelRequiredFieldValidator" is not confused with "ModelYearRequiredFieldValidator"
        ''' under exact matching, even though one is the other with "Year" taken out.
        ''' </summary>
        Public ReadOnly Property ModelRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ModelTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ModelFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ModelRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' ModelYear is a text box too, so the digits a user types are held as text. No range check
        ''' or numeric conversion is done in this class.
        ''' </summary>
        Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The ID "ModelYearRequiredFieldValidator" begins with "Model" but is matched only as a
        ''' whole. Neither the Model property nor the ModelYear text box property can return it.
        ''' </summary>
        Public ReadOnly Property ModelYearRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' SerialNo holds its value as text and has the standard validators. Each row searches only
        ''' its own controls, so nothing here compares serial numbers across rows.
        ''' </summary>
        Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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

        ''' <summary>
        ''' PurchaseDate is the third date field and the third one with an FvDsHyperLink. Its five
        ''' validator IDs follow the usual suffix rule, and the link property comes after them.
        ''' </summary>
        Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The purchase-date required-field validator is searched for under
        ''' "PurchaseDateRequiredFieldValidator". A missing control here returns Nothing through
        ''' CType rather than throwing inside the getter.
        ''' </summary>
        Public ReadOnly Property PurchaseDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Same rule as the two warranty date links: the control with this ID must be a
        ''' GalveTor.UI.FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property PurchaseDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                ' Reading this property returns the link only. The date value itself still comes
                ' from the PurchaseDate text box above.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' PurchaseAmount, like WarrantyCost, comes back as a text box, so an amount arrives as the
        ''' characters typed. Parsing, rounding and handling of an empty value are not done in this
        ''' class.
        ''' </summary>
        Public ReadOnly Property PurchaseAmount() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmount"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Vendor is a free-text box in this row. No vendor list or lookup control is searched for,
        ''' so a control of another class under "Vendor" fails the cast.
        ''' </summary>
        Public ReadOnly Property Vendor() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Vendor"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The vendor validators keep the same suffix order as every other field, but their order
        ''' in this class does not matter to the search, because each one is found by its exact ID.
        ''' </summary>
        Public ReadOnly Property VendorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property VendorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property VendorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property VendorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property VendorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' ModelNotes and GeneralNotes use the same FieldValueTextBox type as the short code
        ''' fields. This class declares no separate control type for longer text.
        ''' </summary>
        Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' "ModelNotesRequiredFieldValidator" sits beside "ModelRequiredFieldValidator" and
        ''' "ModelYearRequiredFieldValidator". Exact matching gives each of the three properties its
        ''' own control.
        ''' </summary>
        Public ReadOnly Property ModelNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' GeneralNotes is the last field. The class has 22 fields with six lookups each, plus two
        ''' buttons, one selection control and three hyperlinks, so reading every lookup property
        ''' once costs 138 separate searches of the row.
        ''' </summary>
        Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Like every required-field lookup here, this property returns the validator control only.
        ''' Whether the GeneralNotes box must be filled in depends on that control's own settings,
        ''' which this class never touches.
        ''' </summary>
        Public ReadOnly Property GeneralNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' This is the last control lookup in the class. The members that follow work on
                ' the row's record and its page rather than on child controls.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Returns this row's data as an EquipmentRecord. readWrite goes unchanged to
        ''' GetRecordData; this method adds nothing to its meaning.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord

            ' Under Option Strict the result has to be cast explicitly. A record object that is
            ' not an EquipmentRecord throws InvalidCastException, while Nothing passes through as
            ' Nothing, so callers must check for it.
            Return CType(Me.GetRecordData(readWrite), GalveTor.Business.EquipmentRecord)
        End Function

        ''' <summary>
        ''' Shadows hides the inherited Page only when the caller holds this control by its own
        ''' type. Code that holds it as a Control or a base class still gets the plain
        ''' System.Web.UI.Page, so a caller that needs BasePage members must keep this declared
        ''' type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Control.Page is Nothing until this row sits in a page's control tree, and CType
                ' then returns Nothing. Once the row is attached, a page that does not derive from
                ' BasePage makes this cast throw InvalidCastException.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

End Class

End Namespace
