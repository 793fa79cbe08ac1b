' Exposes typed access to the server controls of an employee edit page: one record control for a
' single experience row and two table controls for position and education lists. Every property
' re-runs a recursive search by control ID on each read and casts the result, so nothing is cached
' between reads. The record control narrows the generic record from GetRecordData to an
' EmployeeExperianceRecord. Each table control resolves its selected row through
' GetSelectedRecordComponent, then asks that row control for its record. GetRecordControls returns
' every child row control cast to the row type.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.UI


#End Region

  
Namespace UI.Controls.EditEmployeePage

#Region "Section 2: You may modify this section."
#End Region

#Region "Section 3: Do not modify this section."

''' <summary>
''' Record control for the "EmployeeExperianceTableControlRecordControl" control on the "EditEmployeePage" page.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:EmployeeExperianceTableControlRecordControl runat=server></{0}:EmployeeExperianceTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class EmployeeExperianceTableControlRecordControl
        Inherits BaseApplicationRecordControl


        ''' <summary>
        ''' Runs the hook-up routine once per instance, while the control is still being constructed
        ''' and has not yet been added to the page's control tree.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

  	    ''' <summary>
  	    ''' Has an empty body, so construction adds no handlers. Any handler added here runs before
  	    ''' child controls are attached, so it cannot use the lookup properties below at that point.
  	    ''' </summary>
  	    Public Sub AddSpecialEventHookUps()
	
	End Sub
	
	
		

#Region "Helper Properties"
  
		''' <summary>
		''' Row-selection radio button for this record; through the base TableControlRadioButton
		''' type, the enclosing table can tell which row is chosen.
		''' </summary>
		Public ReadOnly Property EmployeeExperianceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
			Get
				' The search starts at this control, so IDs are matched only inside this row. A
				' control with the same ID in another row is not returned. If the lookup yields
				' Nothing, CType passes Nothing through; a control of another type raises
				' InvalidCastException.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
			End Get
		End Property
		
		''' <summary>
		''' Text box bound to the first date field. The validator properties after it follow the
		''' same naming pattern, the field ID plus a validator suffix, so renaming the control in
		''' markup means renaming each of these ID strings too.
		''' </summary>
		Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property
		''' <summary>
		''' Each call repeats the recursive search, so a caller that reads this several times in one
		''' request should keep it in a local variable.
		''' </summary>
		Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property
		Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property
		Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property
		Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property
		Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property
  		''' <summary>
  		''' Returns the link control that sits beside the first date box, typed as FvDsHyperLink
  		''' rather than a BaseClasses type.
  		''' </summary>
  		Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), FvDsHyperLink)
			End Get
		End Property
		
		''' <summary>
		''' Second date field, built from the same set of text box, validators and link as the first
		''' date field.
		''' </summary>
		Public ReadOnly Property Date2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property
		Public ReadOnly Property Date2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property
		Public ReadOnly Property Date2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property
		Public ReadOnly Property Date2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property
		Public ReadOnly Property Date2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property
		Public ReadOnly Property Date2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property
  		Public ReadOnly Property Date2FvDsHyperLink() As FvDsHyperLink
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FvDsHyperLink"), FvDsHyperLink)
			End Get
		End Property
		
		''' <summary>
		''' Experience text box. Unlike the two date fields, it has no FvDsHyperLink property.
		''' </summary>
		Public ReadOnly Property Experiance() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Experiance"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property
		Public ReadOnly Property ExperianceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property
		Public ReadOnly Property ExperianceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property
		Public ReadOnly Property ExperianceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property
		Public ReadOnly Property ExperianceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property
		Public ReadOnly Property ExperianceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property
  		
		''' <summary>
		''' Explanation text box, with the same validator set as the experience field and no link
		''' control.
		''' </summary>
		Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property
		Public ReadOnly Property ExplanationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property
		Public ReadOnly Property ExplanationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property
		Public ReadOnly Property ExplanationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property
		Public ReadOnly Property ExplanationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property
		Public ReadOnly Property ExplanationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property
  

#End Region

#Region "Public And Protected Properties And Methods"

		''' <summary>
		''' Shadows the base GetRecord, so only callers holding this concrete type get the typed
		''' result. Calls made through a base-type reference reach the base member instead.
		''' </summary>
		Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeExperianceRecord
			' readWrite is passed through unchanged; how it affects the record that comes back is
			' decided by GetRecordData.
			Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
			' A missing record returns Nothing before the cast, so callers must check for Nothing
			' rather than expect an exception.
			If rec Is Nothing Then
				Return Nothing
			End If
			' Raises InvalidCastException if GetRecordData returns any record type other than
			' EmployeeExperianceRecord.
			Return CType(rec, GalveTor.Business.EmployeeExperianceRecord)
		End Function

		''' <summary>
		''' Shadows Page so that code working with this class sees the application's BasePage type
		''' without casting at every call site.
		''' </summary>
		Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				' Yields Nothing before the control is attached to a page, and raises
				' InvalidCastException if the hosting page does not derive from BasePage.
				Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
		End Property

		#End Region

	End Class

''' <summary>
''' Table control for the "EmployeePositionTableControl" control on the "EditEmployeePage" page.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:EmployeePositionTableControl runat=server></{0}:EmployeePositionTableControl>")> _
Public Class EmployeePositionTableControl
        Inherits BaseApplicationTableControl


        ''' <summary>
        ''' Like the record control, it calls the empty hook-up routine from its constructor.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

  	    ''' <summary>
  	    ''' No handlers are added, so the add and delete buttons below get their behaviour from
  	    ''' somewhere other than this routine.
  	    ''' </summary>
  	    Public Sub AddSpecialEventHookUps()
	
	End Sub
	
	
		
		''' <summary>
		''' Table header image. Because this lookup is recursive from the table, an ID that is
		''' reused inside a row could match the row's control if the search finds it first.
		''' </summary>
		Public ReadOnly Property EmployeePositionTableIcon() As BaseClasses.Web.UI.WebControls.Image
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTableIcon"), BaseClasses.Web.UI.WebControls.Image)
			End Get
		End Property
		
		Public ReadOnly Property EmployeePositionTableTitle() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property
		
		''' <summary>
		''' Returns the paging control that shows the total item count, typed as PagingControl.
		''' </summary>
		Public ReadOnly Property EmployeePositionTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property
		
		''' <summary>
		''' Cast to the IThemeButton interface rather than a concrete class, so any button control
		''' implementing it can be placed in the markup.
		''' </summary>
		Public ReadOnly Property EmployeePositionAddButton() As IThemeButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionAddButton"), IThemeButton)
			End Get
		End Property
		
		Public ReadOnly Property EmployeePositionDeleteButton() As IThemeButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionDeleteButton"), IThemeButton)
			End Get
		End Property
  		
		''' <summary>
		''' Sort-enabled column headers. The type is FieldSortControl, which differs from the
		''' Literal used for the education explanation header.
		''' </summary>
		Public ReadOnly Property PositionIDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property
		
		Public ReadOnly Property StartDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property
		
		Public ReadOnly Property EndDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property
		
		Public ReadOnly Property NoteLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property
		
 		
