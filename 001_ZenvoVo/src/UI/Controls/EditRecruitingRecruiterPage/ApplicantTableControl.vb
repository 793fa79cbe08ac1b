' Exposes the applicant table's child controls as typed read-only properties, and gives callers
' typed access to its row controls and to the selected row's record. The child controls are the
' title, paging, search, filter drop-downs, action buttons and sortable column headers. Each
' property searches the control tree for a fixed ID on every read and casts the match, so nothing
' is cached and the result reflects the tree at the moment of the call. GetSelectedRecord goes
' through GetSelectedRecordControl, which casts the component from the base class's
' GetSelectedRecordComponent. GetRecordControls casts every child record component the same way.
' All casts use CType, so a match of another type raises InvalidCastException instead of yielding
' Nothing.
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils.MiscUtils

Namespace UI.Controls.EditRecruitingRecruiterPage

  ''' <summary>
  ''' The designer attribute gives the control read/write design-time support. PersistChildren(true)
  ''' keeps nested markup as child controls, which is what lets the recursive ID lookups below find
  ''' them. The ToolboxData template fills {0} with the registered tag prefix when the control is
  ''' dropped onto a page.
  ''' </summary>
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
    System.Web.UI.PersistChildrenAttribute(true), _
    System.Web.UI.ToolboxData("<{0}:ApplicantTableControl runat=server></{0}:ApplicantTableControl>")> _
   Public Class ApplicantTableControl
    Inherits BaseApplicationTableControl

