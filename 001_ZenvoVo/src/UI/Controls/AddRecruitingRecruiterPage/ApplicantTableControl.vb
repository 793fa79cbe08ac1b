#Region "Imports statements"

' You may add your own Imports statements here.

Option Strict On

Imports BaseClasses.Web.UI.WebControls
Imports System
Imports BaseClasses.Data

#End Region

#Region "ApplicantTableControl class"

Namespace UI.Controls.AddRecruitingRecruiterPage
    ''' <summary>
    ''' Table-level control for applicant rows. It holds no fields of its own and reaches every
    ''' child control by searching its subtree for a fixed ID, so each ID string below must match
    ''' the markup exactly. Each property repeats that search on every access rather than caching
    ''' the result.
    ''' </summary>
    <System.Web.UI.PersistChildren(true)> _
<System.Web.UI.ToolboxData("<{0}:ApplicantTableControl runat=server></{0}:ApplicantTableControl>")> _
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ApplicantTableControl
        Inherits BaseApplicationTableControl
        
        ''' <summary>
        ''' Runs the base constructor first, so the base table state exists before the hook method
        ''' is called.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' AddSpecialEventHookUps is empty, so construction currently adds nothing beyond what
            ' the base class does. Any handlers added there are attached once per instance, during
            ' construction.
            Me.AddSpecialEventHookUps()
        End Sub
        
        ' Add any special initialization events that you need to setup here.
        Public Sub AddSpecialEventHookUps()
        End Sub
        
        ''' <summary>
        ''' Each accessor casts the search result with CType, so a control found under this ID but
        ''' of another type raises InvalidCastException instead of returning Nothing. Changing a
        ''' control's type in markup therefore means changing the property type here as well.
        ''' </summary>
        Public ReadOnly Property ApplicantTableIcon() As Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableIcon"), Image)
            End Get
        End Property

       
        ''' <summary>
        ''' The title is typed as a Literal, so it renders its text without a wrapping element of
        ''' its own.
        ''' </summary>
        Public ReadOnly Property ApplicantTableTitle() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableTitle"), Literal)
            End Get
        End Property

       
        ''' <summary>
        ''' The total-items display is looked up under its own ID, separately from
        ''' ApplicantPagination below. The two are independent controls even though both concern
        ''' paging.
        ''' </summary>
        Public ReadOnly Property ApplicantTotalItems() As PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTotalItems"), PagingControl)
            End Get
        End Property

       
        ''' <summary>
        ''' The search text box and the button that goes with it are found by separate lookups, so
        ''' nothing in this class links the two.
        ''' </summary>
        Public ReadOnly Property ApplicantSearchArea() As SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchArea"), SearchTextControl)
            End Get
        End Property

       
        ''' <summary>
        ''' Buttons are returned through the IThemeButton interface rather than a concrete class.
        ''' Any control type implementing that interface can sit under this ID, and one that does
        ''' not will fail the cast.
        ''' </summary>
        Public ReadOnly Property ApplicantSearchButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

       
        Public ReadOnly Property ReferenceLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), Literal)
            End Get
        End Property

       
        ''' <summary>
        ''' Reference filtering is exposed as three separate controls: the Literal caption, the
        ''' FieldValueFilterControl, and its DropDownList. They are found independently, so renaming
        ''' one ID in markup breaks only the matching property.
        ''' </summary>
        Public ReadOnly Property ReferenceFilter() As FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFilter"), FieldValueFilterControl)
            End Get
        End Property

       
        Public ReadOnly Property ReferenceFilterDropDownList() As DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFilterDropDownList"), DropDownList)
            End Get
        End Property

       
        Public ReadOnly Property JobCodeLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), Literal)
            End Get
        End Property

       
        Public ReadOnly Property JobCodeFilter() As FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFilter"), FieldValueFilterControl)
            End Get
        End Property

       
        ''' <summary>
        ''' Same three-part pattern as the reference filter, applied to job code.
        ''' </summary>
        Public ReadOnly Property JobCodeFilterDropDownList() As DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFilterDropDownList"), DropDownList)
            End Get
        End Property

       
        Public ReadOnly Property ApplicantAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

       
        Public ReadOnly Property ApplicantDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

       
        Public ReadOnly Property ApplicantExportButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExportButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

       
        ''' <summary>
        ''' Pagination is also cast to an interface type, so the concrete control under this ID only
        ''' needs to implement IPagination.
        ''' </summary>
        Public ReadOnly Property ApplicantPagination() As GalveTor.UI.IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantPagination"), GalveTor.UI.IPagination)
            End Get
        End Property

       
        ''' <summary>
        ''' Column headers from here on are mostly FieldSortControl, that is, headers that can be
        ''' sorted. The few exposed as Literal (ObjectiveLabel, MedicalInformationLabel,
        ''' OtherInformationLabel) are plain captions.
        ''' </summary>
        Public ReadOnly Property ApplicantNoLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property FullNameLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel"), FieldSortControl)
            End Get
        End Property

       
        ''' <summary>
        ''' ReferenceLabel1 is a different control from ReferenceLabel above. That one is the
        ''' Literal beside the filter; this one is the sortable column header, and the suffix is
        ''' what keeps the two IDs distinct.
        ''' </summary>
        Public ReadOnly Property ReferenceLabel1() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel1"), FieldSortControl)
            End Get
        End Property

       
        ''' <summary>
        ''' JobCodeLabel1 relates to JobCodeLabel the same way ReferenceLabel1 relates to
        ''' ReferenceLabel: a sortable header versus a Literal caption.
        ''' </summary>
        Public ReadOnly Property JobCodeLabel1() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel1"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property DepartmentCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property DateLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), FieldSortControl)
            End Get
        End Property

       
        ''' <summary>
        ''' The objective header is a Literal, not a FieldSortControl, so no sort control is
        ''' reachable for this column through this property.
        ''' </summary>
        Public ReadOnly Property ObjectiveLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveLabel"), Literal)
            End Get
        End Property

       
        Public ReadOnly Property SocialSecurityNoLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property DriverLicenseNoLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property HealthCareNoLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property GroupCodeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property MaritalStatusLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property GenderLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property BloodTypeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property BirthDateLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property StreetLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property ApartmentLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), FieldSortControl)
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

       
        Public ReadOnly Property CountryLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property ZipLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property OfficePhoneLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property PhoneExtLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property HomePhoneLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property CellPhoneLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property EMailLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"), FieldSortControl)
            End Get
        End Property

       
        Public ReadOnly Property PersonalWebPageLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageLabel"), FieldSortControl)
            End Get
        End Property

       
        ''' <summary>
        ''' Like ObjectiveLabel, this header is returned as a plain Literal rather than a sort
        ''' control.
        ''' </summary>
        Public ReadOnly Property MedicalInformationLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"), Literal)
            End Get
        End Property

       
        Public ReadOnly Property OtherInformationLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), Literal)
            End Get
        End Property

       
        ''' <summary>
        ''' Returns the business record behind the currently selected row, or Nothing when no row is
        ''' selected. The readWrite flag is passed through unchanged to the row control's GetRecord.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As Business.ApplicantRecord
            Dim recCtl As ApplicantTableControlRecordControl = Me.GetSelectedRecordControl()
            ' When there is no selection, the method returns here, so callers get Nothing rather
            ' than a NullReferenceException from calling GetRecord on Nothing.
            If recCtl Is Nothing Then
                Return Nothing
            Else
                Return recCtl.GetRecord(readWrite)
            End If
        End Function

       
        ''' <summary>
        ''' Narrows the base class's selected component to this table's row type. CType passes
        ''' Nothing through unchanged and throws if the selected component is some other type.
        ''' </summary>
        Public Function GetSelectedRecordControl() As ApplicantTableControlRecordControl
            Return CType(Me.GetSelectedRecordComponent, ApplicantTableControlRecordControl)
        End Function

       
        ''' <summary>
        ''' Collects the row controls under this table and returns them as a typed array, in the
        ''' order GetChildRecordComponents supplies them.
        ''' </summary>
        Public Function GetRecordControls() As ApplicantTableControlRecordControl()
            Dim _recordControls() As ApplicantTableControlRecordControl
            Dim _items() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' ReDim with Length-1 gives exactly Length slots; for example, 3 items gives ReDim(2),
            ' which means indices 0 to 2. With no rows it becomes ReDim(-1), a zero-length array,
            ' so callers can loop over the result without a null check.
            ReDim _recordControls(_items.Length-1)
            Dim i As Integer
            For i = 0 To _items.Length - 1
                ' Every child record component must be an ApplicantTableControlRecordControl. A
                ' component of any other type makes this cast throw, and the whole call fails.
                _recordControls(i) = CType(_items(i), ApplicantTableControlRecordControl)
            Next i
            Return _recordControls
        End Function

       
        ''' <summary>
        ''' Shadows Control.Page with a BasePage-typed version so callers can reach BasePage members
        ''' without casting. If the hosting page is not a BasePage, the CType throws.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
        

    
End Class

#End Region

End Namespace
