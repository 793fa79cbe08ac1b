' Declares three ASP.NET server controls for an employee editing page: a row control for one
' employee-position record, a table control for employee-experience rows, and a row control for
' one employee-education record. Every typed property finds a child control by its ID through
' MiscUtils.FindControlRecursively and casts the result, so the page markup must contain a control
' with that ID and a compatible type. Nothing is cached, and each property read repeats the
' search. The record controls turn the untyped result of GetRecordData into a typed business
' record. The table control goes from its selected component, or from its child record components,
' down to typed row controls and then to their records. Each class also shadows Page so that it
' returns the application's BasePage type.
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web.UI

Imports GalveTor.Business
Imports GalveTor.UI

Namespace UI.Controls.EditEmployeePage

#Region "Section 1: Do not modify this section."
    ''' <summary>
    ''' Row control bound to one EmployeePositionRecord. PersistChildren(true) keeps nested markup
    ''' as child controls, and the ID lookups below search those children. ToolboxData sets the tag
    ''' the designer toolbox inserts, and the Designer attribute chooses the read-write control
    ''' designer for design-time editing.
    ''' </summary>
    <PersistChildren(true)> _
    <ToolboxData("<{0}:EmployeePositionTableControlRecordControl runat=server></{0}:EmployeePositionTableControlRecordControl>")> _
	<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design") > _
	Public Class EmployeePositionTableControlRecordControl
        Inherits BaseApplicationRecordControl
