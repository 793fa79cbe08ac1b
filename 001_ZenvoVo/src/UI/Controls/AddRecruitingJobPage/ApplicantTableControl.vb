' Wraps a table region on a page listing applicant records, giving typed access to its header,
' search, filter, button, pagination and column-sort child controls. Each accessor property
' searches the control tree by id on every read and casts what it finds, so nothing is cached and
' the markup ids must match the strings here. The helper functions at the end reach the per-row
' record controls through the base class's record-component lookups, either the single selected
' row or all of them. The constructor runs the event hook-up method once per instance.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports System.ComponentModel

#End Region

Namespace UI.Controls.AddRecruitingJobPage

#Region "Section 2: Do not modify this section."

''' <summary>
''' PersistChildren(True) makes designers keep nested markup as child controls, which the lookups
''' below depend on. ToolboxData supplies the tag written when the control is dropped from a
''' toolbox, with {0} replaced by the registered tag prefix.
''' </summary>
<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<PersistChildren(True)> _
<ToolboxData("<{0}:ApplicantTableControl runat=server></{0}:ApplicantTableControl>")> _
Public Class ApplicantTableControl
    Inherits BaseApplicationTableControl
	
    ''' <summary>
    ''' Runs when the instance is created, before it has been added to any control tree, so the Page
    ''' property and the child lookups cannot be relied on here.
    ''' </summary>
    Public Sub New()

        ' Any hook-up added to the called method executes from the constructor, once per control
        ' instance.
        Me.AddSpecialEventHookUps()
		
    End Sub
    
    ''' <summary>
    ''' Empty extension point called only from the constructor; code placed here runs before the
    ''' control has a page or parsed children.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    
    End Sub
	
	Public ReadOnly Property ApplicantTableIcon() As Global.BaseClasses.Web.UI.WebControls.Image
		Get
			' The search starts at this control and looks through its descendants for the id.
			' CType passes a Nothing result through, so a missing control yields Nothing, while a
			' control of another type makes the cast throw.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
    End Property

	''' <summary>
	''' Each property below repeats the same id search on every read, so callers that use a control
	''' many times in a loop may want to keep it in a local variable.
	''' </summary>
	Public ReadOnly Property ApplicantTableTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
    End Property

	Public ReadOnly Property ApplicantTotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
		End Get
    End Property

	Public ReadOnly Property ApplicantSearchArea() As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
		End Get
    End Property

	''' <summary>
	''' The cast is to an interface, so any control implementing IThemeButton under this id
	''' satisfies the property regardless of its concrete class.
	''' </summary>
	Public ReadOnly Property ApplicantSearchButton() As GalveTor.UI.IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchButton"), GalveTor.UI.IThemeButton)
		End Get
    End Property

	''' <summary>
	''' Distinct from ReferenceLabel1 further down: this one is looked up as a Literal, the other as
	''' a FieldSortControl, so the two ids must stay different in the markup.
	''' </summary>
	Public ReadOnly Property ReferenceLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
    End Property

	''' <summary>
	''' The filter control and its drop-down list are found by separate ids, so renaming one in the
	''' markup does not move the other.
	''' </summary>
	Public ReadOnly Property ReferenceFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
    End Property

	Public ReadOnly Property ReferenceFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
    End Property

	Public ReadOnly Property RecruiterCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
    End Property

	Public ReadOnly Property RecruiterCodeFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
    End Property

	Public ReadOnly Property RecruiterCodeFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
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
	''' Also an interface cast, so the pager can be any control implementing IPagination.
	''' </summary>
	Public ReadOnly Property ApplicantPagination() As GalveTor.UI.IPagination
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantPagination"), GalveTor.UI.IPagination)
		End Get
    End Property

	''' <summary>
	''' Column headers from here on are mostly FieldSortControl; a header swapped for a plain
	''' Literal in markup would make its property's cast throw.
	''' </summary>
	Public ReadOnly Property ApplicantNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property FullNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property ReferenceLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property RecruiterCodeLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property DepartmentCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property DateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	''' <summary>
	''' Unlike its neighbours this header is fetched as a Literal, so the control with this id must
	''' be a Literal or derive from it.
	''' </summary>
	Public ReadOnly Property ObjectiveLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
    End Property

	Public ReadOnly Property SocialSecurityNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property DriverLicenseNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property HealthCareNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property GroupCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property MaritalStatusLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property GenderLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property BloodTypeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property BirthDateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property StreetLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property ApartmentLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property CityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property StateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property CountryLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property ZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property OfficePhoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property PhoneExtLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property HomePhoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property CellPhoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property EMailLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	Public ReadOnly Property PersonalWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
    End Property

	''' <summary>
	''' Like ObjectiveLabel, this and the next header are typed as Literal rather than as sort
	''' controls.
	''' </summary>
	Public ReadOnly Property MedicalInformationLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
    End Property

	Public ReadOnly Property OtherInformationLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
    End Property


#Region "Helper Properties"
    
    ''' <summary>
    ''' Shadows replaces the inherited Page member with one typed as BasePage for callers holding
    ''' this class, while code using the base type still sees the original property.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' DirectCast returns Nothing when the control is not on a page yet, and throws if the
            ' hosting page does not derive from BasePage.
            Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

    ''' <summary>
    ''' Returns the record behind the currently selected row, or Nothing when no row is selected;
    ''' readWrite is passed unchanged to the row control's GetRecord.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ApplicantRecord

		' Selection is resolved by GetSelectedRecordControl, so both helpers agree on which row
		' counts as selected.
		Dim recCtl As ApplicantTableControlRecordControl = Me.GetSelectedRecordControl()
		' Guards the case of no selection before the row control is dereferenced.
		if recCtl Is Nothing then
			return Nothing
		end if
		
		Return recCtl.GetRecord(readWrite)
		
    End Function

    ''' <summary>
    ''' Narrows the base class's selected record component to this table's row control type.
    ''' </summary>
    Public Function GetSelectedRecordControl() As ApplicantTableControlRecordControl

    	Dim selectedRecordComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        
        ' Nothing from the base lookup is passed straight back so the caller can test for no
        ' selection.
        If selectedRecordComponent Is Nothing Then
        	Return Nothing
        End If
        
        ' CType throws if the selected component is some other kind of record component, such as a
        ' row from a nested table.
        Return CType(selectedRecordComponent, ApplicantTableControlRecordControl)
              
    End Function

    ''' <summary>
    ''' Collects every child record component found under this control and returns them as an array
    ''' typed as this table's row control, in the order the lookup returns them.
    ''' </summary>
    Public Function GetRecordControls() As ApplicantTableControlRecordControl()

        Dim recordComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB sizes arrays by upper bound, so Length - 1 gives exactly one slot per component: 3
        ' components give bounds 0 to 2, and 0 components give an upper bound of -1, which is an
        ' empty array.
        Dim recordControls(recordComponents.Length - 1) As ApplicantTableControlRecordControl

        Dim i As Integer = 0
        ' Copies element by element so each component gets its own cast; one component of another
        ' type makes the whole call throw instead of leaving a gap.
        While (i < recordComponents.Length)
            recordControls(i) = CType(recordComponents(i), ApplicantTableControlRecordControl)
            i = i + 1
        End While
		
        ' An empty array, never Nothing, comes back when the lookup finds no rows, so callers can
        ' loop without a null check.
        Return recordControls
               
    End Function


#End Region  


End Class

#End Region

End Namespace