#Region "Helper Properties"
  
#End Region

#Region "Public And Protected Properties And Methods"
                      ''' <summary>
                      ''' Shadows the base method to return the typed EmployeePositionRecord. The
                      ''' result is Nothing either when no row is selected or when the selected row
                      ''' has no record.
                      ''' </summary>
                      Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeePositionRecord
		        ' Delegates to the typed GetSelectedRecordControl below, so the cast to the row
		        ' type happens in one place.
		        Dim recControl As EmployeePositionTableControlRecordControl = Me.GetSelectedRecordControl
		        If recControl Is Nothing Then
		            Return Nothing
		        End If
		        ' readWrite is forwarded as-is to the row's own GetRecord.
		        Return recControl.GetRecord(readWrite)
		    
		    End Function

		    ''' <summary>
		    ''' Depends on GetSelectedRecordComponent from the base class to pick the selected row.
		    ''' </summary>
		    Public Shadows Function GetSelectedRecordControl() As EmployeePositionTableControlRecordControl
		        ' Nothing here means no row is currently selected.
		        Dim recComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
		        If recComponent Is Nothing Then
		            Return Nothing
		        End If
		        ' If the selected component is not an EmployeePositionTableControlRecordControl,
		        ' this cast throws.
		        Return CType(recComponent, EmployeePositionTableControlRecordControl)
		    End Function

		    ''' <summary>
		    ''' Builds a new array on every call, so changes to the array do not affect the table's
		    ''' child controls.
		    ''' </summary>
		    Public Shadows Function GetRecordControls() As EmployeePositionTableControlRecordControl()
                ' Gathers every record component under this table. The row order in the result
                ' follows the order GetChildRecordComponents returns.
                Dim recControls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
                ' The VB array bound is the highest index. For 3 components it is 2, giving slots
                ' 0 to 2. For 0 components it is -1, giving an empty array rather than Nothing.
                Dim recRecordControls(recControls.Length - 1) As EmployeePositionTableControlRecordControl
                Dim i As Integer = 0
                ' Index-based copy: i runs from 0 to Length minus 1, so each slot receives the
                ' component at the same position.
                Do While (i < recControls.Length)
                    ' Any child record component of another type makes the whole call throw
                    ' InvalidCastException, not just skip that entry.
                    recRecordControls(i) = CType(recControls(i), EmployeePositionTableControlRecordControl)
                    i = i + 1
                Loop
                Return recRecordControls
		    End Function
		    
		''' <summary>
		''' Shadows Page with the same cast rules as the record control: Nothing when detached, and
		''' an exception when the page is not a BasePage.
		''' </summary>
		Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
		End Property

		#End Region

	End Class