#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' The constructor calls AddSpecialEventHookUps, so any handler wired in that method is
        ''' attached as soon as the control object exists, before markup children are added to it.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so construction wires no handlers beyond those the base class adds
        ''' itself.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Radio button that marks this row as the selected one in its table. CType throws
        ''' InvalidCastException if the control found under this ID is not a
        ''' TableControlRadioButton.
        ''' </summary>
        Public ReadOnly Property EmployeePositionRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property
      
        ''' <summary>
        ''' Drop-down that holds the position value for this row. Like every accessor in this file,
        ''' it searches the control tree again on each read, so code that uses it many times in a
        ''' loop should keep the result in a local variable.
        ''' </summary>
        Public ReadOnly Property PositionID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
        ''' <summary>
        ''' The validator accessors for PositionID follow. If the lookup yields Nothing, CType
        ''' passes Nothing through instead of throwing, so callers must test for Nothing when the
        ''' markup may leave a validator out.
        ''' </summary>
        Public ReadOnly Property PositionIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        ''' <summary>
        ''' Field-value validator for PositionID, found by its own ID, which follows the pattern
        ''' field name plus validator type.
        ''' </summary>
        Public ReadOnly Property PositionIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        ''' <summary>
        ''' RecordControlCustomValidator and CustomValidator are separate BaseClasses types, and
        ''' each property casts to its own type. Swapping the two IDs in markup makes both casts
        ''' fail.
        ''' </summary>
        Public ReadOnly Property PositionIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property PositionIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' Link paired with the position drop-down. It is typed as the application's FvLlsHyperLink
        ''' class rather than a BaseClasses control, so the control in markup must be of that class.
        ''' </summary>
        Public ReadOnly Property PositionIDFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Text box for the start date. It follows the same accessor pattern as EndDate: required,
        ''' max-length, field-value and two custom validators, plus a FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property StartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property StartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        ''' <summary>
        ''' Max-length validator for the start date, resolved by ID just like the others.
        ''' </summary>
        Public ReadOnly Property StartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property StartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        Public ReadOnly Property StartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property StartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' Link for StartDate. EndDate and both education dates use the same FvDsHyperLink type,
        ''' while PositionID uses FvLlsHyperLink, so the date and position links cannot be swapped
        ''' in markup.
        ''' </summary>
        Public ReadOnly Property StartDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Text box for the end date, with the same validator set and link as StartDate.
        ''' </summary>
        Public ReadOnly Property EndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property EndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property EndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property EndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        Public ReadOnly Property EndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property EndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' Link for EndDate. A casing mismatch between the ID string and the markup would only show
        ''' up as a failed lookup at run time, because the ID is a plain string.
        ''' </summary>
        Public ReadOnly Property EndDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Note text box. It has the same four validator kinds as the date fields but no hyperlink
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property Note() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Note"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property NoteRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        ''' <summary>
        ''' Max-length validator for Note. It is found under this row like the rest, so each row has
        ''' its own instance.
        ''' </summary>
        Public ReadOnly Property NoteTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property NoteFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        Public ReadOnly Property NoteRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property NoteCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Section 3: You may modify this section."

        ''' <summary>
        ''' Returns this row's data typed as EmployeePositionRecord. The readWrite flag is passed
        ''' unchanged to GetRecordData. A Nothing result is returned as Nothing, and a record of any
        ''' other type makes CType throw InvalidCastException. Shadows hides the base member by name
        ''' only, so a caller that holds this control as BaseApplicationRecordControl gets the base
        ''' version and its untyped result.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal  readWrite As Boolean) As GalveTor.Business.EmployeePositionRecord
            Dim recordData As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If recordData Is Nothing Then Return Nothing
            Return CType(recordData, GalveTor.Business.EmployeePositionRecord)
        End Function      
         
        ''' <summary>
        ''' Exposes the hosting page as BasePage. DirectCast throws InvalidCastException if the page
        ''' is not a BasePage or a subclass of it. While the control is not yet on a page,
        ''' MyBase.Page is Nothing and Nothing is returned. Because this is Shadows, only references
        ''' of this class type see the BasePage return type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#Region "Section 1: Do not modify this section."
    ''' <summary>
    ''' Table control that lists EmployeeExperiance rows, with an icon, a title, paging, add and
    ''' delete buttons, and column headers. Its rows are EmployeeExperianceTableControlRecordControl
    ''' instances, and the typed helpers in section 3 cast to that type.
    ''' </summary>
    <ToolboxData("<{0}:EmployeeExperianceTableControl runat=server></{0}:EmployeeExperianceTableControl>")> _
	<PersistChildren(True), _
	Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class EmployeeExperianceTableControl
		Inherits BaseApplicationTableControl
#End Region

#Region "Section 2: Do not modify this section."
		''' <summary>
		''' As in the row controls, the constructor runs AddSpecialEventHookUps so handlers are
		''' attached when the control is created.
		''' </summary>
		Public Sub New()
			Me.AddSpecialEventHookUps()
		End Sub

        ''' <summary>
        ''' The empty body means the table control adds no handlers of its own at construction.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        Public ReadOnly Property EmployeeExperianceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
        Public ReadOnly Property EmployeeExperianceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        ''' <summary>
        ''' Cast to PagingControl, so the control with this ID in markup must be a PagingControl or
        ''' the cast throws.
        ''' </summary>
        Public ReadOnly Property EmployeeExperianceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property
        ''' <summary>
        ''' The add and delete buttons are typed as the IThemeButton interface. Any control that
        ''' implements it passes the cast, whatever its concrete button class is.
        ''' </summary>
        Public ReadOnly Property EmployeeExperianceAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property
        Public ReadOnly Property EmployeeExperianceDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property
        ''' <summary>
        ''' Date1Label, Date2Label1 and ExperianceLabel1 are cast to FieldSortControl.
        ''' ExplanationLabel below is a plain Literal, so code that treats the headers alike must
        ''' not cast it to the sort type.
        ''' </summary>
        Public ReadOnly Property Date1Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        Public ReadOnly Property Date2Label1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        Public ReadOnly Property ExperianceLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        ''' <summary>
        ''' Header text for the explanation column, resolved as a Literal.
        ''' </summary>
        Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region

#Region "Section 3: You may modify this section."

		''' <summary>
		''' Two-step lookup: find the selected row control, then ask it for its typed record using
		''' the same readWrite flag. When no row is selected, it returns Nothing without reading any
		''' record.
		''' </summary>
		Public Shadows Function GetSelectedRecord(ByVal  readWrite As Boolean) As GalveTor.Business.EmployeeExperianceRecord 
            Dim selectedRecordControl As EmployeeExperianceTableControlRecordControl = Me.GetSelectedRecordControl()
			If selectedRecordControl Is Nothing Then Return Nothing
			Return selectedRecordControl.GetRecord(readWrite)
        End Function


        ''' <summary>
        ''' Casts the base selection result to the row type. CType lets Nothing through, which
        ''' GetSelectedRecord depends on, but it throws InvalidCastException if the selected
        ''' component is some other record control type.
        ''' </summary>
        Public Shadows Function GetSelectedRecordControl() As EmployeeExperianceTableControlRecordControl
            Return CType(Me.GetSelectedRecordComponent(), EmployeeExperianceTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Converts the child record components into a typed array, keeping their order. The
        ''' array's upper bound is Length - 1, so 3 components give indices 0 to 2. With 0
        ''' components the upper bound is -1, which Visual Basic treats as an empty array, so the
        ''' method returns an empty array and not Nothing.
        ''' </summary>
        Public Shadows Function GetRecordControls() As EmployeeExperianceTableControlRecordControl()
            Dim recComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recControls(recComponents.Length - 1) As EmployeeExperianceTableControlRecordControl
            For i As Integer = 0 To recComponents.Length - 1
                ' Each element is cast separately. A child component of any other type raises
                ' InvalidCastException partway through the loop, and no partial array is returned
                ' to the caller.
                recControls(i) = CType(recComponents(i), EmployeeExperianceTableControlRecordControl)
            Next
            Return recControls
        End Function

        ''' <summary>
        ''' Same BasePage re-exposure as in the row controls. DirectCast throws if the hosting page
        ''' is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#Region "Section 1: Do not modify this section."
    ''' <summary>
    ''' Row control bound to one EmployeeEducationRecord, with the same attributes and accessor
    ''' pattern as the position row control. Its fields are two dates, an education text and an
    ''' explanation text.
    ''' </summary>
    <ToolboxData("<{0}:EmployeeEducationTableControlRecordControl runat=server></{0}:EmployeeEducationTableControlRecordControl>")> _
	<PersistChildren(true)> _
	<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class EmployeeEducationTableControlRecordControl
        Inherits BaseApplicationRecordControl
#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' The constructor runs AddSpecialEventHookUps so any handler wired there is attached when
        ''' the control is created.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The empty body means construction adds no handlers beyond the base class.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Radio button that marks this education row as selected in its table, found by ID under
        ''' this row.
        ''' </summary>
        Public ReadOnly Property EmployeeEducationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property
      
        ''' <summary>
        ''' First date text box. Its validators and link are found under IDs that start with Date11.
        ''' </summary>
        Public ReadOnly Property Date11() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property Date11RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property Date11TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property Date11FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        Public ReadOnly Property Date11RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property Date11CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        ''' <summary>
        ''' Date link for Date11, of the same FvDsHyperLink type used by the position row's date
        ''' fields.
        ''' </summary>
        Public ReadOnly Property Date11FvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Second date text box, which follows the same validator and link pattern as Date11.
        ''' </summary>
        Public ReadOnly Property Date21() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property Date21RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property Date21TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property Date21FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        Public ReadOnly Property Date21RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property Date21CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        Public ReadOnly Property Date21FvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Education text box with the usual validator accessors but no hyperlink, the same as
        ''' Explanation3 below.
        ''' </summary>
        Public ReadOnly Property Education() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Education"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property EducationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property EducationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property EducationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        Public ReadOnly Property EducationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property EducationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Explanation text box. Its ID string includes the trailing 3, so the markup ID must match
        ''' it exactly.
        ''' </summary>
        Public ReadOnly Property Explanation3() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        Public ReadOnly Property Explanation3RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        Public ReadOnly Property Explanation3TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        Public ReadOnly Property Explanation3FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get  
        End Property 
        Public ReadOnly Property Explanation3RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        Public ReadOnly Property Explanation3CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Section 3: You may modify this section."

        ''' <summary>
        ''' Returns this row's data typed as EmployeeEducationRecord. Nothing from GetRecordData is
        ''' returned unchanged, and any other record type makes CType throw. As with the position
        ''' row, Shadows means callers holding a base-typed reference get the base method instead.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal  readWrite As Boolean) As GalveTor.Business.EmployeeEducationRecord
            Dim recordData As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If recordData Is Nothing Then Return Nothing
            Return CType(recordData, GalveTor.Business.EmployeeEducationRecord)
        End Function      
         
        ''' <summary>
        ''' BasePage view of the hosting page. The result is Nothing before the control joins a
        ''' page, and DirectCast throws when the page is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
