' Provides the server controls behind two editable tables of applicant rows: one row control bound
' to reference records and two table controls that hold rows. Each control exposes its child
' widgets, labels and validators as read-only properties. Each property finds its child by ID with
' a recursive search on every read, instead of keeping it in a field. A caller starts from a table
' control's selected row or its full list of rows and ends at the row's GetRecord. GetRecord asks
' the base class for the bound record and casts it to the typed business record. All of these
' accessors depend on the markup having created children whose IDs match the strings used here.
Namespace UI.Controls.EditApplicantPage_TR

    ''' <summary>
    ''' The designer and toolbox attributes only affect design-time tooling. PersistChildren(True)
    ''' makes nested markup inside the tag persist as child controls, which is where the recursive
    ''' lookups below find the row's text boxes and validators.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:ApplicantReferenceTableControlRecordControl runat=server></{0}:ApplicantReferenceTableControlRecordControl>")> _
    Public Class ApplicantReferenceTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The constructor runs before any child controls from markup exist, so the hook method
        ''' must not touch the accessor properties.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Hook method with an empty body; construction therefore attaches no extra handlers to
        ''' this row.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Every accessor in this class follows one pattern: a fresh FindControlRecursively search
        ''' under this row by control ID, then a CType to the expected widget type.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' CType on a reference type throws InvalidCastException if a control with this ID
                ' exists but is of another type. Renaming the ID in markup without changing this
                ' string breaks the link silently at compile time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' Radio button for picking this row in its table; the table control's
        ''' GetSelectedRecordComponent is the shown caller that depends on a row being selected.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' Each editable field of the row (Name, Title, Company, Address, Phone) comes with the
        ''' same five validators: required, maximum length, field value, record-control custom and
        ''' plain custom. Their IDs are the field ID plus a fixed suffix.
        ''' </summary>
        Public ReadOnly Property Name() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Name"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Validator IDs are looked up by concatenated names, so renaming a field's text box in
        ''' markup also requires renaming its five validators to keep these accessors working.
        ''' </summary>
        Public ReadOnly Property NameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

		''' <summary>
		''' Maximum-length check for the Name box; like every accessor here it is searched for again
		''' on each read, so hold it in a local when using it several times.
		''' </summary>
		Public ReadOnly Property NameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			  End Get
		End Property

		Public ReadOnly Property NameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			  End Get
		End Property

		''' <summary>
		''' The record-control custom validator and the plain custom validator are separate controls
		''' with separate IDs, and each has its own accessor.
		''' </summary>
		Public ReadOnly Property NameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			  End Get
		End Property

		Public ReadOnly Property NameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			  End Get
		End Property

		''' <summary>
		''' Title field group, laid out exactly like the Name group: one text box and five
		''' validators.
		''' </summary>
		Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Title"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			  End Get
		End Property

		Public ReadOnly Property TitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			  End Get
		End Property

		Public ReadOnly Property TitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			  End Get
		End Property

		Public ReadOnly Property TitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			  End Get
		End Property

		Public ReadOnly Property TitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			  End Get
		End Property

		Public ReadOnly Property TitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			  End Get
		End Property

		''' <summary>
		''' Company field group; same five-validator layout as Name and Title.
		''' </summary>
		Public ReadOnly Property Company() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Company"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			  End Get
		End Property

		Public ReadOnly Property CompanyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			  End Get
		End Property

		Public ReadOnly Property CompanyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			  End Get
		End Property

		Public ReadOnly Property CompanyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			  End Get
		End Property

		Public ReadOnly Property CompanyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			  End Get
		End Property

		Public ReadOnly Property CompanyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			  End Get
		End Property

		''' <summary>
		''' Address field group; same five-validator layout.
		''' </summary>
		Public ReadOnly Property Address() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Address"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			  End Get
		End Property

		Public ReadOnly Property AddressRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			  End Get
		End Property

		Public ReadOnly Property AddressTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			  End Get
		End Property

		Public ReadOnly Property AddressFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			  End Get
		End Property

		Public ReadOnly Property AddressRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			  End Get
		End Property

		Public ReadOnly Property AddressCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			  End Get
		End Property

		''' <summary>
		''' Phone field group, the last of the five; same layout as the others.
		''' </summary>
		Public ReadOnly Property Phone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			  End Get
		End Property

		Public ReadOnly Property PhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			  End Get
		End Property

		Public ReadOnly Property PhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			  End Get
		End Property

		Public ReadOnly Property PhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			  End Get
		End Property

		Public ReadOnly Property PhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			  End Get
		End Property

		Public ReadOnly Property PhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			  Get
					Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			  End Get
		End Property


      ''' <summary>
      ''' Returns the business record bound to this row, typed as a reference record. The readWrite
      ''' flag is passed unchanged to the base GetRecordData.
      ''' </summary>
      Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantReferenceRecord

         ' The base class supplies the data as the general IRecord interface; the typed cast below
         ' is what callers of this method rely on.
         Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
         ' A row with no bound record yields Nothing rather than an exception, so callers such as
         ' GetSelectedRecord must check for Nothing.
         If record Is Nothing Then
             Return Nothing
         Else
             ' DirectCast needs the runtime object to be an ApplicantReferenceRecord or a subtype;
             ' any other IRecord throws InvalidCastException here.
             Return DirectCast(record, ZenvoVo.Business.ApplicantReferenceRecord)
         End If

      End Function

      ' Property returning typed Page
      Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
         Get
            ' Shadows hides the base Page only when the control is reached through this class's
            ' type. The cast throws InvalidCastException if the hosting page does not derive from
            ' BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
         End Get
      End Property


    End Class


    ''' <summary>
    ''' Table that holds ApplicantReferenceTableControlRecordControl rows and exposes its header
    ''' icon, title, paging control, action buttons and column labels.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:ApplicantReferenceTableControl runat=server></{0}:ApplicantReferenceTableControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class ApplicantReferenceTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' Same construction order as the row control: the hook runs before child controls exist.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Accessors in this class search the whole table subtree, row controls included, so an ID
        ''' used in both the table markup and a row template would return whichever the search
        ''' reaches first.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantReferenceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The total-items display is typed as a paging control.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The Add, Delete and Save buttons are cast to a theme-button interface rather than a
        ''' concrete class, so any control implementing that interface can be placed under these
        ''' IDs.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantReferenceDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantReferenceSaveButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceSaveButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Column header labels; TitleLabel1 and CompanyLabel1 keep their numbered IDs, which must
        ''' match the markup exactly.
        ''' </summary>
        Public ReadOnly Property NameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TitleLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CompanyLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property AddressLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property



        ''' <summary>
        ''' Gets the selected row's record in two steps. It finds the selected row control, then
        ''' asks that row for its record with the same readWrite flag.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantReferenceRecord

            Dim recControl As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantReferenceTableControlRecordControl = Me.GetSelectedRecordControl()
            ' With no row selected the result is Nothing, matching GetRecord's result for a row
            ' with no data.
            If recControl Is Nothing Then
                Return Nothing
            End If
            ' This call can still return Nothing when the selected row has no bound record.
            Return recControl.GetRecord(readWrite)

        End Function

        Public Function GetSelectedRecordControl() As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantReferenceTableControlRecordControl

            ' DirectCast passes Nothing through unchanged, so no selection gives Nothing. A
            ' selected component of another row type throws InvalidCastException.
            Return DirectCast(Me.GetSelectedRecordComponent(), Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantReferenceTableControlRecordControl)

        End Function

        ''' <summary>
        ''' Returns every child row as the typed row control, in the order GetChildRecordComponents
        ''' yields them.
        ''' </summary>
        Public Function GetRecordControls() As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantReferenceTableControlRecordControl()

            ' The helper searches this table for record components, so its result covers the rows
            ' inside this table.
            Dim recControls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The upper bound is Length - 1. With three rows the array gets indices 0 to 2. With
            ' zero rows the bound is -1, which in Visual Basic creates an empty array, so callers
            ' get a zero-length array rather than Nothing.
            Dim recList(recControls.Length - 1) As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantReferenceTableControlRecordControl
            Dim idx As Integer
            For idx = 0 To recControls.Length - 1
                ' Each element is cast individually; a record component of any other type among
                ' the children throws InvalidCastException and aborts the whole call.
                recList(idx) = CType(recControls(idx), Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantReferenceTableControlRecordControl)
            Next idx
            Return recList

        End Function

        ' Property returning typed Page
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Same typed-page shadowing as in the row control, with the same cast failure if
                ' the page is not a BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Table that mirrors the reference table but holds
    ''' ApplicantExperianceTableControlRecordControl rows. Its selection and row-list methods return
    ''' that row type and its ApplicantExperianceRecord.
    ''' </summary>
    <System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.ToolboxData("<{0}:ApplicantExperianceTableControl runat=server></{0}:ApplicantExperianceTableControl>")> _
    Public Class ApplicantExperianceTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' Constructor and empty hook behave as in the other two controls.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        Public ReadOnly Property ApplicantExperianceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Paging control for the Experiance table, separate from the reference table's one, so
        ''' each table pages on its own.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' Buttons are again cast to the theme-button interface, which lets markup swap the button
        ''' implementation without changing this code.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceSaveButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceSaveButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Column labels use the IDs Date1Label1, Date2Label3, ExperianceLabel1 and
        ''' ExplanationLabel1 exactly as written; the lookups are literal strings.
        ''' </summary>
        Public ReadOnly Property Date1Label1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Date2Label3() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label3"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExperianceLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExplanationLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property



        ''' <summary>
        ''' Same two-step lookup as the reference table: selected row control first, then that row's
        ''' GetRecord with the caller's readWrite flag.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantExperianceRecord

            Dim recControl As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantExperianceTableControlRecordControl = Me.GetSelectedRecordControl()
            ' No selected row gives Nothing, so callers must handle Nothing as well as a row that
            ' has no data.
            If recControl Is Nothing Then
                Return Nothing
            End If
            Return recControl.GetRecord(readWrite)

        End Function

        Public Function GetSelectedRecordControl() As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantExperianceTableControlRecordControl

            ' Nothing passes through DirectCast as Nothing; a selected component that is not an
            ' Experiance row control throws InvalidCastException.
            Return DirectCast(Me.GetSelectedRecordComponent(), Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantExperianceTableControlRecordControl)

        End Function

        Public Function GetRecordControls() As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantExperianceTableControlRecordControl()

            ' Child record components are collected from this table only, so rows of the reference
            ' table are not included.
            Dim recControls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' Same sizing rule as the reference table: n rows give indices 0 to n - 1, and zero
            ' rows give an empty array.
            Dim recList(recControls.Length - 1) As Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantExperianceTableControlRecordControl
            Dim idx As Integer
            For idx = 0 To recControls.Length - 1
                ' The per-element cast fails with InvalidCastException on any child record
                ' component that is not an Experiance row control.
                recList(idx) = CType(recControls(idx), Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantExperianceTableControlRecordControl)
            Next idx
            Return recList

        End Function

        ' Property returning typed Page
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Typed page accessor; throws InvalidCastException when the hosting page is not a
                ' BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class
End Namespace