#Region "Section 2: Do not modify this section."

    ''' <summary>
    ''' Construction runs the hook-up routine before any child controls exist, so it cannot depend
    ''' on the properties below returning anything.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' As shown, the body registers no handlers, so construction adds no event wiring of its own.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Section 3: You may modify this section."

#End Region

#Region "Section 4: Do not modify this section."

    ''' <summary>
    ''' The search runs from this control downward on every read, so repeated reads in a loop repeat
    ''' the tree walk. Keep a local variable if a control is used several times in one method. If
    ''' the search yields Nothing, CType passes Nothing through and the caller must check for it.
    ''' </summary>
    Public ReadOnly Property ApplicantTableIcon() As Image
      Get
        Return CType(FindControlRecursively(Me, "ApplicantTableIcon"), Image)
      End Get
    End Property

    Public ReadOnly Property ApplicantTableTitle() As Literal
      Get
        Return CType(FindControlRecursively(Me, "ApplicantTableTitle"), Literal)
      End Get
    End Property

    ''' <summary>
    ''' The ID string must match the markup exactly; renaming the control in markup without updating
    ''' this literal leaves the property unable to find it.
    ''' </summary>
    Public ReadOnly Property ApplicantTotalItems() As PagingControl
      Get
        Return CType(FindControlRecursively(Me, "ApplicantTotalItems"), PagingControl)
      End Get
    End Property

    Public ReadOnly Property ApplicantSearchArea() As SearchTextControl
      Get
        Return CType(FindControlRecursively(Me, "ApplicantSearchArea"), SearchTextControl)
      End Get
    End Property

    ''' <summary>
    ''' Buttons are cast to the theme button interface rather than a concrete class, so any control
    ''' implementing ZenvoVo.UI.IThemeButton can be placed under this ID. A control lacking the
    ''' interface makes the cast throw.
    ''' </summary>
    Public ReadOnly Property ApplicantSearchButton() As ZenvoVo.UI.IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "ApplicantSearchButton"), ZenvoVo.UI.IThemeButton)
      End Get
    End Property

    ''' <summary>
    ''' ReferenceLabel is a Literal caption beside the filter. ReferenceLabel1 below is a
    ''' FieldSortControl column header found under a different ID. Changing one does not affect the
    ''' other.
    ''' </summary>
    Public ReadOnly Property ReferenceLabel() As Literal
      Get
        Return CType(FindControlRecursively(Me, "ReferenceLabel"), Literal)
      End Get
    End Property

    ''' <summary>
    ''' The filter control and its drop-down list are looked up separately by their own IDs, so each
    ''' can be read even if the two are nested differently in markup.
    ''' </summary>
    Public ReadOnly Property ReferenceFilter() As FieldValueFilterControl
      Get
        Return CType(FindControlRecursively(Me, "ReferenceFilter"), FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property ReferenceFilterDropDownList() As DropDownList
      Get
        Return CType(FindControlRecursively(Me, "ReferenceFilterDropDownList"), DropDownList)
      End Get
    End Property

    ''' <summary>
    ''' JobCodeLabel and JobCodeLabel1 follow the same split as the Reference pair: a Literal
    ''' caption here and a sortable header further down.
    ''' </summary>
    Public ReadOnly Property JobCodeLabel() As Literal
      Get
        Return CType(FindControlRecursively(Me, "JobCodeLabel"), Literal)
      End Get
    End Property

    Public ReadOnly Property JobCodeFilter() As FieldValueFilterControl
      Get
        Return CType(FindControlRecursively(Me, "JobCodeFilter"), FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property JobCodeFilterDropDownList() As DropDownList
      Get
        Return CType(FindControlRecursively(Me, "JobCodeFilterDropDownList"), DropDownList)
      End Get
    End Property

    Public ReadOnly Property ApplicantAddButton() As ZenvoVo.UI.IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "ApplicantAddButton"), ZenvoVo.UI.IThemeButton)
      End Get
    End Property

    Public ReadOnly Property ApplicantEditButton() As ZenvoVo.UI.IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "ApplicantEditButton"), ZenvoVo.UI.IThemeButton)
      End Get
    End Property

    Public ReadOnly Property ApplicantDeleteButton() As ZenvoVo.UI.IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "ApplicantDeleteButton"), ZenvoVo.UI.IThemeButton)
      End Get
    End Property

    Public ReadOnly Property ApplicantSaveButton() As ZenvoVo.UI.IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "ApplicantSaveButton"), ZenvoVo.UI.IThemeButton)
      End Get
    End Property

    Public ReadOnly Property ApplicantExportButton() As ZenvoVo.UI.IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "ApplicantExportButton"), ZenvoVo.UI.IThemeButton)
      End Get
    End Property

    ''' <summary>
    ''' Pagination is typed as the ZenvoVo.UI.IPagination interface, so the concrete pager control
    ''' can vary as long as it implements that interface.
    ''' </summary>
    Public ReadOnly Property ApplicantPagination() As ZenvoVo.UI.IPagination
      Get
        Return CType(FindControlRecursively(Me, "ApplicantPagination"), ZenvoVo.UI.IPagination)
      End Get
    End Property

    ''' <summary>
    ''' Column headers from here on are mostly FieldSortControl instances, which are the sortable
    ''' headers. Casting one to Literal, or changing its markup type, would throw at the first read.
    ''' </summary>
    Public ReadOnly Property ApplicantNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ApplicantNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property FullNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "FullNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ReferenceLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ReferenceLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property JobCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "JobCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    ''' <summary>
    ''' ObjectiveLabel is a plain Literal, unlike its neighbours. Code that treats every header as
    ''' sortable must skip it, and the same applies to MedicalInformationLabel and
    ''' OtherInformationLabel.
    ''' </summary>
    Public ReadOnly Property ObjectiveLabel() As Literal
      Get
        Return CType(FindControlRecursively(Me, "ObjectiveLabel"), Literal)
      End Get
    End Property

    Public ReadOnly Property SocialSecurityNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "SocialSecurityNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DriverLicenseNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "DriverLicenseNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property HealthCareNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "HealthCareNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property GroupCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "GroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "GenderLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property BloodTypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "BloodTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "StreetLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ApartmentLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "CountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property OfficePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "OfficePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PhoneExtLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "PhoneExtLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "HomePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "CellPhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "EMailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PersonalWebPageLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "PersonalWebPageLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    ''' <summary>
    ''' MedicalInformationLabel and OtherInformationLabel are plain Literals, so they have no sort
    ''' behaviour.
    ''' </summary>
    Public ReadOnly Property MedicalInformationLabel() As Literal
      Get
        Return CType(FindControlRecursively(Me, "MedicalInformationLabel"), Literal)
      End Get
    End Property

    Public ReadOnly Property OtherInformationLabel() As Literal
      Get
        Return CType(FindControlRecursively(Me, "OtherInformationLabel"), Literal)
      End Get
    End Property

    ''' <summary>
    ''' The readWrite flag is passed unchanged to the row's GetRecord. With no selected row the
    ''' method returns Nothing before touching any record, so callers must test the result before
    ''' using it.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
      Dim record As ApplicantTableControlRecordControl = Me.GetSelectedRecordControl()
      If record Is Nothing Then
        Return Nothing
      End If
      Return record.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' The base class picks the selected component. This method only narrows its type, and it
    ''' returns Nothing when there is no selection.
    ''' </summary>
    Public Function GetSelectedRecordControl() As ApplicantTableControlRecordControl
      Dim component As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
      If component Is Nothing Then
        Return Nothing
      End If
      ' The cast throws InvalidCastException if the selected component is some other
      ' IRecordComponent. Rows of this table are therefore expected to be
      ' ApplicantTableControlRecordControl instances.
      Return CType(component, ApplicantTableControlRecordControl)
    End Function

    Public Function GetRecordControls() As ApplicantTableControlRecordControl()
      ' Child record components come from a recursive utility, and the array order decides the
      ' order of the returned row controls.
      Dim components As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
      ' In VB the bound is the upper index, so Length - 1 gives exactly Length slots. For example,
      ' 3 components give indices 0 to 2, and 0 components give a bound of -1, which is a valid
      ' empty array.
      Dim result(components.Length - 1) As ApplicantTableControlRecordControl

      Dim i As Integer
      ' With no components the loop body never runs and the empty array is returned. Any component
      ' that is not an ApplicantTableControlRecordControl stops the loop with
      ' InvalidCastException.
      For i = 0 To components.Length - 1
        result(i) = CType(components(i), ApplicantTableControlRecordControl)
      Next

      Return result
    End Function

    ''' <summary>
    ''' Overloads hides the base Page property with a narrower type, so callers get BasePage members
    ''' without casting. A host page that is not a BasePage makes every read throw
    ''' InvalidCastException.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

#End Region

  End Class

End Namespace
