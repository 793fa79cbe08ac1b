' Drives the dialog for editing one recruiting job record. It derives from
' BaseApplicationRecordControl and adds typed accessors for the dialog's icon, its title, and
' seven input fields, each with a label and a set of validators. No accessor caches its control:
' each call runs FindControlRecursively by ID again, so the markup must hold controls with exactly
' these IDs and types. GetRecord narrows the base class's record to RecruitingJobRecord, and Page
' narrows the hosting page to BasePage. The constructor calls AddSpecialEventHookUps once for each
' instance, so handlers added there are attached before any page event reaches the control.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports ZenvoVo.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI

#End Region

  
Namespace UI.Controls.EditRecruitingJobPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' ToolboxData supplies the tag written when the control is dropped from the designer toolbox, with
''' {0} replaced by the registered tag prefix. PersistChildren(True) keeps nested child controls as
''' inner markup rather than as properties. That matters here because every accessor below finds
''' those children by ID inside this control.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:RecruitingJobRecordControl runat=server></{0}:RecruitingJobRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class RecruitingJobRecordControl
	Inherits BaseApplicationRecordControl

        'This class is the ideal place to add your code customizations. For example, you can override the LoadData, 
		'CreateWhereClause, DataChanged, GetUIData, SaveData and DeleteData methods.


#End Region

		
#Region "Section 2: Do not modify this section."

		''' <summary>
		''' The constructor takes no arguments, so the ASP.NET page parser and the designer can
		''' build the control from markup.
		''' </summary>
		Public Sub New()
			' Base initialisation finishes before the hook-ups run, so any state the base class
			' sets up already exists when handlers are attached.
			MyBase.New

			' This runs during construction, before the control is added to a page. At that point
			' the framework's Page property returns Nothing and the child controls below may not
			' exist yet, so a handler registered here must not touch them until a later event.
			Me.AddSpecialEventHookUps()

		End Sub
        
		' Register Event Handlers Here.
		Public Sub AddSpecialEventHookUps()
		End Sub
		

#End Region

  
#Region "Section 3: Do not modify this section."

        ''' <summary>
        ''' Returns the dialog's header image. As with every accessor in this region, the lookup
        ''' runs again on each read. A caller that uses a control many times in one method can keep
        ''' it in a local variable to avoid repeated tree searches.
        ''' </summary>
        Public ReadOnly Property RecruitingJobDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Option Strict On forces the explicit CType. CType on Nothing gives Nothing, so a
                ' missing ID reaches the caller as Nothing. A control of a different type under
                ' this ID raises InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
	
        ''' <summary>
        ''' The title Literal sits next to the icon in the dialog header. Its text can be set at run
        ''' time through this property without touching the markup.
        ''' </summary>
        Public ReadOnly Property RecruitingJobDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' Each of the seven fields follows the same pattern. There is a Literal label, a
        ''' FieldValueTextBox for the value, then a required, a maximum-length, a field-value, a
        ''' record-level custom and a plain custom validator, each found by the field name plus a
        ''' fixed suffix.
        ''' </summary>
        Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' The text box that carries the job code. Renaming its ID in markup without changing this
        ''' string makes the property return Nothing.
        ''' </summary>
        Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
	
        ''' <summary>
        ''' Enforces that the job code is not left empty. It works on the text box above, so both
        ''' IDs must stay in step.
        ''' </summary>
        Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' Rejects a job code longer than the limit set on this validator in markup. No length is
        ''' fixed in this class.
        ''' </summary>
        Public ReadOnly Property JobCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' Checks the entered job code against the rules of its bound field. Which rules apply
        ''' comes from the validator's own configuration, not from code here.
        ''' </summary>
        Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' The record-level custom validator for the job code is exposed so that code in this class
        ''' can reach it and report a failure found while reading or saving the whole record.
        ''' </summary>
        Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' A plain custom validator for the job code. Any server-side check it performs has to be
        ''' wired to it separately, since this class attaches no handler.
        ''' </summary>
        Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' Label for the job name field; the lookup pattern is the same as for the job code group.
        ''' </summary>
        Public ReadOnly Property JobNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' Text box for the job name; it returns Nothing if no control with this exact ID exists
        ''' under this control.
        ''' </summary>
        Public ReadOnly Property JobName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
	
        ''' <summary>
        ''' Required-field validator for the job name, found by the field name plus the fixed
        ''' suffix.
        ''' </summary>
        Public ReadOnly Property JobNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' Last validator of the job name group; the job type code group follows with the same
        ''' seven-part layout.
        ''' </summary>
        Public ReadOnly Property JobNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' Text box for the job type code. It is a free-text FieldValueTextBox rather than a list,
        ''' so any code entered is limited only by its validators.
        ''' </summary>
        Public ReadOnly Property JobTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
	
        ''' <summary>
        ''' Required-field validator for the job type code.
        ''' </summary>
        Public ReadOnly Property JobTypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobTypeCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobTypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobTypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobTypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobQualificationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' Text box for the job qualifications; its length limit comes from the matching
        ''' maximum-length validator below, which is configured in markup.
        ''' </summary>
        Public ReadOnly Property JobQualifications() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualifications"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
	
        Public ReadOnly Property JobQualificationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobQualificationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobQualificationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobQualificationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobQualificationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' Text box for the job description, found by ID on every read like the others.
        ''' </summary>
        Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
	
        Public ReadOnly Property JobDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property JobDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property HoursLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' Hours is also a FieldValueTextBox, so what it accepts is decided by its field-value
        ''' validator rather than by the control's type.
        ''' </summary>
        Public ReadOnly Property Hours() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Hours"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
	
        Public ReadOnly Property HoursRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
	
        Public ReadOnly Property HoursTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' Field-value validator for hours; it checks the entered text against the rules of the
        ''' bound field.
        ''' </summary>
        Public ReadOnly Property HoursFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
	
        Public ReadOnly Property HoursRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property HoursCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
	
        Public ReadOnly Property SalaryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
	
        ''' <summary>
        ''' Salary is likewise entered as text. Its format check is left to
        ''' SalaryFieldValueValidator, and its length check to SalaryTextBoxMaxLengthValidator.
        ''' </summary>
        Public ReadOnly Property Salary() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Salary"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
	
        Public ReadOnly Property SalaryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
	
        Public ReadOnly Property SalaryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
	
        Public ReadOnly Property SalaryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
	
        Public ReadOnly Property SalaryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
	
        ''' <summary>
        ''' Last accessor of the salary group and of the field accessors; the record and page
        ''' helpers follow.
        ''' </summary>
        Public ReadOnly Property SalaryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
	
		''' <summary>
		''' Typed form of the base class's record access. readWrite is passed unchanged to
		''' GetRecordData, so its meaning is whatever the base class gives it. Callers that edit and
		''' then save should pass True.
		''' </summary>
		Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingJobRecord
			dim record as BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
			' Nothing from the base class is passed back as Nothing. For example, when no record
			' is available the caller gets Nothing, not an exception, and must check for it before
			' reading fields.
			if record is nothing then
				return nothing
			end if
			' A record that implements IRecord but is not a RecruitingJobRecord raises
			' InvalidCastException here instead of returning Nothing.
			return CType(record,ZenvoVo.Business.RecruitingJobRecord)
		End Function


        ''' <summary>
        ''' Shadows hides the inherited Page only when the control is referenced as
        ''' RecruitingJobRecordControl. Code holding it through a base-class reference still gets
        ''' the untyped page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' A hosting page that does not derive from BasePage makes this cast throw. Before
                ' the control is placed on a page, MyBase.Page is Nothing and so is the result.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
#End Region


End Class

End Namespace