''' <summary>
''' Table control for the "EmployeeEducationTableControl" control on the "EditEmployeePage" page.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:EmployeeEducationTableControl runat=server></{0}:EmployeeEducationTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class EmployeeEducationTableControl
        Inherits BaseApplicationTableControl


        ''' <summary>
        ''' Same construction pattern as the position table; the hook-up routine runs once per
        ''' instance.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

  	    ''' <summary>
  	    ''' Empty body, so construction wires no events for the education table.
  	    ''' </summary>
  	    Public Sub AddSpecialEventHookUps()
	
	End Sub
	
	
		
		''' <summary>
		''' Header image, looked up by ID from this table down through its child controls.
		''' </summary>
		Public ReadOnly Property EmployeeEducationTableIcon() As BaseClasses.Web.UI.WebControls.Image
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
			End Get
		End Property
		
		Public ReadOnly Property EmployeeEducationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property
		
		Public ReadOnly Property EmployeeEducationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property
		
		''' <summary>
		''' IThemeButton, like the position table's add button, so the concrete button class is set
		''' by the markup.
		''' </summary>
		Public ReadOnly Property EmployeeEducationAddButton() As IThemeButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationAddButton"), IThemeButton)
			End Get
		End Property
		
		Public ReadOnly Property EmployeeEducationDeleteButton() As IThemeButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationDeleteButton"), IThemeButton)
			End Get
		End Property
  		
		''' <summary>
		''' Column headers use the same naming as the fields they sort, with numeric suffixes that
		''' differ from the experience row's control IDs.
		''' </summary>
		Public ReadOnly Property Date1Label1() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property
		
		Public ReadOnly Property Date2Label3() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label3"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property
		
		Public ReadOnly Property EducationLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property
		
		''' <summary>
		''' Typed as Literal, not FieldSortControl, so this column header has no sort behaviour
		''' available through this property.
		''' </summary>
		Public ReadOnly Property ExplanationLabel1() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property
		
 		
#Region "Helper Properties"
  
#End Region

#Region "Public And Protected Properties And Methods"
                      ''' <summary>
                      ''' Mirrors the position table's GetSelectedRecord but returns an
                      ''' EmployeeEducationRecord. The result is Nothing when no row is selected.
                      ''' </summary>
                      Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeEducationRecord
		        Dim recControl As EmployeeEducationTableControlRecordControl = Me.GetSelectedRecordControl
		        If recControl Is Nothing Then
		            Return Nothing
		        End If
		        ' The typed record comes straight from the row control, with no further cast here.
		        Return recControl.GetRecord(readWrite)
		    
		    End Function

		    ''' <summary>
		    ''' Returns Nothing when there is no selection, and throws if the selected component is
		    ''' of another row type.
		    ''' </summary>
		    Public Shadows Function GetSelectedRecordControl() As EmployeeEducationTableControlRecordControl
		        Dim recComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
		        If recComponent Is Nothing Then
		            Return Nothing
		        End If
		        Return CType(recComponent, EmployeeEducationTableControlRecordControl)
		    End Function

		    ''' <summary>
		    ''' Returns every education row control in a freshly built array, in the order the child
		    ''' components are found.
		    ''' </summary>
		    Public Shadows Function GetRecordControls() As EmployeeEducationTableControlRecordControl()
                Dim recControls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
                ' Upper bound is Length minus 1: five rows give indices 0 to 4, and zero rows give
                ' an empty array.
                Dim recRecordControls(recControls.Length - 1) As EmployeeEducationTableControlRecordControl
                Dim i As Integer = 0
                Do While (i < recControls.Length)
                    recRecordControls(i) = CType(recControls(i), EmployeeEducationTableControlRecordControl)
                    i = i + 1
                Loop
                Return recRecordControls
		    End Function
		    
		''' <summary>
		''' Same shadowed Page as the other two classes; code that needs BasePage members can use it
		''' without casting.
		''' </summary>
		Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
		End Property

		#End Region

	End Class


#End Region

  
End Namespace
