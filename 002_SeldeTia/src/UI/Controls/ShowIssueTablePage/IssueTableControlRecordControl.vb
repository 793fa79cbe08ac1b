#Region " Imports statements "

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System
	
Imports BaseClasses
Imports BaseClasses.Utils

Imports SeldeTia.UI
Imports SeldeTia.Business

#End Region

  
Namespace UI.Controls.ShowIssueTablePage

#Region " Class IssueTableControlRecordControl "

''' <summary>
''' Provides a way to display a record of type Issue.
''' </summary>
''' <remarks>
''' The IssueTableControlRecordControl is a User Control that defines a row in 
''' a table in which multiple records can be displayed.  The TableControl
''' is the actual table used to display the data.  Row Controls such as
''' this are placed within a TableControl, and the TableControl then
''' renders each record within the control.
''' <para>Row Controls can contain any standard HTML (which doesn't
''' run on the server) and WebControls (which run on the server).</para>
''' </remarks>
''' <seealso cref="IssueTableControl"></seealso>
<System.Web.UI.ToolboxData("<{0}:IssueTableControlRecordControl runat=server></{0}:IssueTableControlRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True)> _
Public Class IssueTableControlRecordControl
	Inherits BaseApplicationRecordControl


#Region "Default Constructor"

    ''' <summary>
    ''' MyBase.New has to come first so the base RecordControl is set up before the hook-ups run.
    ''' </summary>
    Public Sub New()
    
        MyBase.New()
        ' Runs before the row's markup children exist, so handlers for child controls cannot be
        ' attached here.
        Me.AddSpecialEventHookUps()
    End Sub

#End Region
  
#Region "Control Properties."
  
    ''' <summary>
    ''' This is Public, so a second call would attach any handlers it adds twice; keep the
    ''' constructor's call as the only one.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
      
    ''' <summary>
    ''' Points to Edit button which redirects user to the Edit page
    ''' for the current record it is to be found in the <see cref="IssueTableControl">table</see>.
    ''' </summary>
    Public ReadOnly Property IssueRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' The search starts at this row, so each row finds its own button even though every
            ' row in the table uses the same ID.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to View button which redirects user to the View page
    ''' for the current record it is to be found in the <see cref="IssueTableControl">table</see>.
    ''' </summary>
    Public ReadOnly Property IssueRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to TableControlRadioButton control which makes the record selectable in a table
    ''' </summary>
    Public ReadOnly Property IssueRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the IssueID field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property IssueID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            ' Each field accessor repeats the recursive search on every call, with no caching;
            ' read it once into a local when it is needed more than once.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the CustomerCode field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the IssueTitle field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property IssueTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the IssueDate field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property IssueDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueTextBox control which displays the Problem field data
	''' when the row is in edit mode.
    ''' </summary>
    Public ReadOnly Property Problem() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Problem and Resolution are the only text boxes in the row, and each has five
            ' validators found by ID; if a validator ID changes in the markup only, its accessor
            ' finds nothing.
            Return CType(MiscUtils.FindControlRecursively(Me, "Problem"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to the ProblemRequiredFieldValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.RequiredFieldValidator</value>
    Public ReadOnly Property ProblemRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' CType throws InvalidCastException if a control with this ID has a different
            ' validator type, for example a CustomValidator where a RequiredFieldValidator is
            ' expected.
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ProblemTextBoxMaxLengthValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator</value>
    Public ReadOnly Property ProblemTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ProblemFieldValueValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.FieldValueValidator</value>
    Public ReadOnly Property ProblemFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ProblemRecordControlCustomValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.RecordControlCustomValidator</value>
    Public ReadOnly Property ProblemRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ProblemCustomValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.CustomValidator</value>
    Public ReadOnly Property ProblemCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the CustomerContact field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the SupportRepresentative field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property SupportRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the ProductCode field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the SerialNo field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the ProjectDocNo field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property ProjectDocNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProjectDocNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueTextBox control which displays the Resolution field data
	''' when the row is in edit mode.
    ''' </summary>
    Public ReadOnly Property Resolution() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Resolution"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to the ResolutionRequiredFieldValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.RequiredFieldValidator</value>
    Public ReadOnly Property ResolutionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ResolutionTextBoxMaxLengthValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator</value>
    Public ReadOnly Property ResolutionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ResolutionFieldValueValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.FieldValueValidator</value>
    Public ReadOnly Property ResolutionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ResolutionRecordControlCustomValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.RecordControlCustomValidator</value>
    Public ReadOnly Property ResolutionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to the ResolutionCustomValidator control.
    ''' </summary>
    ''' <value>Type BaseClasses.Web.UI.WebControls.CustomValidator</value>
    Public ReadOnly Property ResolutionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the CloseDate field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property CloseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the Satisfaction field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property Satisfaction() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Satisfaction"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the Severity field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property Severity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Severity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueLiteral control which displays the Status field data
	''' when the row is in display mode.
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Gets the associated Record.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As SeldeTia.Business.IssueRecord
        ' readWrite is forwarded unchanged to GetRecordData, which decides what kind of record
        ' comes back.
        Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
        ' A row with no record data gives Nothing, and callers such as the table's
        ' GetSelectedRecord return that Nothing as well.
        If rec Is Nothing Then
            Return Nothing
        End If
        ' Throws InvalidCastException if the row's record is not an IssueRecord.
        Return CType(rec, SeldeTia.Business.IssueRecord)
    End Function

#End Region
  
#Region "Public Properties"
       
    ''' <summary>
    ''' This property hides MyBase.Page rather than overriding it, so a caller holding the row
    ''' through a base-class reference gets the base property.
    ''' </summary>
    Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Throws InvalidCastException when the hosting page does not derive from BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
#End Region

End Class

#End Region
  
End Namespace
