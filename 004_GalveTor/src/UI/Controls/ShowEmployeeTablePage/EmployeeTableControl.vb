' Backs the employee list table by exposing its header, toolbar, paging and column-heading child
' controls as typed properties, and by giving typed access to the per-row
' EmployeeTableControlRecordControl children and to the record of the selected row. Every control
' property looks up its child by string ID through MiscUtils.FindControlRecursively on each read
' and casts the result, so nothing is cached and the IDs must match the markup exactly. Record
' access flows from the table to the row: GetSelectedRecord asks the base class for the selected
' row component, casts it, and then lets that row control cast its own record data to
' EmployeeRecord. The constructor runs the base constructor first and then AddSpecialEventHookUps,
' the one place meant for wiring extra event handlers.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports GalveTor.Business
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Resources

#End Region

  
Namespace UI.Controls.ShowEmployeeTablePage

#Region "Section 1: Do not modify this section."
  
''' <summary>
''' PersistChildren(True) tells ASP.NET to treat nested markup as child controls rather than as
''' properties, and the ToolboxData string is the tag the designer inserts for this control.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:EmployeeTableControl runat=server></{0}:EmployeeTableControl>")> _
Public Class EmployeeTableControl
        Inherits BaseApplicationTableControl
#End Region

#Region "Section 2: You may customize the code in this section."

    

    ''' <summary>
    ''' VB runs the implicit MyBase.New() before this body, so the base table control is fully
    ''' constructed when AddSpecialEventHookUps is called.
    ''' </summary>
    Public Sub New()
      
      ' Called from within this class, so it binds to the Shadows version below rather than to any
      ' same-named base member.
      AddSpecialEventHookUps

    End Sub
    
    ''' <summary>
    ''' Shadows hides any base member of this name for callers typed as EmployeeTableControl; the
    ''' body is empty, so construction wires no extra handlers. Child controls declared in markup
    ''' are added after the constructor returns, so handlers on them cannot be attached here by
    ''' looking them up.
    ''' </summary>
    Public Shadows Sub AddSpecialEventHookUps()
      
    End Sub
    
#End Region

#Region "Section 3: Do not modify this section."

#Region "Control Events"
  
#End Region

#Region "Protected Properties"
    
    ''' <summary>
    ''' If the lookup yields Nothing, CType passes Nothing through, so callers must check before
    ''' use, while a found control of another type throws InvalidCastException. When a method uses
    ''' one of these properties several times, read it once into a local, because each read walks
    ''' the control tree again.
    ''' </summary>
    Public ReadOnly Property EmployeeTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        ' The string must equal the control's ID in markup, so renaming one side without the other
        ' breaks the lookup.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeTableIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property
    
    Public ReadOnly Property EmployeeTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    ''' <summary>
    ''' Returned as a PagingControl, so the markup control with this ID must be one or derive from
    ''' it.
    ''' </summary>
    Public ReadOnly Property EmployeeTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
      End Get
    End Property
    
    Public ReadOnly Property EmployeeSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
      End Get
    End Property
    
    ''' <summary>
    ''' Buttons come back through the IThemeButton interface, so any button control implementing it
    ''' can sit under this ID, and callers reach only the interface's members without a further
    ''' cast.
    ''' </summary>
    Public ReadOnly Property EmployeeSearchButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeSearchButton"), IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property EmployeeNewButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNewButton"), IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property EmployeeEditButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEditButton"), IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property EmployeeDeleteButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeDeleteButton"), IThemeButton)
      End Get
    End Property
    
    Public ReadOnly Property EmployeeExportButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExportButton"), IThemeButton)
      End Get
    End Property
    
    ''' <summary>
    ''' Cast to the IPagination interface rather than to a concrete class, so the control with this
    ''' ID must implement it or the read throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property EmployeePagination() As IPagination
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePagination"), IPagination)
      End Get
    End Property
    
    ''' <summary>
    ''' Sortable column headings are FieldSortControl, and the row control exposes the matching
    ''' value under the name without the Label suffix: EmployeeNoLabel here pairs with EmployeeNo in
    ''' EmployeeTableControlRecordControl.
    ''' </summary>
    Public ReadOnly Property EmployeeNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    ''' <summary>
    ''' The ID keeps its trailing 1 (FullNameLabel1), and the lookup string must match that exact
    ''' ID, not FullNameLabel.
    ''' </summary>
    Public ReadOnly Property FullNameLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property HireStartDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property HireEndDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property SocialSecurityNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property DriverLicenseNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property HealthCareNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property CurrentPositionIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property WageTypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    ''' <summary>
    ''' Typed as a plain Literal rather than FieldSortControl, so this heading offers no
    ''' sort-control members; the same holds for HobbysLabel, EmergencyNoteLabel, Explanation1Label,
    ''' Explanation2Label, MedicalInformationLabel and OtherInformationLabel.
    ''' </summary>
    Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property BloodTypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    ''' <summary>
    ''' Another Literal heading; making it sortable means changing the markup control and this
    ''' property's type together, or the cast fails.
    ''' </summary>
    Public ReadOnly Property HobbysLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HobbysLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property OfficePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property PhoneExtLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property EmergencyContactNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property EmergencyPhone1Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property EmergencyPhone2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property
    
    Public ReadOnly Property EmergencyNoteLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property Explanation1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation1Label"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property Explanation2Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation2Label"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property MedicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    
    Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
    

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Returns the EmployeeRecord behind the selected row, or Nothing when no row control is
    ''' selected; readWrite is passed unchanged to the row's GetRecord.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeRecord
        
        ' Goes through the typed helper so the cast to the row type happens in one place.
        Dim c As EmployeeTableControlRecordControl = Me.GetSelectedRecordControl()
        ' This guard is needed because calling GetRecord on Nothing would throw
        ' NullReferenceException.
        If c Is Nothing Then
            Return Nothing
        End If
        ' The row control casts its base record data to EmployeeRecord; see GetRecord in
        ' EmployeeTableControlRecordControl.
        Return c.GetRecord(readWrite)
      
    End Function
    
            
    ''' <summary>
    ''' Casts the base class's selected record component to this table's row type: Nothing passes
    ''' through the cast, while a selected component of another type throws InvalidCastException.
    ''' </summary>
    Public Function GetSelectedRecordControl() As EmployeeTableControlRecordControl
    
        Return CType(Me.GetSelectedRecordComponent(), EmployeeTableControlRecordControl)
        
    End Function
    
            
    ''' <summary>
    ''' Shadows replaces the base GetRecordControls for callers typed as EmployeeTableControl and
    ''' returns a strongly typed array; callers holding a base-typed reference still get the base
    ''' version.
    ''' </summary>
    Public Shadows Function GetRecordControls() As EmployeeTableControlRecordControl()
        
        ' Child record components come back as IRecordComponent, so each one must be cast to the
        ' row type in the loop below.
        Dim recordControlsArray As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB array bounds are upper indices, hence Length - 1: 3 components give indices 0 to 2,
        ' and 0 components give bound -1, an empty array, so the loop runs no times.
        Dim recordControlsTypedArray(recordControlsArray.Length - 1) As EmployeeTableControlRecordControl
        
        Dim i As Int32
        For i = 0 To recordControlsArray.Length - 1
            ' Throws InvalidCastException if any child record component is not an
            ' EmployeeTableControlRecordControl; the typed array keeps the order in which
            ' GetChildRecordComponents returned them.
            recordControlsTypedArray(i) = CType(recordControlsArray(i), EmployeeTableControlRecordControl)
        Next i
                
        Return recordControlsTypedArray
    
    End Function

    ''' <summary>
    ''' Shadows Page so code in this control gets a BasePage without casting. Reading it throws
    ''' InvalidCastException if the hosting page does not derive from BasePage, and returns Nothing
    ''' before the control is added to a page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
#End Region

#Region "Helper Functions"
    
#End Region

#End Region

End Class

End Namespace
