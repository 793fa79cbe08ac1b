#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business

#End Region

Namespace UI.Controls.EditEquipmentPage

#Region "Class EquipmentMaintenancePlanTableControlRecordControl"

    ''' <summary>
    ''' One row of the maintenance plan table. Every field, validator and link is found by ID on
    ''' each property read rather than kept in a field. Each access therefore costs a fresh tree
    ''' search.
    ''' </summary>
    <ToolboxData("<{0}:EquipmentMaintenancePlanTableControlRecordControl runat=server></{0}:EquipmentMaintenancePlanTableControlRecordControl>")> _
    <PersistChildren(true)> _
    <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class EquipmentMaintenancePlanTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' This runs while the object is being built, before it joins the control tree. Anything
        ''' hooked up from here cannot use Page, child controls or the record yet.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps
        End Sub

        ''' <summary>
        ''' Called from the constructor. Web Forms builds a new instance on every request, so
        ''' handlers wired here are attached on every request, not only on first load.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#Region "Row Selection Control"
		
		#Region "Property: EquipmentMaintenancePlanRecordRowSelection"
        
	    ''' <summary>
	    ''' Finds the radio button that marks this row for selection. It neither reads nor changes
	    ''' the checked state.
	    ''' </summary>
	    Public ReadOnly Property EquipmentMaintenancePlanRecordRowSelection() As TableControlRadioButton
		    
	        Get 
	             ' The ID string must equal the radio button's ID in the row exactly, or the
	             ' lookup misses it. A control with this ID but of another type makes CType throw
	             ' InvalidCastException.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanRecordRowSelection"), TableControlRadioButton)
			End Get
          End Property
					
		#End Region
		
#End Region

#Region "PlanCode Field"

		
		''' <summary>
		''' Text box for the plan code. Store it in a local when using it several times, because
		''' each read repeats the recursive search.
		''' </summary>
		Public ReadOnly Property PlanCode() As FieldValueTextBox
		    
	        Get
	             ' If the search yields Nothing, CType passes Nothing through. Check for it before
	             ' reading Text or other members.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PlanCode"), FieldValueTextBox)
			End Get
        End Property
		
		#Region "Property: PlanCodeRequiredFieldValidator"
		
					    
        ''' <summary>
        ''' Returns the PlanCodeRequiredFieldValidator validator for the PlanCode control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RequiredFieldValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PlanCodeRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	        Get
	             ' The RequiredFieldValidator name is also in both imported namespaces, so the
	             ' prefix picks the BaseClasses type. A System.Web validator with this ID would
	             ' fail the cast.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PlanCodeRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PlanCodeTextBoxMaxLengthValidator"
		
					    
        ''' <summary>
        ''' Returns the PlanCodeTextBoxMaxLengthValidator validator for the PlanCode control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator TextBoxMaxLengthValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PlanCodeTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
	        Get
	             ' The lookup string and the property name must stay equal. A mismatch would point
	             ' this property at no control or at a different one.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PlanCodeTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PlanCodeFieldValueValidator"
		
					    
        ''' <summary>
        ''' Returns the PlanCodeFieldValueValidator validator for the PlanCode control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator FieldValueValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PlanCodeFieldValueValidator() As FieldValueValidator
	        Get
	             ' The cast expects FieldValueValidator. A different validator type under this ID
	             ' throws InvalidCastException here rather than returning Nothing.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PlanCodeFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PlanCodeRecordControlCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the PlanCodeRecordControlCustomValidator validator for the PlanCode control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RecordControlCustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PlanCodeRecordControlCustomValidator() As RecordControlCustomValidator
	        Get
	             ' RecordControlCustomValidator is a different type from the CustomValidator
	             ' below. Each has its own ID, and neither can stand in for the other.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PlanCodeRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PlanCodeCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the PlanCodeCustomValidator validator for the PlanCode control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator CustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PlanCodeCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	        Get
	             ' The Global.BaseClasses prefix is needed because System.Web.UI.WebControls and
	             ' BaseClasses.Web.UI.WebControls are both imported and both have a
	             ' CustomValidator. Without the prefix the short name is ambiguous and will not
	             ' compile.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PlanCodeCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
        End Property
				
		#End Region
		
		
#End Region

#Region "Period Field"

		
		''' <summary>
		''' Text box for the period. The property returns the control only; it neither parses nor
		''' checks the period value.
		''' </summary>
		Public ReadOnly Property Period() As FieldValueTextBox
		    
	        Get
	             ' Searched afresh on every read, as with PlanCode. A Nothing result passes
	             ' through CType unchanged.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Period"), FieldValueTextBox)
			End Get
        End Property
		
		#Region "Property: PeriodRequiredFieldValidator"
		
					    
        ''' <summary>
        ''' Returns the PeriodRequiredFieldValidator validator for the Period control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RequiredFieldValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PeriodRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	        Get
	             ' Disabling or adjusting this validator only takes effect once it exists. Before
	             ' then there is no instance to change.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PeriodRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PeriodTextBoxMaxLengthValidator"
		
					    
        ''' <summary>
        ''' Returns the PeriodTextBoxMaxLengthValidator validator for the Period control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator TextBoxMaxLengthValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PeriodTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
	        Get
	             ' The length limit is enforced by the validator itself. Reading this property
	             ' neither applies nor changes the limit.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PeriodTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PeriodFieldValueValidator"
		
					    
        ''' <summary>
        ''' Returns the PeriodFieldValueValidator validator for the Period control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator FieldValueValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PeriodFieldValueValidator() As FieldValueValidator
	        Get
	             ' Casting to FieldValueValidator fails with InvalidCastException if this ID is
	             ' given to another validator type.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PeriodFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PeriodRecordControlCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the PeriodRecordControlCustomValidator validator for the Period control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RecordControlCustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PeriodRecordControlCustomValidator() As RecordControlCustomValidator
	        Get
	             ' Found under its own ID, separately from PeriodCustomValidator.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PeriodRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: PeriodCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the PeriodCustomValidator validator for the Period control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator CustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property PeriodCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	        Get
	             ' The prefix is needed for the same reason as PlanCodeCustomValidator: both
	             ' CustomValidator types are imported.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PeriodCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
        End Property
				
		#End Region
		
		
#End Region

#Region "LastMaintenanceDate Field"

		
		''' <summary>
		''' Text box for the last maintenance date. The property does not parse the date, so empty
		''' or malformed text is not caught here.
		''' </summary>
		Public ReadOnly Property LastMaintenanceDate() As FieldValueTextBox
		    
	        Get
	             ' The ID must match exactly. A Nothing search result is returned as Nothing.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDate"), FieldValueTextBox)
			End Get
        End Property
		
		#Region "Property: LastMaintenanceDateRequiredFieldValidator"
		
					    
        ''' <summary>
        ''' Returns the LastMaintenanceDateRequiredFieldValidator validator for the LastMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RequiredFieldValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property LastMaintenanceDateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	        Get
	             ' The prefix makes this the BaseClasses validator. A System.Web
	             ' RequiredFieldValidator under this ID would fail the cast.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: LastMaintenanceDateTextBoxMaxLengthValidator"
		
					    
        ''' <summary>
        ''' Returns the LastMaintenanceDateTextBoxMaxLengthValidator validator for the LastMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator TextBoxMaxLengthValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property LastMaintenanceDateTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
	        Get
	             ' A max-length check on a date text box limits only the text length. It does not
	             ' check whether the text is a valid date.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: LastMaintenanceDateFieldValueValidator"
		
					    
        ''' <summary>
        ''' Returns the LastMaintenanceDateFieldValueValidator validator for the LastMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator FieldValueValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property LastMaintenanceDateFieldValueValidator() As FieldValueValidator
	        Get
	             ' Returns Nothing until validators are created. Per-request changes to it
	             ' therefore belong after data binding.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: LastMaintenanceDateRecordControlCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the LastMaintenanceDateRecordControlCustomValidator validator for the LastMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RecordControlCustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property LastMaintenanceDateRecordControlCustomValidator() As RecordControlCustomValidator
	        Get
	             ' The record-level custom validator for this field. Its type and ID differ from
	             ' LastMaintenanceDateCustomValidator below.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: LastMaintenanceDateCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the LastMaintenanceDateCustomValidator validator for the LastMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator CustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property LastMaintenanceDateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	        Get
	             ' The prefix is required because the short name CustomValidator is ambiguous
	             ' while both namespaces are imported.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
        End Property
				
		#End Region
		
		
		
		#Region "Property: LastMaintenanceDateFvDsHyperLink"
		
		
		''' <summary>
		''' Link control for the last maintenance date. It is found by ID on each read, so it exists
		''' only if the row contains a control with this ID.
		''' </summary>
		Public ReadOnly Property LastMaintenanceDateFvDsHyperLink() As FvDsHyperLink
	        Get
	             ' The cast expects FvDsHyperLink. Any other control type under this ID throws
	             ' InvalidCastException.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateFvDsHyperLink"), FvDsHyperLink)
			End Get
        End Property
		
				
		#End Region
		
		
#End Region

#Region "NextMaintenanceDate Field"

		
		''' <summary>
		''' Nothing here works out the next date from the last date and the period. The property
		''' only finds the text box.
		''' </summary>
		Public ReadOnly Property NextMaintenanceDate() As FieldValueTextBox
		    
	        Get
	             ' Found afresh on every access. Store it in a local when reading or setting it
	             ' more than once.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDate"), FieldValueTextBox)
			End Get
        End Property
		
		#Region "Property: NextMaintenanceDateRequiredFieldValidator"
		
					    
        ''' <summary>
        ''' Returns the NextMaintenanceDateRequiredFieldValidator validator for the NextMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RequiredFieldValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property NextMaintenanceDateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	        Get
	             ' Check IsNot Nothing before use. This validator may not exist yet, or at all for
	             ' an output-only field.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: NextMaintenanceDateTextBoxMaxLengthValidator"
		
					    
        ''' <summary>
        ''' Returns the NextMaintenanceDateTextBoxMaxLengthValidator validator for the NextMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator TextBoxMaxLengthValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property NextMaintenanceDateTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
	        Get
	             ' Like the other max-length validators, it limits text length only and does not
	             ' check the date format.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: NextMaintenanceDateFieldValueValidator"
		
					    
        ''' <summary>
        ''' Returns the NextMaintenanceDateFieldValueValidator validator for the NextMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator FieldValueValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property NextMaintenanceDateFieldValueValidator() As FieldValueValidator
	        Get
	             ' The cast expects FieldValueValidator. Another validator type under this ID
	             ' throws InvalidCastException.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateFieldValueValidator"), FieldValueValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: NextMaintenanceDateRecordControlCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the NextMaintenanceDateRecordControlCustomValidator validator for the NextMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator RecordControlCustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property NextMaintenanceDateRecordControlCustomValidator() As RecordControlCustomValidator
	        Get
	             ' Kept apart from NextMaintenanceDateCustomValidator by both type and ID.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
        End Property
				
		#End Region
		
		
		#Region "Property: NextMaintenanceDateCustomValidator"
		
					    
        ''' <summary>
        ''' Returns the NextMaintenanceDateCustomValidator validator for the NextMaintenanceDate control.
        ''' </summary>
        ''' <value>
        ''' Returns the validator CustomValidator.
        ''' </value>
        ''' <remarks>
        ''' Note, the validator is only contained in this control after the <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />
        ''' method has been called (which occurs in the <see cref="BaseApplicationRecordControl.performDataBinding" />
        ''' method). This property will return <b>Nothing</b> both before the call to <see cref="BaseClasses.Web.UI.WebControls.ValidationDataBoundControl.createValidators()" />,
        ''' and if the field has been configured with Edit Format = OutputOnly and Required = false
        '''
	    ''' 
	    ''' In the Visual Studio designer, this property is not accessible. Instead, change the
	    ''' <see cref="ValidationDataBoundControl.ValidateRequiredField">ValidateRequiredField</see>
	    ''' property to <b>True</b>. This is the preferred method, because the validators will 
	    ''' be configured according to the properties at runtime.
	    '''
        ''' </remarks>
        Public ReadOnly Property NextMaintenanceDateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	        Get
	             ' The Global.BaseClasses prefix selects the library's CustomValidator over the
	             ' System.Web one.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
        End Property
				
		#End Region
		
		
		
		#Region "Property: NextMaintenanceDateFvDsHyperLink"
		
		
		''' <summary>
		''' Link control for the next maintenance date, found by ID on each read.
		''' </summary>
		Public ReadOnly Property NextMaintenanceDateFvDsHyperLink() As FvDsHyperLink
	        Get
	             ' Nothing passes through CType unchanged. A control of another type under this ID
	             ' throws.
	             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateFvDsHyperLink"), FvDsHyperLink)
			End Get
        End Property
		
				
		#End Region
		
		
#End Region


#Region "Helper Properties"
        


        ''' <summary>
        ''' Shadows hides Control.Page only when the call goes through this class. Through a Control
        ''' or base-class reference, the inherited Page is used instead.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException if the hosting page does not derive from BasePage.
                ' Returns Nothing while the row is not yet on a page, for example during
                ' construction.
                return CType(MyBase.Page,Global.BaseClasses.Web.UI.BasePage)
            End Get
        End Property
        
		
	    ''' <summary>
	    ''' Returns this row's data typed as EquipmentMaintenancePlanRecord. readWrite is passed to
	    ''' GetRecordData unchanged, and this method adds no checks of its own.
	    ''' </summary>
	    Public Function GetRecord(readWrite As Boolean) As GalveTor.Business.EquipmentMaintenancePlanRecord
        
            ' If GetRecordData yields Nothing, the result is Nothing. If it yields a record of
            ' another type, CType throws InvalidCastException rather than returning Nothing.
            return CType(Me.GetRecordData(readWrite),GalveTor.Business.EquipmentMaintenancePlanRecord)
        End Function 'GetRecord
					        
        
#End Region


    End Class

#End Region

End Namespace
