' Gives typed access to the applicant table on the recruiting-job edit page and to its rows. Each
' control property searches this control's subtree for one ID every time it is read and casts the
' result, so a wrong ID or type in the markup only shows up when that property is used.
' GetSelectedRecord gets the selected row through GetSelectedRecordControl, which casts the
' GetSelectedRecordComponent result, and then returns that row's GetRecord result as an
' ApplicantRecord. GetRecordControls instead casts every child record component into a typed
' array. AddSpecialEventHookUps is where handlers are attached, and the constructor calls it once.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel.Design
Imports System.Web
Imports System.Web.UI
Imports ZenvoVo.Business

#End Region

  
Namespace UI.Controls.EditRecruitingJobPage

#Region "Section 1: ApplicantTableControl"

    ' Do not modify this section to avoid losing your edits.
  
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ApplicantTableControl runat=server></{0}:ApplicantTableControl>")> _
Public Class ApplicantTableControl
        Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Calls AddSpecialEventHookUps once per instance at construction, so any handler attached
    ''' there is in place before the page first uses this control.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Add event hook-ups to the user interface elements"

''' <summary>
''' Public as well as called from the constructor, so an extra explicit call would attach every
''' handler added here a second time.
''' </summary>
Public Sub AddSpecialEventHookUps()

End Sub

#End Region

#Region "Control Tag property declarations"

      ''' <summary>
      ''' Every control property below uses the same pattern: a recursive search by ID under this
      ''' control, then CType to the declared type. A Nothing result passes through as Nothing,
      ''' while a control of another type raises InvalidCastException, so each markup ID and control
      ''' type must match its declaration.
      ''' </summary>
      Public ReadOnly Property ApplicantTableIcon() As BaseClasses.Web.UI.WebControls.Image
          Get
              ' Nothing is cached, and each read repeats the recursive search, so code that
              ' touches one control many times should keep it in a local variable.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantTableIcon"), BaseClasses.Web.UI.WebControls.Image)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantTableTitle() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      ''' <summary>
      ''' Typed as a PagingControl rather than a Literal, so the element with this ID must be a
      ''' PagingControl or reading the property throws.
      ''' </summary>
      Public ReadOnly Property ApplicantTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
          Get
              ' The search text area and ApplicantSearchButton below are separate lookups, so code
              ' that runs a search reads the text from this control and the button from its own
              ' ID.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantSearchButton() As ZenvoVo.UI.IThemeButton
          Get
              ' The cast targets the IThemeButton interface, so any control that implements it
              ' passes, whatever its concrete class, and callers see only that interface's
              ' members.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantSearchButton"), ZenvoVo.UI.IThemeButton)
          End Get
      End Property
      
      ''' <summary>
      ''' This Literal caption is not ReferenceLabel1 further down, which is a FieldSortControl; if
      ''' the two IDs were swapped, both casts would fail.
      ''' </summary>
      Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      Public ReadOnly Property ReferenceFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
          Get
              ' The Reference filter is reached through two controls: this FieldValueFilterControl
              ' and ReferenceFilterDropDownList, which has its own ID, so callers must pick the
              ' one whose type they need.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ReferenceFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
          End Get
      End Property
      
      Public ReadOnly Property ReferenceFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ReferenceFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
          End Get
      End Property
      
      Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      Public ReadOnly Property RecruiterCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
          Get
              ' Same pairing as the Reference filter: a FieldValueFilterControl here and a
              ' separate DropDownList below, each found by its own ID.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"RecruiterCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
          End Get
      End Property
      
      Public ReadOnly Property RecruiterCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"RecruiterCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantAddButton() As ZenvoVo.UI.IThemeButton
          Get
              ' The add, edit, delete, save and export buttons are all reached through
              ' IThemeButton, so none of them exposes more than that interface.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantAddButton"), ZenvoVo.UI.IThemeButton)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantEditButton() As ZenvoVo.UI.IThemeButton
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantEditButton"), ZenvoVo.UI.IThemeButton)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantDeleteButton() As ZenvoVo.UI.IThemeButton
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantDeleteButton"), ZenvoVo.UI.IThemeButton)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantSaveButton() As ZenvoVo.UI.IThemeButton
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantSaveButton"), ZenvoVo.UI.IThemeButton)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantExportButton() As ZenvoVo.UI.IThemeButton
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantExportButton"), ZenvoVo.UI.IThemeButton)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantPagination() As ZenvoVo.UI.IPagination
          Get
              ' Cast to the IPagination interface, so any control that implements it satisfies
              ' this lookup.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantPagination"), ZenvoVo.UI.IPagination)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              ' Most column headers from here on are FieldSortControl. ObjectiveLabel,
              ' MedicalInformationLabel and OtherInformationLabel are Literal instead, so if a
              ' header's markup type changes, its property type has to change with it.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property FullNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"FullNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property ReferenceLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              ' The suffix 1 keeps this header's ID apart from the ReferenceLabel caption above,
              ' and RecruiterCodeLabel1 does the same for RecruiterCodeLabel.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ReferenceLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property RecruiterCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"RecruiterCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property ObjectiveLabel() As BaseClasses.Web.UI.WebControls.Literal
          Get
              ' A Literal, not a FieldSortControl, unlike its neighbouring headers, so it cannot
              ' be handled as a sort header.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ObjectiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      Public ReadOnly Property SocialSecurityNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"SocialSecurityNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property DriverLicenseNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"DriverLicenseNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property HealthCareNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"HealthCareNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property GroupCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"GroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"GenderLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property BloodTypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"BloodTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"BirthDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"StreetLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApartmentLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"CountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property OfficePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"OfficePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property PhoneExtLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"PhoneExtLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"HomePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"CellPhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"EMailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property PersonalWebPageLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"PersonalWebPageLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
          End Get
      End Property
      
      Public ReadOnly Property MedicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
          Get
              ' This header and OtherInformationLabel below are Literal, so code that walks the
              ' headers as FieldSortControl must leave both out.
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"MedicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property

#End Region

#Region "Get the selected record"

  ''' <summary>
  ''' Returns Nothing when no row is selected; otherwise passes readWrite unchanged to the selected
  ''' row's GetRecord, so that row decides what the flag means.
  ''' </summary>
  Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ApplicantRecord
      Dim recCtl As ApplicantTableControlRecordControl = GetSelectedRecordControl
      If recCtl Is Nothing Then
          Return Nothing
      Else
          Return recCtl.GetRecord(readWrite)
      End If
  End Function

  
  ''' <summary>
  ''' Nothing from GetSelectedRecordComponent passes through, but a selected component of another
  ''' type raises InvalidCastException.
  ''' </summary>
  Public Function GetSelectedRecordControl() As ApplicantTableControlRecordControl
      Return CType(GetSelectedRecordComponent(), ApplicantTableControlRecordControl)
  End Function

  ''' <summary>
  ''' Returns the row controls in the order GetChildRecordComponents lists them, and depends on that
  ''' call returning an array, even an empty one.
  ''' </summary>
  Public Function GetRecordControls() As ApplicantTableControlRecordControl()
      Dim recordList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)

      ' A VB array declaration takes the upper bound, hence Length - 1. Three components give
      ' recCtlList(2), with slots 0 to 2. Zero components give recCtlList(-1), an empty array, so
      ' the loop is skipped and an empty array is returned, not Nothing.
      Dim recCtlList(recordList.Length - 1) As ApplicantTableControlRecordControl

      Dim i As Integer
      For i = 0 To recordList.Length - 1
         ' Every child must be an ApplicantTableControlRecordControl; a single child of another
         ' type makes the whole call fail with InvalidCastException.
         recCtlList(i) = CType(recordList(i), ApplicantTableControlRecordControl)
      Next i

      Return recCtlList
  End Function
    
#End Region


        
        ''' <summary>
        ''' Shadows hides the inherited Page only when the control is used through this class's
        ''' type; a reference typed as a base class still gets the original Page. The cast throws if
        ''' the hosting page does not derive from BasePage, and it gives Nothing while the control
        ''' is not yet on a page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property   

  
End Class

#End Region

End Namespace
