' Defines two web controls for a supplier edit page. The first stands for one supplier contact row
' and the second is a table of supplier address rows. Neither control keeps references to its
' child controls. Each property searches the control tree by ID every time it is read, then casts
' the result to the expected control type. Records reach callers through the base classes: the
' contact row casts what GetRecordData returns, and the address table finds its selected row
' control and asks that row for its record.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports GalveTor.Business
Imports GalveTor.Data
Imports GalveTor.UI
Imports GalveTor.UI.Controls
Imports GalveTor.UI.Controls.EditSupplierPage

#End Region


Namespace UI.Controls.EditSupplierPage
 
#Region "Section 1: Do not modify this section."

	''' <summary>
	''' SupplierContactTableControlRecordControl class.
	''' </summary>
	<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), ToolboxData("<{0}:SupplierContactTableControlRecordControl runat=server></{0}:SupplierContactTableControlRecordControl>"), PersistChildren(True)> Public Class SupplierContactTableControlRecordControl
        Inherits BaseApplicationRecordControl
		
		''' <summary>
		''' The call binds to this class's own empty AddSpecialEventHookUps. Shadows hides any base
		''' member of that name instead of overriding it, so building this control attaches no extra
		''' event handlers.
		''' </summary>
		Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub 'New 
		
		''' <summary>
		''' Left empty, so there is no contact-row-specific wiring to perform. Handlers added here
		''' run from the constructor, before the control is in a page's control tree.
		''' </summary>
		Public Shadows Sub AddSpecialEventHookUps()
        End Sub 'AddSpecialEventHookUps

#End Region

#Region "Section 2: You may modify this section."

		' The following properties may be used to access UI controls
		' inside this record control.
		
		
		Public ReadOnly Property SupplierContactRecordRowSelection() As TableControlRadioButton
			Get
				' Each read runs a fresh recursive search of this row's child controls. Callers
				' that use the radio button repeatedly in one method can store the result in a
				' local variable to avoid repeated tree walks.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactRecordRowSelection"), TableControlRadioButton)
			End Get
        End Property
		
		''' <summary>
		''' The contact fields below (ContactName, Position, Telephone, Fax, Email, Notes) follow
		''' one pattern: a FieldValueTextBox plus five validators, each found by its exact ID.
		''' Renaming a control ID in markup without updating the string here makes the lookup miss
		''' it.
		''' </summary>
		Public ReadOnly Property ContactName() As FieldValueTextBox
			Get
				' CType on a reference type passes Nothing through unchanged, so a missing control
				' returns Nothing instead of throwing. A control with this ID but a different type
				' raises InvalidCastException.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactName"), FieldValueTextBox)
			End Get
        End Property
		
		''' <summary>
		''' The validators are exposed separately so code can switch each check on or off or read
		''' its state on its own.
		''' </summary>
		Public ReadOnly Property ContactNameRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameRequiredFieldValidator"), RequiredFieldValidator)
			End Get
        End Property
		
		Public ReadOnly Property ContactNameTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
		
		Public ReadOnly Property ContactNameFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
		
		Public ReadOnly Property ContactNameRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
		
		''' <summary>
		''' This property returns the plain CustomValidator, while the property above returns the
		''' RecordControlCustomValidator. Each is looked up by its own ID, so the two are distinct
		''' controls.
		''' </summary>
		Public ReadOnly Property ContactNameCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameCustomValidator"), CustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property Position() As FieldValueTextBox
			Get
				' Same lookup-and-cast as ContactName, scoped to this record control. Duplicate
				' IDs in other rows of the same table do not collide.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Position"), FieldValueTextBox)
			End Get
        End Property
		
		Public ReadOnly Property PositionRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionRequiredFieldValidator"), RequiredFieldValidator)
			End Get
        End Property
		
		Public ReadOnly Property PositionTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
		
		Public ReadOnly Property PositionFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
		
		Public ReadOnly Property PositionRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property PositionCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionCustomValidator"), CustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property Telephone() As FieldValueTextBox
			Get
				' Telephone, Fax and Email have the same six-control set. Changes to one field's
				' validators in markup do not affect the others.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone"), FieldValueTextBox)
			End Get
        End Property
		
		Public ReadOnly Property TelephoneRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneRequiredFieldValidator"), RequiredFieldValidator)
			End Get
        End Property
		
		Public ReadOnly Property TelephoneTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
		
		Public ReadOnly Property TelephoneFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
		
		Public ReadOnly Property TelephoneRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property TelephoneCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneCustomValidator"), CustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property Fax() As FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax"), FieldValueTextBox)
			End Get
        End Property
		
		Public ReadOnly Property FaxRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxRequiredFieldValidator"), RequiredFieldValidator)
			End Get
        End Property
		
		Public ReadOnly Property FaxTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
		
		Public ReadOnly Property FaxFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
		
		Public ReadOnly Property FaxRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property FaxCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxCustomValidator"), CustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property Email() As FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Email"), FieldValueTextBox)
			End Get
        End Property
		
		Public ReadOnly Property EmailRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailRequiredFieldValidator"), RequiredFieldValidator)
			End Get
        End Property
		
		Public ReadOnly Property EmailTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
		
		Public ReadOnly Property EmailFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
		
		Public ReadOnly Property EmailRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property EmailCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailCustomValidator"), CustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property Notes() As FieldValueTextBox
			Get
				' Notes uses the same textbox type and validator set as the single-line fields.
				' Any length limit comes from the max-length validator configured in markup, not
				' from this code.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), FieldValueTextBox)
			End Get
        End Property
		
		Public ReadOnly Property NotesRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), RequiredFieldValidator)
			End Get
        End Property
		
		Public ReadOnly Property NotesTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
		
		Public ReadOnly Property NotesFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
		
		Public ReadOnly Property NotesRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
		
		Public ReadOnly Property NotesCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), CustomValidator)
			End Get
        End Property
		

		''' <summary>
		''' Returns the typed DataSource for the record control.
		''' </summary>
		''' <param name="readWrite">A preference flag.</param>
		''' <returns>An SupplierContactRecord object.</returns>
		Shadows Public Function GetRecord(ByVal readWrite As Boolean) As SupplierContactRecord
			' The base GetRecordData supplies the untyped record for this row, honouring the
			' readWrite preference. The cast fails with InvalidCastException if that object is not
			' a SupplierContactRecord, and a Nothing result is returned as Nothing.
			Return CType(Me.GetRecordData(readWrite), SupplierContactRecord)
		End Function 'GetRecord
		
		''' <summary>
		''' Narrows the inherited Page to BasePage so callers reach its members without casting.
		''' Because the property shadows rather than overrides, code holding this control as its
		''' base type still gets the base Page property.
		''' </summary>
		Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				' Hosting this control on a page that does not derive from BasePage makes this
				' read throw InvalidCastException.
				Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
        End Property
		
	
#End Region

End Class 'RecordControl
 
#Region "Section 3: Do not modify this section."

	''' <summary>
	''' SupplierAddressTableControl class.
	''' </summary>
	<ToolboxData("<{0}:SupplierAddressTableControl runat=server></{0}:SupplierAddressTableControl>") _
, Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design") _
, PersistChildren(True)> _
	Public Class SupplierAddressTableControl
        Inherits BaseApplicationTableControl
		
		''' <summary>
		''' Same constructor pattern as the contact row: the call reaches only the empty shadowing
		''' method below.
		''' </summary>
		Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub 'New 
		
		''' <summary>
		''' Empty, so the address table adds no handlers beyond those its base class sets up.
		''' </summary>
		Public Shadows Sub AddSpecialEventHookUps()

        End Sub 'AddSpecialEventHookUps
 	
#End Region

#Region "Section 4: You may modify this section."

		' The following properties may be used to access UI controls
		' inside this table control.

	    Public ReadOnly Property SupplierAddressTableIcon() As Image
	        Get
                ' Table-level controls such as the icon, title, pager and buttons are searched
                ' recursively from the table control on each read. A child with the same ID inside
                ' a row could therefore be matched, depending on search order.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressTableIcon"), Image)
	        End Get
	    End Property
	
	    Public ReadOnly Property SupplierAddressTableTitle() As Literal
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressTableTitle"), Literal)
	        End Get
	    End Property
	
		Public ReadOnly Property SupplierAddressTotalItems() As PagingControl
			Get
                ' The paging control is exposed as PagingControl. The cast fails if the markup
                ' puts a different control type under this ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressTotalItems"), PagingControl)
			End Get
		End Property
		
		Public ReadOnly Property SupplierAddressAddButton() As IThemeButton
			Get
                ' Buttons are returned through the IThemeButton interface, so any button class
                ' implementing it can sit under this ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressAddButton"), IThemeButton)
			End Get
		End Property
		
		Public ReadOnly Property SupplierAddressDeleteButton() As IThemeButton
			Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierAddressDeleteButton"), IThemeButton)
			End Get
		End Property
		
	    Public ReadOnly Property AddressTitleLabel() As FieldSortControl
	        Get
                ' The column headers below are FieldSortControl instances. Code that changes sort
                ' state or header text should go through these properties so the IDs match the
                ' markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleLabel"), FieldSortControl)
	        End Get
	    End Property
	
	    Public ReadOnly Property StreetLabel1() As FieldSortControl
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel1"), FieldSortControl)
	        End Get
	    End Property
	
	    Public ReadOnly Property Street2Label1() As FieldSortControl
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2Label1"), FieldSortControl)
	        End Get
	    End Property
	
	    Public ReadOnly Property TelephoneLabel1() As FieldSortControl
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneLabel1"), FieldSortControl)
	        End Get
	    End Property
	
	    Public ReadOnly Property FaxLabel1() As FieldSortControl
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxLabel1"), FieldSortControl)
	        End Get
	    End Property
	
	    Public ReadOnly Property ZipCodeLabel() As FieldSortControl
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeLabel"), FieldSortControl)
	        End Get
	    End Property
	
	    Public ReadOnly Property CityLabel() As FieldSortControl
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), FieldSortControl)
	        End Get
	    End Property
	
	    Public ReadOnly Property StateLabel() As FieldSortControl
	        Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), FieldSortControl)
	        End Get
	    End Property
	

        ''' <summary>
        ''' Returns the data record associated with the currently selected
        ''' row, as an SupplierAddressRecord object.
        ''' </summary>
        ''' <param name="readWrite">True if returned data record is to be updated.</param>
        ''' <returns></returns>
		Public Shadows Function GetSelectedRecord( _
				ByVal readWrite As Boolean) As SupplierAddressRecord
		
			' Relies on GetSelectedRecordControl, which casts whatever row the base class reports
			' as selected.
			Dim recCtl As SupplierAddressTableControlRecordControl = Me.GetSelectedRecordControl()
			' With no row selected, the method returns Nothing instead of calling GetRecord on a
			' null reference. Callers must check for Nothing before using the record.
			If recCtl Is Nothing Then
				Return Nothing
			End If
			' Delegates to the row's GetRecord, passing readWrite through unchanged, so the row
			' decides how the record is fetched.
			Return recCtl.GetRecord(readWrite)
		End Function
		
		
        ''' <summary>
        ''' Returns the RecordControl object corresponding to the
        ''' currently selected row.
        ''' </summary>
        ''' <returns>A SupplierAddressTableControlRecordControl object.</returns>
		Public Shadows Function GetSelectedRecordControl() As SupplierAddressTableControlRecordControl
			' Casts the base selection result to the address row type. A selected component of
			' another type would raise InvalidCastException, and no selection gives Nothing.
			Return CType(Me.GetSelectedRecordComponent(), SupplierAddressTableControlRecordControl)
		End Function
		
        ''' <summary>
        ''' Returns an array of all the RecordControls included in this
        ''' Table Control. 
        ''' </summary>
        ''' <returns>An arry of recordcontrols.</returns>
		Public Shadows Function GetRecordControls() As SupplierAddressTableControlRecordControl()
			' Collects the record components beneath this table in whatever order the utility
			' returns them. That order becomes the order of the returned array.
			Dim _recordList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
			' VB array bounds are upper indexes, so Length - 1 yields exactly Length slots. For
			' example, 3 rows give indexes 0 to 2, and 0 rows give an upper bound of -1, which is
			' an empty array rather than an error.
			Dim _recCtlList(_recordList.Length - 1) As SupplierAddressTableControlRecordControl
			
			Dim i As Integer
			For i = 0 To _recordList.Length - 1
				' Every collected component must be an address row control. Any other record
				' component found below this table makes the cast throw and aborts the whole call.
				_recCtlList(i) = CType(_recordList(i), SupplierAddressTableControlRecordControl)
			Next
			
			' Returns a newly built array on each call, so callers may reorder or replace its
			' elements without touching the table's own child collection.
			Return _recCtlList
		End Function
		
		Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				' Same narrowing as the contact row's Page. Reading it throws if the hosting page
				' is not a BasePage.
				Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
        End Property
		
		
#End Region

End Class
 
End Namespace
