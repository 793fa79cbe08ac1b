' Gives one row of the customer-contact grid typed access to its row-selection radio button, its
' six editable text boxes and the five validators attached to each box. Every getter looks the
' control up by a literal ID with FindControlRecursively each time it is read, and nothing is
' cached, so each ID must match the markup. GetRecord wraps the base class's GetRecordData and
' narrows the result to CustomerContactRecord, passing the readWrite flag straight through.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils
Imports System
Imports System.Web
Imports System.Web.UI
Imports GalveTor.UI
Imports GalveTor.Business
#End Region

Namespace UI.Controls.EditCustomerPage


#Region "CustomerContactTableControlRecordControl Class"

'
' You can derive your class from this class to customize the appearance and behavior of the "CustomerContact" record.
' 
<System.ComponentModel.DesignerAttribute("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
  PersistChildrenAttribute(true), _
  ToolboxData("<{0}:CustomerContactTableControlRecordControl runat=server></{0}:CustomerContactTableControlRecordControl>")> _
  Public Class CustomerContactTableControlRecordControl
		Inherits BaseApplicationRecordControl
        
        ''' <summary>
        ''' Calls AddSpecialEventHookUps on every construction; with that method empty, building a
        ''' row adds no handlers from this class.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty public hook reached from the constructor. Handlers added here would attach before
        ''' the row control is placed in the table's control tree.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
        
        
        Public ReadOnly Property CustomerContactRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        
          Get
            ' The row's selection control. The table's logic for finding the selected row lives in
            ' the base classes, so this getter only exposes the button to code working with this
            ' row.
            Return Me.FindControlRecursively("CustomerContactRecordRowSelection")
          End Get
          
        End Property
        
        
      ' Control Properties for each columns
             
            ' Control property for ContactName
            Public ReadOnly Property ContactName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
              
              Get
                ' The contact-name text box. It and the five validator getters after it share the
                ' ContactName prefix, so renaming the field in the markup means updating all six
                ' ID strings.
                return Me.FindControlRecursively("ContactName")
              End Get
              
            End Property
        
     
            
            ' Control property for ContactNameRequiredFieldValidator
            Public ReadOnly Property ContactNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
              Get
                ' The property spells out the full BaseClasses namespace, so it resolves to that
                ' library's RequiredFieldValidator whatever other validator namespaces a file
                ' imports.
                Return Me.FindControlRecursively("ContactNameRequiredFieldValidator")
              End Get
            End Property
      
    
            
            ' Control property for ContactNameTextBoxMaxLengthValidator
            Public ReadOnly Property ContactNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
              Get
                ' As with every getter here, the result is whatever the recursive search finds
                ' under this ID, converted to the declared validator type; a control of a
                ' different type under the same ID fails that conversion.
                Return Me.FindControlRecursively("ContactNameTextBoxMaxLengthValidator")
              End Get
            End Property
      
    
            
            ' Control property for ContactNameFieldValueValidator
            Public ReadOnly Property ContactNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
              Get
                Return Me.FindControlRecursively("ContactNameFieldValueValidator")
              End Get
            End Property
      
    
            
            ' Control property for ContactNameRecordControlCustomValidator
            Public ReadOnly Property ContactNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
              Get
                ' RecordControlCustomValidator and the CustomValidator below are separate
                ' BaseClasses types under separate IDs. Code that turns validation on or off for a
                ' field has to reach all five validator getters for it.
                Return Me.FindControlRecursively("ContactNameRecordControlCustomValidator")
              End Get
            End Property
      
    
            
            ' Control property for ContactNameCustomValidator
            Public ReadOnly Property ContactNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
              Get
                ' Last of the five ContactName validators; the same five-validator set, in the
                ' same order, repeats for every text box below.
                Return Me.FindControlRecursively("ContactNameCustomValidator")
              End Get
            End Property
      
    
             
            ' Control property for Position
            Public ReadOnly Property Position() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
              
              Get
                ' Position follows the ContactName layout: one FieldValueTextBox, then five
                ' validators whose IDs append the validator kind to the field name.
                return Me.FindControlRecursively("Position")
              End Get
              
            End Property
        
     
            
            ' Control property for PositionRequiredFieldValidator
            Public ReadOnly Property PositionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
              Get
                ' Looked up fresh on each read, so code that touches this validator several times
                ' in one request repeats the recursive search each time.
                Return Me.FindControlRecursively("PositionRequiredFieldValidator")
              End Get
            End Property
      
    
            
            ' Control property for PositionTextBoxMaxLengthValidator
            Public ReadOnly Property PositionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
              Get
                Return Me.FindControlRecursively("PositionTextBoxMaxLengthValidator")
              End Get
            End Property
      
    
            
            ' Control property for PositionFieldValueValidator
            Public ReadOnly Property PositionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
              Get
                Return Me.FindControlRecursively("PositionFieldValueValidator")
              End Get
            End Property
      
    
            
            ' Control property for PositionRecordControlCustomValidator
            Public ReadOnly Property PositionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
              Get
                Return Me.FindControlRecursively("PositionRecordControlCustomValidator")
              End Get
            End Property
      
    
            
            ' Control property for PositionCustomValidator
            Public ReadOnly Property PositionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
              Get
                Return Me.FindControlRecursively("PositionCustomValidator")
              End Get
            End Property
      
    
             
            ' Control property for Telephone
            Public ReadOnly Property Telephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
              
              Get
                ' Telephone is a plain FieldValueTextBox like the other fields; nothing in this
                ' class restricts its format, and this getter only locates the box.
                return Me.FindControlRecursively("Telephone")
              End Get
              
            End Property
        
     
            
            ' Control property for TelephoneRequiredFieldValidator
            Public ReadOnly Property TelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
              Get
                Return Me.FindControlRecursively("TelephoneRequiredFieldValidator")
              End Get
            End Property
      
    
            
            ' Control property for TelephoneTextBoxMaxLengthValidator
            Public ReadOnly Property TelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
              Get
                ' Exposes the instance so code in or around this row can read or adjust the
                ' validator at run time; the getter itself sets nothing.
                Return Me.FindControlRecursively("TelephoneTextBoxMaxLengthValidator")
              End Get
            End Property
      
    
            
            ' Control property for TelephoneFieldValueValidator
            Public ReadOnly Property TelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
              Get
                Return Me.FindControlRecursively("TelephoneFieldValueValidator")
              End Get
            End Property
      
    
            
            ' Control property for TelephoneRecordControlCustomValidator
            Public ReadOnly Property TelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
              Get
                Return Me.FindControlRecursively("TelephoneRecordControlCustomValidator")
              End Get
            End Property
      
    
            
            ' Control property for TelephoneCustomValidator
            Public ReadOnly Property TelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
              Get
                Return Me.FindControlRecursively("TelephoneCustomValidator")
              End Get
            End Property
      
    
             
            ' Control property for Fax
            Public ReadOnly Property Fax() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
              
              Get
                ' Fax repeats the same six-control pattern, so adding or removing a validator kind
                ' means editing each field's group in step.
                return Me.FindControlRecursively("Fax")
              End Get
              
            End Property
        
     
            
            ' Control property for FaxRequiredFieldValidator
            Public ReadOnly Property FaxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
              Get
                Return Me.FindControlRecursively("FaxRequiredFieldValidator")
              End Get
            End Property
      
    
            
            ' Control property for FaxTextBoxMaxLengthValidator
            Public ReadOnly Property FaxTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
              Get
                Return Me.FindControlRecursively("FaxTextBoxMaxLengthValidator")
              End Get
            End Property
      
    
            
            ' Control property for FaxFieldValueValidator
            Public ReadOnly Property FaxFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
              Get
                ' The validator type is fixed by the declared return type, so changing the
                ' control's class in the markup also means changing this signature.
                Return Me.FindControlRecursively("FaxFieldValueValidator")
              End Get
            End Property
      
    
            
            ' Control property for FaxRecordControlCustomValidator
            Public ReadOnly Property FaxRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
              Get
                Return Me.FindControlRecursively("FaxRecordControlCustomValidator")
              End Get
            End Property
      
    
            
            ' Control property for FaxCustomValidator
            Public ReadOnly Property FaxCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
              Get
                Return Me.FindControlRecursively("FaxCustomValidator")
              End Get
            End Property
      
    
             
            ' Control property for Email
            Public ReadOnly Property Email() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
              
              Get
                ' Email is handled exactly like the other text fields; nothing here checks the
                ' address form, since this class only finds the control.
                return Me.FindControlRecursively("Email")
              End Get
              
            End Property
        
     
            
            ' Control property for EmailRequiredFieldValidator
            Public ReadOnly Property EmailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
              Get
                Return Me.FindControlRecursively("EmailRequiredFieldValidator")
              End Get
            End Property
      
    
            
            ' Control property for EmailTextBoxMaxLengthValidator
            Public ReadOnly Property EmailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
              Get
                Return Me.FindControlRecursively("EmailTextBoxMaxLengthValidator")
              End Get
            End Property
      
    
            
            ' Control property for EmailFieldValueValidator
            Public ReadOnly Property EmailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
              Get
                Return Me.FindControlRecursively("EmailFieldValueValidator")
              End Get
            End Property
      
    
            
            ' Control property for EmailRecordControlCustomValidator
            Public ReadOnly Property EmailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
              Get
                ' The record-level custom validator for Email, distinct from the plain
                ' CustomValidator that follows under its own ID.
                Return Me.FindControlRecursively("EmailRecordControlCustomValidator")
              End Get
            End Property
      
    
            
            ' Control property for EmailCustomValidator
            Public ReadOnly Property EmailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
              Get
                Return Me.FindControlRecursively("EmailCustomValidator")
              End Get
            End Property
      
    
             
            ' Control property for Notes
            Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
              
              Get
                ' Notes is the last field and closes the pattern: its box plus the five validators
                ' below make the final six getters before GetRecord.
                return Me.FindControlRecursively("Notes")
              End Get
              
            End Property
        
     
            
            ' Control property for NotesRequiredFieldValidator
            Public ReadOnly Property NotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
              Get
                Return Me.FindControlRecursively("NotesRequiredFieldValidator")
              End Get
            End Property
      
    
            
            ' Control property for NotesTextBoxMaxLengthValidator
            Public ReadOnly Property NotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
              Get
                Return Me.FindControlRecursively("NotesTextBoxMaxLengthValidator")
              End Get
            End Property
      
    
            
            ' Control property for NotesFieldValueValidator
            Public ReadOnly Property NotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
              Get
                Return Me.FindControlRecursively("NotesFieldValueValidator")
              End Get
            End Property
      
    
            
            ' Control property for NotesRecordControlCustomValidator
            Public ReadOnly Property NotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
              Get
                ' Like its counterparts for the other fields, this returns the found control
                ' without checking it, leaving any handling of a missing control to callers.
                Return Me.FindControlRecursively("NotesRecordControlCustomValidator")
              End Get
            End Property
      
    
            
            ' Control property for NotesCustomValidator
            Public ReadOnly Property NotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
              Get
                Return Me.FindControlRecursively("NotesCustomValidator")
              End Get
            End Property

        ''' <summary>
        ''' CType on the GetRecordData result lets Nothing pass through as Nothing, while an object
        ''' of another record type makes CType throw InvalidCastException. readWrite is passed
        ''' unchanged, so GetRecordData decides its effect.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerContactRecord
            Return CType(Me.GetRecordData(readWrite), GalveTor.Business.CustomerContactRecord)
        End Function

        ''' <summary>
        ''' Shadows the inherited Page with a BasePage-typed one; only callers that hold this class,
        ''' not a base-class reference, see the typed version.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return MyBase.Page
            End Get
        End Property

    End Class
	
#End Region

End Namespace
