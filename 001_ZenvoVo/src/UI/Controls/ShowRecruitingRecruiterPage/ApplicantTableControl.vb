' Defines two web controls for a table of applicant records: a table control that exposes its
' title, search, filter, paging, action-button and column-header child controls, and a row control
' for one record that exposes the row's buttons, selection radio button and field value literals.
' Every accessor finds its child by ID with a recursive search from the control downward and casts
' the result; nothing is cached, so each access searches again, and the markup IDs must match the
' strings here exactly. The table reaches its rows through the base class's child record
' components, and a selected record is obtained as table, then selected row control, then that
' row's GetRecord, then the base GetRecordData. Option Strict On rules out implicit narrowing
' conversions, which is why every lookup result goes through an explicit CType.
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports ZenvoVo.UI
Imports BaseClasses.Utils


Namespace UI.Controls.ShowRecruitingRecruiterPage


    ''' <summary>
    ''' Table control for the applicant list; ToolboxData supplies the tag markup the designer
    ''' inserts, PersistChildren(True) keeps nested child controls as inner content of the tag, and
    ''' ReadWriteControlDesigner lets those children be edited at design time.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:ApplicantTableControl runat=server></{0}:ApplicantTableControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' Runs the hookup method while the object is being constructed, before it joins a page's
        ''' control tree, so any handlers attached there exist from the control's first event
        ''' onward.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Attaches no handlers at present; whatever is added here runs once per instance from the
        ''' constructor above.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        Public ReadOnly Property ApplicantTableIcon() As Global.BaseClasses.Web.UI.WebControls.Image
            Get
                ' Every accessor in this class follows one pattern: search this control's
                ' descendants for the given ID and cast the match; if the lookup yields Nothing
                ' the property returns Nothing, and a control with that ID but a different type
                ' makes CType throw InvalidCastException.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantTableIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantTableTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantTableTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ApplicantTotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl
            Get
                ' Cast to the paging control type although the name suggests a count display, so
                ' the markup control with this ID must be of that type or the cast fails.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantTotalItems"), Global.BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property ApplicantSearchArea() As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                ' Search text box; the matching button below is a separate lookup, so either can
                ' be present without the other.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantSearchArea"), Global.BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        Public ReadOnly Property ApplicantSearchButton() As GalveTor.UI.IThemeButton
            Get
                ' Cast to an interface rather than a concrete class, so any control type that
                ' implements that button interface can carry this ID in the markup.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantSearchButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ReferenceLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Label for the Reference filter; the column header for the same field uses the
                ' separate ID "ReferenceLabel1" further down, so the two cannot share an ID.
                Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ReferenceFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                ' Filter control and its drop-down list are looked up independently by their own
                ' IDs; code that needs both should check each for Nothing on its own.
                Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property ReferenceFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property JobCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Label for the JobCode filter, distinct from the "JobCodeLabel1" column header
                ' below for the same reason as the Reference pair.
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property JobCodeFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property JobCodeFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property ApplicantNewButton() As GalveTor.UI.IThemeButton
            Get
                ' New, Edit, Delete and Export buttons share the interface type used by the search
                ' button, and each access repeats the recursive search, so callers touching one
                ' button several times can hold the result in a local.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantNewButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantEditButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantEditButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantExportButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantExportButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantPagination() As GalveTor.UI.IPagination
            Get
                ' Pagination is also reached through an interface, so the concrete pager in the
                ' markup only needs to implement it.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantPagination"), GalveTor.UI.IPagination)
            End Get
        End Property

        Public ReadOnly Property ApplicantNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' Column headers from here on are mostly sort controls, letting the user order
                ' rows by that field; each ID must match the header control in the table markup.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantNoLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FullNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FullNameLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ReferenceLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' Suffix "1" separates this column header from the filter label "ReferenceLabel"
                ' above, which has a different type (Literal); swapping the IDs in markup would
                ' make both casts fail.
                Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property JobCodeLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' Column header for JobCode, kept apart from the filter label "JobCodeLabel" by
                ' its suffix.
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' Header for the date column; the row control's matching value literal uses the ID
                ' "Date1", so the header and value IDs do not follow the same naming.
                Return CType(MiscUtils.FindControlRecursively(Me, "DateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ObjectiveLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Objective header is a plain Literal, not a sort control, so that column offers
                ' no sort header; changing the type here without changing the markup would throw
                ' on the cast.
                Return CType(MiscUtils.FindControlRecursively(Me, "ObjectiveLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' Header sort controls for identity numbers follow the same lookup rule; the row
                ' values they head are read-only literals in the record control below.
                Return CType(MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property HealthCareNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GroupCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GenderLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GenderLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BloodTypeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BirthDateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StreetLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' Address headers (street through zip) are individual sort controls, each found
                ' separately by its own ID.
                Return CType(MiscUtils.FindControlRecursively(Me, "StreetLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ApartmentLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CountryLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CountryLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ZipLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' Phone, extension, e-mail and web page headers are sort controls like the address
                ' group.
                Return CType(MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PhoneExtLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property HomePhoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CellPhoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property EMailLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EMailLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PersonalWebPageLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Medical and other information headers are Literals like the Objective header, so
                ' these two columns also carry no sort control.
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property OtherInformationLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the applicant record behind the currently selected row, or Nothing when no row
        ''' is selected; readWrite is passed unchanged to the row's GetRecord and from there to the
        ''' base GetRecordData.
        ''' </summary>
        Public Function GetSelectedRecord(readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
            ' Depends on the base class's notion of which row is selected, typically set through
            ' each row's selection radio button.
            Dim recCtl As ApplicantTableControlRecordControl = Me.GetSelectedRecordControl()
            ' Guard needed because calling GetRecord on a missing row control would raise a
            ' NullReferenceException.
            If recCtl Is Nothing Then
                Return Nothing
            End If
            Return recCtl.GetRecord(readWrite)
        End Function

        Public Function GetSelectedRecordControl() As ApplicantTableControlRecordControl
            ' CType on a reference type throws InvalidCastException when the selected component is
            ' of another type, and passes Nothing through as Nothing.
            Return CType(Me.GetSelectedRecordComponent(), ApplicantTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Collects every child record component of this table as a typed array; with no rows the
        ''' result is an empty array, not Nothing.
        ''' </summary>
        Public Function GetRecordControls() As ApplicantTableControlRecordControl()
            Dim recControls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' VB array bounds are upper indexes, so Length - 1 gives exactly Length slots; for 3
            ' components the bound is 2 and slots 0, 1 and 2 exist, and for 0 components the bound
            ' is -1, which yields an empty array.
            Dim recCtls As ApplicantTableControlRecordControl() = New ApplicantTableControlRecordControl(recControls.Length - 1) {}
            Dim i As Integer
            ' Loop copies in the order the components were returned, so index i of the result
            ' matches index i of the child list; it does not run when the list is empty.
            For i = 0 To recControls.Length - 1 Step 1
                ' Any child record component that is not an applicant row control makes this cast
                ' throw, so other record controls nested in this table would break the method.
                recCtls(i) = CType(recControls(i), ApplicantTableControlRecordControl)
            Next
            Return recCtls
        End Function

        ''' <summary>
        ''' Shadows hides the base Page only when accessed through this type; code holding a
        ''' base-typed reference still gets the untyped page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException if the hosting page does not derive from BasePage,
                ' and returns Nothing before the control is added to a page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class


    '
    '	This the Record Control associated with this Data Table Control.
    '

    <System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:ApplicantTableControlRecordControl runat=server></{0}:ApplicantTableControlRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' One row of the applicant table; its constructor runs the hookup method at construction
        ''' time, as the table control's constructor does.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Attaches no handlers at present; handlers added here are attached once per row instance.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Row-level edit and view image buttons, looked up within this row only, so each row finds
        ''' its own button even though every row uses the same IDs.
        ''' </summary>
        Public ReadOnly Property ApplicantRecordRowEditButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowEditButton"), Global.BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantRecordRowViewButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowViewButton"), Global.BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' Radio button that marks this row as selected; the table's GetSelectedRecordControl
        ''' depends on this selection to locate a row.
        ''' </summary>
        Public ReadOnly Property ApplicantRecordRowSelection() As Global.BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowSelection"), Global.BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Field value literals from here down each show one column of the row's record;
                ' the search starts at this row, so IDs repeated across rows do not collide.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property FullName() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FullName"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Reference() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Reference"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property JobCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DepartmentCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Date1() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' ID is "Date1" rather than "Date", so markup and this string must stay in step;
                ' the table's header for this column is "DateLabel".
                Return CType(MiscUtils.FindControlRecursively(Me, "Date1"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Objective() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Objective"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Value literals for the identity numbers are found the same way as every other
                ' field; nothing in this class masks or formats their text.
                Return CType(MiscUtils.FindControlRecursively(Me, "SocialSecurityNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DriverLicenseNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property HealthCareNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HealthCareNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property GroupCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property MaritalStatus() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaritalStatus"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Gender() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Gender"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property BloodType() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "BloodType"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property BirthDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "BirthDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Street() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Address value literals mirror the address headers in the table control one for
                ' one.
                Return CType(MiscUtils.FindControlRecursively(Me, "Street"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Apartment() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Apartment"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property City() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "City"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property State() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "State"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Country() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Country"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Zip() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Zip"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property OfficePhone() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OfficePhone"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PhoneExt() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PhoneExt"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property HomePhone() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HomePhone"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CellPhone() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CellPhone"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EMail() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EMail"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPage() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PersonalWebPage"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property MedicalInformation() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Medical and other information values are field value literals even though their
                ' table headers are plain Literals.
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformation"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property OtherInformation() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformation"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Returns this row's data cast to an applicant record; readWrite is handed to the base
        ''' GetRecordData unchanged, so its meaning is set there.
        ''' </summary>
        Public Function GetRecord(readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord

            ' CType throws if the base returns a record of another type and returns Nothing when
            ' the base returns Nothing, so the table's GetSelectedRecord can also yield Nothing
            ' through this path.
            Return CType(Me.GetRecordData(readWrite), ApplicantRecord)

        End Function

        ''' <summary>
        ''' Same shadowing as in the table control: typed BasePage access through this class only,
        ''' with a cast failure if the hosting page is of another type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

End Namespace
